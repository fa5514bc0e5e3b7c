/*
 * Runs the start screen for choosing and handling accounting data. Six buttons all raise one click
 * handler, which reads the number in the clicked button's Name and runs the matching action: open
 * the corporate or personal menu, open the data-location or CSV form, start keirifd.exe for a new
 * company or business, refresh the caption, or end the program. On load, the form is maximized and
 * its controls are scaled from the designer size to the new size. DataTeigi holds the shared state
 * that this form reads and writes: the sizes, the data folder name and the current company.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace keirimenu;
using keirimenu.My;

public partial class frmkaisentaku
{
    public frmkaisentaku()
    {
        // Load is hooked here; InitializeComponent then assigns each control through the
        // properties below, and their setters attach the click handlers.
        Load += frmkaisentaku_Load;
        InitializeComponent();
    }

    /// <summary>
    /// The setter moves the shared Button1_Click handler from the old button to the new one, so
    /// replacing the control never leaves a handler on a discarded button or attaches it twice.
    /// Synchronized makes the setter lock on the form instance.
    /// </summary>
    internal virtual Button Button1
    {
        get
        {
            return _Button1;
        }

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            EventHandler handler = Button1_Click;
            if (_Button1 is not null)
            {
                _Button1.Click -= handler;
            }

            _Button1 = value;
            if (_Button1 is not null)
            {
                _Button1.Click += handler;
            }
        }
    }

    /// <summary>
    /// Backing field; Button1 is also the caption that shows the current company name after Load or
    /// a Button6 click.
    /// </summary>
    private Button _Button1;

    /// <summary>
    /// Holds the buttons in a column but has no events of its own, so its setter only stores the
    /// value.
    /// </summary>
    internal virtual FlowLayoutPanel FlowLayoutPanel1
    {
        get
        {
            return _FlowLayoutPanel1;
        }

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            _FlowLayoutPanel1 = value;
        }
    }

    private FlowLayoutPanel _FlowLayoutPanel1;

    /// <summary>
    /// Button2 is wired to Button1_Click, not to a handler of its own; the handler tells the
    /// buttons apart by their Name.
    /// </summary>
    internal virtual Button Button2
    {
        get
        {
            return _Button2;
        }

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            EventHandler handler = Button1_Click;
            if (_Button2 is not null)
            {
                _Button2.Click -= handler;
            }

            _Button2 = value;
            if (_Button2 is not null)
            {
                _Button2.Click += handler;
            }
        }
    }

    private Button _Button2;

    /// <summary>
    /// Same handler as the other buttons; the number 3 in its Name opens frmcsvyomi.
    /// </summary>
    internal virtual Button Button3
    {
        get
        {
            return _Button3;
        }

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            EventHandler handler = Button1_Click;
            if (_Button3 is not null)
            {
                _Button3.Click -= handler;
            }

            _Button3 = value;
            if (_Button3 is not null)
            {
                _Button3.Click += handler;
            }
        }
    }

    private Button _Button3;

    /// <summary>
    /// Same handler; the number 4 in its Name starts keirifd.exe with argument 1.
    /// </summary>
    internal virtual Button Button4
    {
        get
        {
            return _Button4;
        }

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            EventHandler handler = Button1_Click;
            if (_Button4 is not null)
            {
                _Button4.Click -= handler;
            }

            _Button4 = value;
            if (_Button4 is not null)
            {
                _Button4.Click += handler;
            }
        }
    }

    private Button _Button4;

    /// <summary>
    /// Same handler; the number 5 in its Name starts keirifd.exe with argument 2.
    /// </summary>
    internal virtual Button Button5
    {
        get
        {
            return _Button5;
        }

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            EventHandler handler = Button1_Click;
            if (_Button5 is not null)
            {
                _Button5.Click -= handler;
            }

            _Button5 = value;
            if (_Button5 is not null)
            {
                _Button5.Click += handler;
            }
        }
    }

    private Button _Button5;

    /// <summary>
    /// Same handler; the number 7 in its Name ends the application.
    /// </summary>
    internal virtual Button Button7
    {
        get
        {
            return _Button7;
        }

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            EventHandler handler = Button1_Click;
            if (_Button7 is not null)
            {
                _Button7.Click -= handler;
            }

            _Button7 = value;
            if (_Button7 is not null)
            {
                _Button7.Click += handler;
            }
        }
    }

    private Button _Button7;

    /// <summary>
    /// Same handler; the number 6 in its Name refreshes Button1's caption. This button sits outside
    /// FlowLayoutPanel1.
    /// </summary>
    internal virtual Button Button6
    {
        get
        {
            return _Button6;
        }

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            EventHandler handler = Button1_Click;
            if (_Button6 is not null)
            {
                _Button6.Click -= handler;
            }

            _Button6 = value;
            if (_Button6 is not null)
            {
                _Button6.Click += handler;
            }
        }
    }

    private Button _Button6;

    /// <summary>
    /// Label1 and Label3 are static titles with no events, so their setters only store the value.
    /// </summary>
    internal virtual Label Label1
    {
        get
        {
            return _Label1;
        }

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            _Label1 = value;
        }
    }

    private Label _Label1;

    internal virtual Label Label3
    {
        get
        {
            return _Label3;
        }

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            _Label3 = value;
        }
    }

    private Label _Label3;

    /// <summary>Whether the corporate or the personal menu is open, its company in the work folder.</summary>
    internal static bool MenuOpen => Application.OpenForms["frmkeirimenu"] is not null || Application.OpenForms["frmkojinmenu"] is not null;

    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining | System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)]
    private void Button1_Click(object sender, EventArgs e)
    {
        var A = (Button)sender;
        // The action is picked from the control's Name, not its Text. For example, "Button7"
        // becomes "7", Val gives 7.0, and case 7 runs. A Name without a number gives 0, and no
        // case matches.
        string B = Strings.Trim(A.Name.Replace("Button", ""));
        string Di = "";
        int RC;
        double CD = Conversion.Val(B);
        switch (CD)
        {
            case 1.0:
                {
                    // With no menu open, the chosen company's files are copied into the work folder first;
                    // an open menu's work folder holds what has been entered, and Activate brings its menu forward.
                    // datanyusen(4) must run before the kfile test below, since the choice between the
                    // personal and corporate menu reads kaidata after it.
                    if (!MenuOpen)
                    {
                        DataTeigi.drvkakunin();
                        Snyusen.datanyusen(0);
                    }
                    Snyusen.datanyusen(4, 0);
                    // Binary (case-sensitive) comparison: a kfile of exactly "ke" opens the
                    // personal menu, and any other value opens the corporate menu.
                    if (Operators.CompareString(DataTeigi.kaidata.kfile, "ke", false) == 0)
                    {
                        MyProject.Forms.frmkojinmenu.Show();
                        MyProject.Forms.frmkojinmenu.Activate();
                    }
                    else
                    {
                        MyProject.Forms.frmkeirimenu.Show();
                        MyProject.Forms.frmkeirimenu.Activate();
                    }

                    break;
                }
            // Opens the data-location form. Case 6 rereads the folder choice afterwards.
            case 2.0:
                {
                    MyProject.Forms.frmbasho.Show();
                    break;
                }
            case 3.0:
                {
                    MyProject.Forms.frmcsvyomi.Show();
                    break;
                }
            case 4.0:
                {
                    // The argument is put after a space in the same string, so the folder name in
                    // Dname must end with a separator for the path to point inside it.
                    Di = DataTeigi.Dname + @"keirifd.exe 1";
                    try
                    {
                        // Shell starts the program and returns at once without waiting for it to
                        // finish. Only FileNotFoundException is caught here; any other exception
                        // leaves the handler.
                        RC = Interaction.Shell(System.IO.Path.GetFullPath(Di.Replace(@"\", "/")), AppWinStyle.NormalFocus, false, -1);
                    }
                    catch (System.IO.FileNotFoundException ex)
                    {
                        ProjectData.SetProjectError(ex);
                        System.Windows.Forms.MessageBox.Show("起動ができません。", "エラー");
                        ProjectData.ClearProjectError();
                    }

                    break;
                }
            case 5.0:
                {
                    // Same launch as case 4, but with argument 2 instead of 1.
                    Di = DataTeigi.Dname + @"keirifd.exe 2";
                    try
                    {
                        RC = Interaction.Shell(System.IO.Path.GetFullPath(Di.Replace(@"\", "/")), AppWinStyle.NormalFocus, false, -1);
                    }
                    catch (System.IO.FileNotFoundException ex)
                    {
                        ProjectData.SetProjectError(ex);
                        System.Windows.Forms.MessageBox.Show("起動ができません。", "エラー");
                        ProjectData.ClearProjectError();
                    }

                    break;
                }
            case 6.0:
                {
                    // Refreshes the caption from kedatabasho.txt, which the data selection screen or
                    // keirifd may have changed.
                    DataTeigi.drvkakunin();
                    Button1.Text = "経理メニュー・・・" + DataTeigi.Fname;
                    break;
                }
            case 7.0:
                {
                    // Ends the whole application, not just this form, so any open menu closes too.
                    ProjectData.EndApp();
                    break;
                }
        }
    }

    private void frmkaisentaku_Load(object sender, EventArgs e)
    {
        // The client size is recorded before maximizing. Capturing it after maximizing would make
        // the old and new sizes equal, and kakudai would scale by 1.
        DataTeigi.maeheight = ClientSize.Height;
        DataTeigi.maewidth = ClientSize.Width;
        WindowState = System.Windows.Forms.FormWindowState.Maximized;
        // Read after maximizing, so this holds the enlarged client size that becomes the scale
        // target.
        DataTeigi.goheight = ClientSize.Height;
        DataTeigi.gowidth = ClientSize.Width;
        Height = DataTeigi.goheight;
        Width = DataTeigi.gowidth;
        // Scales every control on the form by the ratio of the new size to the old. For example,
        // with the designer's 702 by 468 client, a width of 1404 doubles horizontal positions.
        DataTeigi.kakudai(this, DataTeigi.maewidth, DataTeigi.maeheight, DataTeigi.gowidth, DataTeigi.goheight, 0.0f);
        // Must run before the caption is set, since Fname is filled from the data folder settings
        // here.
        DataTeigi.drvkakunin();
        Button1.Text = "経理メニュー・・・" + DataTeigi.Fname;
        Button1.Focus();
    }
}
