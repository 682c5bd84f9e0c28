// Stand-in for the HardwareMotherboardID library, for this program: reads this machine's board
// serial number from Linux (/sys/class/dmi/id/board_serial), else the machine id (/etc/machine-id).
// It returns what the machine holds; the registration check that uses it stays as it is.
using System.IO;

namespace HardwareMotherboardID.nsMotherBoardID
{
    public class MotherBoardID
    {
        /// <summary>This machine's board id, or an empty string when the machine gives none.</summary>
        public static string GetMotherBoardID()
        {
            foreach (string file in new[] { "/sys/class/dmi/id/board_serial", "/etc/machine-id" })
            {
                try
                {
                    string id = File.ReadAllText(file).Trim();
                    if (id.Length > 0) return id;
                }
                catch (IOException) { }
                catch (System.UnauthorizedAccessException) { }
            }
            return "";
        }
    }
}
