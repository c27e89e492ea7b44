using System;
using System.Windows.Forms;
namespace SearchAndDeleteReg
{
    static class Program
    {
        /// <summary>
        /// SearchAndDeleteReg "version name" [true|false]: deletes that add-in version's toolbar
        /// keys; with true, the usage and the summary are shown in a message box.
        /// </summary>
        [STAThread]
        static void Main(string[] args)
        {
            bool bShowMsg = args.Length > 1 && args[1].Equals("true", StringComparison.OrdinalIgnoreCase);
            if (args.Length < 1 || args[0].Length < 1)
            {
                string sUsage = "Usage: SearchAndDeleteReg \"<version name>\" [true|false]";
                if (bShowMsg)
                    MessageBox.Show(sUsage, "SearchAndDeleteReg", MessageBoxButtons.OK, MessageBoxIcon.Error);
                else
                    Console.WriteLine(sUsage);
                return;
            }
            new CWDeleteRegistry(args[0], bShowMsg).DeleteCWToolbarKeysInSWReg();
        }
    }
}
