/*
 * Runs frmhyoujikamoku on an STA thread as the application's main window.
 */
using System;
using System.Windows.Forms;

namespace hyoujikamoku
{
	internal static class Program
	{
		[STAThread]
		private static void Main()
		{
			Application.SetCompatibleTextRenderingDefault(false);
			Application.Run(new frmhyoujikamoku());
		}
	}
}
