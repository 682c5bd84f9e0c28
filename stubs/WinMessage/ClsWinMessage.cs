// Stand-in for the WinMessage message-box library, for this program: its styled message window is
// shown as a standard Windows Forms message box. No vendor code.
using System.Windows.Forms;

namespace WinMessage
{
    public class ClsWinMessage
    {
        /// <summary>Shows the message and returns the button the user chose.</summary>
        public static DialogResult ShowWinMessage(string text, string caption, MessageBoxIcon icon, MessageBoxButtons buttons,
            MessageBoxDefaultButton defaultButton = MessageBoxDefaultButton.Button1)
        {
            return MessageBox.Show(text, caption, buttons, icon, defaultButton);
        }
    }
}
