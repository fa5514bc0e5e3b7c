using System;
using System.Windows.Forms;

namespace keirimenu;

internal static class Program
{
    /// <summary>
    /// The start of the suite: runs the default instance of frmkaisentaku, so that the forms that
    /// show My.MyProject.Forms.frmkaisentaku return to the running window.
    /// </summary>
    [STAThread]
    private static void Main()
    {
        Application.SetCompatibleTextRenderingDefault(false);
        Application.Run(My.MyProject.Forms.frmkaisentaku);
    }
}
