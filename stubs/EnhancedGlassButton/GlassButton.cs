// Stand-in for the EnhancedGlassButton control library, for this program: a plain Windows Forms
// button carrying the glass-look colours that the program's designers set. No vendor code.
using System.Drawing;
using System.Windows.Forms;

namespace EnhancedGlassButton
{
    /// <summary>A button; the glass-look colours are kept but drawn as a standard button.</summary>
    public class GlassButton : Button
    {
        public Color AlternativeFocusBorderColor { get; set; } = Color.Empty;
        public Color GlowColor { get; set; } = Color.Empty;
        public Color InnerBorderColor { get; set; } = Color.Empty;
        public Color OuterBorderColor { get; set; } = Color.Empty;
        public Color ShineColor { get; set; } = Color.Empty;
        public Color SpecialSymbolColor { get; set; } = Color.Empty;
    }
}
