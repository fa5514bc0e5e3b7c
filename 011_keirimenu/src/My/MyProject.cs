/*
 * Holds one lazily built instance per form in static fields, so every caller reading the same
 * property gets the same window until it is disposed. Program.Main runs the frmkaisentaku instance
 * from here, which lets other forms that show it return to that running window rather than a copy.
 */
namespace keirimenu.My;

/// <summary>
/// Default instances of the forms, as Visual Basic's My.Forms gives them: each property creates
/// its form when there is none or the last one was disposed, and returns it.
/// </summary>
internal static class MyProject
{
    internal static class Forms
    {
        /// <summary>
        /// Each backing field stays null until its property is first read.
        /// </summary>
        private static frmkaisentaku _frmkaisentaku;
        private static frmbasho _frmbasho;
        private static frmkeirimenu _frmkeirimenu;
        private static frmkojinmenu _frmkojinmenu;
        private static frmcsvyomi _frmcsvyomi;

        public static frmkaisentaku frmkaisentaku
        {
            get
            {
                // The IsDisposed check matters because forms such as frmcsvyomi call Dispose after
                // Close; without it the property would return a form that cannot be shown again.
                // The replacement starts from designer defaults, so anything set on the old
                // instance is lost.
                if (_frmkaisentaku is null || _frmkaisentaku.IsDisposed)
                {
                    _frmkaisentaku = new frmkaisentaku();
                }

                return _frmkaisentaku;
            }
        }

        public static frmbasho frmbasho
        {
            get
            {
                if (_frmbasho is null || _frmbasho.IsDisposed)
                {
                    _frmbasho = new frmbasho();
                }

                return _frmbasho;
            }
        }

        public static frmkeirimenu frmkeirimenu
        {
            get
            {
                if (_frmkeirimenu is null || _frmkeirimenu.IsDisposed)
                {
                    _frmkeirimenu = new frmkeirimenu();
                }

                return _frmkeirimenu;
            }
        }

        public static frmkojinmenu frmkojinmenu
        {
            get
            {
                if (_frmkojinmenu is null || _frmkojinmenu.IsDisposed)
                {
                    _frmkojinmenu = new frmkojinmenu();
                }

                return _frmkojinmenu;
            }
        }

        public static frmcsvyomi frmcsvyomi
        {
            get
            {
                if (_frmcsvyomi is null || _frmcsvyomi.IsDisposed)
                {
                    _frmcsvyomi = new frmcsvyomi();
                }

                return _frmcsvyomi;
            }
        }
    }
}
