/*
 * Lets the user pick a backup folder, then passes it to Snyusen.bakkunyusen through
 * DataTeigi.Bakkudrv. On load the form records its designed client size, maximizes, and has
 * DataTeigi.kakudai scale the controls to the new size. Button5 fills Label2 with the chosen path,
 * Button1 runs the backup and closes on success, and Button2 closes without copying.
 */
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace keirimenu
{
    /// <summary>
    /// データのバックアップ: copies the company's data files into a folder the user chooses.
    /// </summary>
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
    public partial class frmcsvyomi : Form
    {
        public frmcsvyomi()
        {
            Load += frmcsvyomi_Load;
            InitializeComponent();
        }

        private void Button5_Click(System.Object sender, EventArgs e)
        {
            FolderBrowserDialog1.Description = "バックアップ先のフォルダーを選択してください。";

            DialogResult result = FolderBrowserDialog1.ShowDialog();

            if (result == DialogResult.OK)
            {
                Label2.Text = FolderBrowserDialog1.SelectedPath;
            }
        }

        private void frmcsvyomi_Load(System.Object sender, EventArgs e)
        {
            // The designed size has to be read before maximizing; the second read gives the
            // maximized size that kakudai scales to.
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
            // With no menu open, the company folder is copied into the work folder first; bakkunyusen
            // copies the work folder's files out under their company-folder names.
            if (!frmkaisentaku.MenuOpen)
            {
                DataTeigi.drvkakunin();
                Snyusen.datanyusen(0);
            }
            // Whatever Label2 shows, chosen through Button5 or not, becomes the target.
            DataTeigi.Bakkudrv = Label2.Text;
            try
            {
                Snyusen.bakkunyusen();
            }
            catch (Exception ex)
            {
                // On failure the form stays open, so the user can choose another folder and retry.
                MessageBox.Show(ex.Message, "エラー");
                return;
            }
            MessageBox.Show("バックアップが終了しました。", "データのバックアップ");
            Close();
            Dispose();
        }
    }
}
