/*
 * Lets the user pick a data folder and saves that path to a fixed text file before moving on to
 * another form. On load, the form records its client size, maximizes, and passes the before and
 * after sizes to DataTeigi.kakudai. The browse button fills Label2. OK writes Label2's text to the
 * file, closes this form and shows frmkaisentaku.
 */
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using keirimenu.My;

namespace keirimenu
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
    public partial class frmbasho : Form
    {
        public frmbasho()
        {
            // Subscribed in the constructor, so the handler is attached before the form first
            // loads.
            Load += frmbasho_Load1;
            InitializeComponent();
        }

        private void Button5_Click_1(System.Object sender, EventArgs e)
        {
            FolderBrowserDialog1.Description = "フォルダーを選択してください。";

            DialogResult result = FolderBrowserDialog1.ShowDialog();

            // On cancel, Label2 keeps its previous text, and OK would still save that text.
            if (result == DialogResult.OK)
            {
                Label2.Text = FolderBrowserDialog1.SelectedPath;
            }
        }

        private void frmbasho_Load1(System.Object sender, EventArgs e)
        {
            // The size is captured before maximizing so that kakudai receives both the old and new
            // client sizes.
            DataTeigi.maeheight = ClientSize.Height;
            DataTeigi.maewidth = ClientSize.Width;
            WindowState = FormWindowState.Maximized;
            DataTeigi.goheight = ClientSize.Height;
            DataTeigi.gowidth = ClientSize.Width;
            this.Height = DataTeigi.goheight;
            this.Width = DataTeigi.gowidth;
            DataTeigi.kakudai(this, DataTeigi.maewidth, DataTeigi.maeheight, DataTeigi.gowidth, DataTeigi.goheight, 0);
        }

        private void Button2_Click(System.Object sender, EventArgs e)
        {
            Close();
            Dispose();
        }

        [MethodImpl(MethodImplOptions.NoOptimization | MethodImplOptions.NoInlining)]
        private void Button1_Click(System.Object sender, EventArgs e)
        {
            string data;
            int pfilenum = Microsoft.VisualBasic.FileSystem.FreeFile();
            DataTeigi.Fname = Label2.Text;
            DataTeigi.DriveRoot = "c:";
            data = DataTeigi.DriveRoot + @"\Ginkeiri\kedatabasho.txt";
            // OpenMode.Output replaces any existing content, so the file holds only the latest
            // choice, and Write stores the string in quotes.
            Microsoft.VisualBasic.FileSystem.FileOpen(pfilenum, data, Microsoft.VisualBasic.OpenMode.Output, Microsoft.VisualBasic.OpenAccess.Default, Microsoft.VisualBasic.OpenShare.Default, -1);
            Microsoft.VisualBasic.FileSystem.Write(pfilenum, DataTeigi.Fname);
            Microsoft.VisualBasic.FileSystem.FileClose(pfilenum);
            Close();
            Dispose();
            My.MyProject.Forms.frmkaisentaku.Show();
        }
    }
}
