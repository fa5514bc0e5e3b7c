/*
 * A menu form that launches the separate accounting programs. On load it quits if another process
 * with its name is running. Otherwise it maximizes itself, has DataTeigi.kakudai scale the
 * controls from the old size to the new one, runs drvkakunin, calls Snyusen.datanyusen(0) and then
 * (4), and shows DataTeigi.Fname. Buttons 1 to 17 share one click handler, which maps the number
 * in the button's Name to an executable in the DataTeigi.Dname folder. Button 18 calls
 * datanyusen(9) and ends the application.
 */
using System;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;

namespace keirimenu
{
    public partial class frmkeirimenu : System.Windows.Forms.Form
    {
        public frmkeirimenu()
        {
            // Load is only raised when the form is first shown, so subscribing before
            // InitializeComponent still sees every control created.
            Load += frmkeirimenu_Load;
            // This call is required by the designer.
            InitializeComponent();
        }

        private void frmkeirimenu_Load(object sender, EventArgs e)
        {
            // ２重起動を阻止する
            if (System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess().ProcessName).Length > 1)
            {
                // The duplicate check compares process names, so any other process with the same
                // executable name also counts as a second instance. After Close and Dispose,
                // Load returns so that the remaining steps below do not run on the disposed form.
                Close();
                Dispose();
                return;
            }

            // 現在画面の幅と高さを記憶する（変数：maewidth、maeheight）
            // The size before maximizing and the size after it are both kept, so that kakudai can
            // scale the fonts by the ratio between them.
            DataTeigi.maeheight = ClientSize.Height;
            // These are recorded while the form still has the designer client size of 824 by 422,
            // before WindowState changes it.
            DataTeigi.maewidth = ClientSize.Width;
            // このフォームを最大にする
            WindowState = FormWindowState.Maximized;
            // 後画面の幅と高さを記憶する　（変数：gowidth、goheight）
            DataTeigi.goheight = ClientSize.Height;
            DataTeigi.gowidth = ClientSize.Width;
            // 現在画面を後画面と同じにしておく（お化け防止用）
            Height = DataTeigi.goheight;
            // Setting the outer Height and Width to the client values makes the form's bounds
            // match the measured maximized size.
            Width = DataTeigi.gowidth;
            // このフォームにあるテキストボックスの文字等を拡大する。注意：他のフォームにも同じ処理が必要。
            DataTeigi.kakudai(this, DataTeigi.maewidth, DataTeigi.maeheight, DataTeigi.gowidth, DataTeigi.goheight);
            // プログラムが実行されているドライブで動く環境になっているかどうかをチェック
            DataTeigi.drvkakunin();
            // データを画面に出す前にデータ入力システムを立ち上げる
            Snyusen.datanyusen(0);
            // Mode 0 is called before mode 4, and both finish before Fname is read into Label5.
            Snyusen.datanyusen(4);
            Label5.Text = DataTeigi.Fname;
            // Button1 takes focus first, so its GotFocus handler paints it red and the arrow-key
            // navigation starts from there.
            Button1.Focus();
        }

        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private void Button1_Click(object sender, EventArgs e)
        {
            var button = (Button)sender;
            // The number comes from the control Name, not from its text. For example, "Button12"
            // becomes "12", Val gives 12, and that selects keirifd.exe 3. Renaming a button in the
            // designer therefore changes what it launches.
            string btnum = Strings.Trim(button.Name.Replace("Button", ""));
            string prgname = "";
            int retcod;
            // メニュー選択時の処理
            if (Conversion.Val(btnum) == 1)
            {
                // マウスクリック１「出納帳の入力」処理
                prgname = DataTeigi.Dname + @"suitounyu.exe";
            }
            else if (Conversion.Val(btnum) == 2)
            {
                // マウスクリック２「仕訳帳入力」処理
                prgname = DataTeigi.Dname + @"siwakenyu.exe";
            }
            else if (Conversion.Val(btnum) == 3)
            {
                // マウスクリック３「年次データの入力」処理
                prgname = DataTeigi.Dname + @"bravenix.exe";
            }
            else if (Conversion.Val(btnum) == 4)
            {
                // マウスクリック４「日別残の確認」処理
                prgname = DataTeigi.Dname + @"hibetuzan.exe";
            }
            else if (Conversion.Val(btnum) == 5)
            {
                // マウスクリック５「試算表の印刷」処理
                prgname = DataTeigi.Dname + @"prnsisan.exe 3";
            }
            else if (Conversion.Val(btnum) == 6)
            {
                // マウスクリック６「グラフの印刷」処理
                prgname = DataTeigi.Dname + @"prngurafu.exe";
            }
            else if (Conversion.Val(btnum) == 7)
            {
                // マウスクリック７「表示科目の登録」処理
                prgname = DataTeigi.Dname + @"hyoujikamoku.exe";
            }
            else if (Conversion.Val(btnum) == 8)
            {
                // マウスクリック８「元帳の印刷」処理
                prgname = DataTeigi.Dname + @"prnmototyou.exe";
            }
            else if (Conversion.Val(btnum) == 9)
            {
                // マウスクリック９「仕訳の印刷」処理
                prgname = DataTeigi.Dname + @"prnsiwake.exe";
            }
            else if (Conversion.Val(btnum) == 10)
            {
                // マウスクリック１０「決算書の印刷」処理
                prgname = DataTeigi.Dname + @"prnkesan.exe";
            }
            else if (Conversion.Val(btnum) == 11)
            {
                // マウスクリック１１「法人概況書」処理
                prgname = DataTeigi.Dname + @"gaikyoumenu.exe";
            }
            else if (Conversion.Val(btnum) == 12)
            {
                // マウスクリック１２「会社データの修正」処理
                prgname = DataTeigi.Dname + @"keirifd.exe 3";
            }
            else if (Conversion.Val(btnum) == 13)
            {
                // マウスクリック１３「暗証番号の設定」処理
                prgname = DataTeigi.Dname + @"ansyou.exe";
            }
            else if (Conversion.Val(btnum) == 14)
            {
                // マウスクリック１４「次期繰越処理」 
                prgname = DataTeigi.Dname + @"keikuri.exe 3";
            }
            else if (Conversion.Val(btnum) == 15)
            {
                // マウスクリック１５「期首残の入力」処理
                prgname = DataTeigi.Dname + @"kisyuzan.exe";
            }
            else if (Conversion.Val(btnum) == 16)
            {
                // マウスクリック１６「前期残・前々期残の入力」処理
                prgname = DataTeigi.Dname + @"zenkizan.exe";
            }
            else if (Conversion.Val(btnum) == 17)
            {
                // マウスクリック１７「登録入力」
                prgname = DataTeigi.Dname + @"tourokunyu.exe";
            }

            try
            {
                // Some entries carry an argument after the executable, such as "prnsisan.exe 3".
                // It stays inside the string, so Shell receives it as part of the command line.
                // GetFullPath resolves the forward-slash form against the current directory. With
                // Wait set to false, Shell returns the new process ID without waiting, so the menu
                // stays usable.
                retcod = Interaction.Shell(System.IO.Path.GetFullPath(prgname.Replace(@"\", "/")), AppWinStyle.NormalFocus, false);
                // For the carry-forward program, the menu ends itself right after starting it, so
                // the menu does not stay open alongside that program.
                if (Conversion.Val(btnum)  == 14)
                {
                    // ここで明示的にEndAppします
                    Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
                }
            }
            catch (System.IO.FileNotFoundException ex)
            {
                // Only FileNotFoundException is caught, which is what Shell raises when the
                // executable is missing; any other exception from the launch is not handled here.
                MessageBox.Show("起動ができません。", "エラー");
                return;
            }
        }

        /// <summary>
        /// All 18 buttons share this handler and the LostFocus one, so the red fill follows the
        /// keyboard focus from button to button.
        /// </summary>
        private void Button1_GotFocus(object sender, EventArgs e)
        {
            var button = (Button)sender;
            string btnum = Strings.Trim(button.Name.Replace("Button", ""));
            // このボタンにフォーカスがあるので枠取りする
            button.BackColor = Color.Red;
        }

        private void Button1_LostFocus(object sender, EventArgs e)
        {
            // The restored colour is LemonChiffon, which is not the exact RGB value the designer
            // sets at start-up.
            var button = (Button)sender;
            string btnum = Strings.Trim(button.Name.Replace("Button", ""));
            // フォーカスが離れるので枠を無しにする
            button.BackColor = Color.LemonChiffon;
        }

        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private void Button18_Click_1(object sender, EventArgs e)
        {
            // The datanyusen(9) call has to come before EndApp, because nothing in this process
            // runs after EndApp.
            Snyusen.datanyusen(9);
            // ここで明示的にEndAppします
            Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
        }
    }
}
