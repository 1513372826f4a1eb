// Stand-in for the maker's COMM Operator launcher (StartCommOp.CommOpStarter), which can't be had
// here. It starts the program named by the COMM_OPERATOR environment setting (CommOperator.exe
// beside the program when unset) with the argument string it is given.
using System;
using System.Diagnostics;
using System.IO;
using System.Windows.Forms;

namespace StartCommOp
{
    public class CommOpStarter
    {
        public static string ProgramPath =
            Environment.GetEnvironmentVariable("COMM_OPERATOR") ?? Path.Combine(Application.StartupPath, "CommOperator.exe");

        public static void StartCommOperator(string arguments)
        {
            if (!File.Exists(ProgramPath))
            {
                MessageBox.Show("COMM Operator was not found at " + ProgramPath + ".");
                return;
            }
            Process.Start(new ProcessStartInfo(ProgramPath, arguments) { UseShellExecute = false });
        }
    }
}
