/*
 * Shows a maximized menu of eighteen buttons: seventeen of them mostly start a separate program
 * under DataTeigi.Dname, and the last ends the application. On load, the form closes itself if
 * another process with the same name is already running. It then records the client size before
 * and after maximizing for DataTeigi.kakudai, calls DataTeigi.drvkakunin and Snyusen.datanyusen,
 * and shows DataTeigi.Fname. Buttons 1 to 17 share one click handler, which chooses the program
 * from the digits in the clicked button's Name. All eighteen share a focus handler that paints the
 * focused button red. The button properties attach these handlers whenever a control is assigned,
 * so controls must be set through the properties, not the fields.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace keirimenu
{
    /// <summary>
    /// Holds the designer layout and the event wiring in one class. Each underscore field backs the
    /// like-named property further down, and InitializeComponent writes only through those
    /// properties.
    /// </summary>
    [DesignerGenerated]
    public class frmkojinmenu : Form
    {
        /// <summary>
        /// Container released in Dispose when it is not null.
        /// </summary>
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// Backing fields for the properties below. Assigning a field directly skips the setter, so
        /// a button stored that way gets no focus or click handlers.
        /// </summary>
        private FlowLayoutPanel _FlowLayoutPanel1;
        private Button _Button1;
        private Button _Button2;
        private Button _Button3;
        private Button _Button4;
        private Button _Button5;
        private Button _Button6;
        private Button _Button7;
        private Button _Button8;
        private Button _Button9;
        private Button _Button10;
        private Button _Button11;
        private Button _Button12;
        private Button _Button13;
        private Button _Button14;
        private Button _Button15;
        private Button _Button16;
        private Button _Button17;
        private Button _Button18;
        private Label _Label1;
        private Label _Label3;
        private Label _Label5;
        private Panel _Panel1;
        private Label _Label2;

        /// <summary>
        /// Load is hooked before InitializeComponent runs. The buttons' own handlers are attached
        /// during InitializeComponent, when each new Button passes through its property setter.
        /// </summary>
        public frmkojinmenu()
        {
            Load += frmkojinmenu_Load;
            InitializeComponent();
        }

        [DebuggerNonUserCode()] 
        protected override void Dispose(bool disposing)
        {
            // The finally block makes base.Dispose run even if disposing the container throws.
            try
            {
                if (disposing && components != null)
                    components.Dispose();
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        /// <summary>
        /// Creates every control through the properties, so the button setters attach their
        /// handlers here. Layout of panel, container and form is suspended until all properties are
        /// set, then resumed once. The flow panel places the 200x38 buttons with a 3-pixel margin
        /// on each side, so each button takes 206 pixels across: left edges 3, 209 and 415 give
        /// three per row in the 626-wide panel. Rows step by 44 (3, 47, 91 …), so the sixth row
        /// starts at 223 and ends at 261, inside the panel's 269 height. Tab indexes run 2 to 19 in
        /// button order.
        /// </summary>
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            FlowLayoutPanel1 = new FlowLayoutPanel();
            Button1 = new Button();
            Button2 = new Button();
            Button3 = new Button();
            Button4 = new Button();
            Button5 = new Button();
            Button6 = new Button();
            Button7 = new Button();
            Button8 = new Button();
            Button9 = new Button();
            Button10 = new Button();
            Button11 = new Button();
            Button12 = new Button();
            Button13 = new Button();
            Button14 = new Button();
            Button15 = new Button();
            Button16 = new Button();
            Button17 = new Button();
            Button18 = new Button();
            Label1 = new Label();
            Label3 = new Label();
            Label5 = new Label();
            Panel1 = new Panel();
            Label2 = new Label();
            FlowLayoutPanel1.SuspendLayout();
            Panel1.SuspendLayout();
            this.SuspendLayout();
            //
            //FlowLayoutPanel1
            //
            FlowLayoutPanel1.Controls.Add(Button1);
            FlowLayoutPanel1.Controls.Add(Button2);
            FlowLayoutPanel1.Controls.Add(Button3);
            FlowLayoutPanel1.Controls.Add(Button4);
            FlowLayoutPanel1.Controls.Add(Button5);
            FlowLayoutPanel1.Controls.Add(Button6);
            FlowLayoutPanel1.Controls.Add(Button7);
            FlowLayoutPanel1.Controls.Add(Button8);
            FlowLayoutPanel1.Controls.Add(Button9);
            FlowLayoutPanel1.Controls.Add(Button10);
            FlowLayoutPanel1.Controls.Add(Button11);
            FlowLayoutPanel1.Controls.Add(Button12);
            FlowLayoutPanel1.Controls.Add(Button13);
            FlowLayoutPanel1.Controls.Add(Button14);
            FlowLayoutPanel1.Controls.Add(Button15);
            FlowLayoutPanel1.Controls.Add(Button16);
            FlowLayoutPanel1.Controls.Add(Button17);
            FlowLayoutPanel1.Controls.Add(Button18);
            FlowLayoutPanel1.Location = new Point(47, 69);
            FlowLayoutPanel1.Name = "FlowLayoutPanel1";
            FlowLayoutPanel1.Size = new Size(626, 269);
            FlowLayoutPanel1.TabIndex = 10;
            //
            //Button1
            //
            Button1.BackColor = Color.FromArgb(255, 255, 192);
            Button1.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button1.Location = new Point(3, 3);
            Button1.Name = "Button1";
            Button1.Size = new Size(200, 38);
            Button1.TabIndex = 2;
            Button1.Text = "出納帳の入力";
            Button1.UseVisualStyleBackColor = false;
            //
            //Button2
            //
            Button2.BackColor = Color.FromArgb(255, 255, 192);
            Button2.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button2.Location = new Point(209, 3);
            Button2.Name = "Button2";
            Button2.Size = new Size(200, 38);
            Button2.TabIndex = 3;
            Button2.Text = "仕訳帳の入力";
            Button2.UseVisualStyleBackColor = false;
            //
            //Button3
            //
            Button3.BackColor = Color.FromArgb(255, 255, 192);
            Button3.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button3.Location = new Point(415, 3);
            Button3.Name = "Button3";
            Button3.Size = new Size(200, 38);
            Button3.TabIndex = 4;
            Button3.Text = "年次データの入力";
            Button3.UseVisualStyleBackColor = false;
            //
            //Button4
            //
            Button4.BackColor = Color.FromArgb(255, 255, 192);
            Button4.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button4.Location = new Point(3, 47);
            Button4.Name = "Button4";
            Button4.Size = new Size(200, 38);
            Button4.TabIndex = 5;
            Button4.Text = "日別残の確認";
            Button4.UseVisualStyleBackColor = false;
            //
            //Button5
            //
            Button5.BackColor = Color.FromArgb(255, 255, 192);
            Button5.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button5.Location = new Point(209, 47);
            Button5.Name = "Button5";
            Button5.Size = new Size(200, 38);
            Button5.TabIndex = 6;
            Button5.Text = "試算表の印刷";
            Button5.UseVisualStyleBackColor = false;
            //
            //Button6
            //
            Button6.BackColor = Color.FromArgb(255, 255, 192);
            Button6.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button6.Location = new Point(415, 47);
            Button6.Name = "Button6";
            Button6.Size = new Size(200, 38);
            Button6.TabIndex = 7;
            Button6.Text = "グラフの印刷";
            Button6.UseVisualStyleBackColor = false;
            //
            //Button7
            //
            Button7.BackColor = Color.FromArgb(255, 255, 192);
            Button7.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button7.Location = new Point(3, 91);
            Button7.Name = "Button7";
            Button7.Size = new Size(200, 38);
            Button7.TabIndex = 8;
            Button7.Text = "表示科目の登録";
            Button7.UseVisualStyleBackColor = false;
            //
            //Button8
            //
            Button8.BackColor = Color.FromArgb(255, 255, 192);
            Button8.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button8.Location = new Point(209, 91);
            Button8.Name = "Button8";
            Button8.Size = new Size(200, 38);
            Button8.TabIndex = 9;
            Button8.Text = "元帳の印刷";
            Button8.UseVisualStyleBackColor = false;
            //
            //Button9
            //
            Button9.BackColor = Color.FromArgb(255, 255, 192);
            Button9.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button9.Location = new Point(415, 91);
            Button9.Name = "Button9";
            Button9.Size = new Size(200, 38);
            Button9.TabIndex = 10;
            Button9.Text = "仕訳・消費税の印刷";
            Button9.UseVisualStyleBackColor = false;
            //
            //Button10
            //
            Button10.BackColor = Color.FromArgb(255, 255, 192);
            Button10.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button10.Location = new Point(3, 135);
            Button10.Name = "Button10";
            Button10.Size = new Size(200, 38);
            Button10.TabIndex = 11;
            Button10.Text = "決算書の印刷";
            Button10.UseVisualStyleBackColor = false;
            //
            //Button11
            //
            Button11.BackColor = Color.FromArgb(255, 255, 192);
            Button11.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button11.Location = new Point(209, 135);
            Button11.Name = "Button11";
            Button11.Size = new Size(200, 38);
            Button11.TabIndex = 12;
            Button11.Text = "空  白";
            Button11.UseVisualStyleBackColor = false;
            //
            //Button12
            //
            Button12.BackColor = Color.FromArgb(255, 255, 192);
            Button12.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button12.Location = new Point(415, 135);
            Button12.Name = "Button12";
            Button12.Size = new Size(200, 38);
            Button12.TabIndex = 13;
            Button12.Text = "個人データの修正";
            Button12.UseVisualStyleBackColor = false;
            //
            //Button13
            //
            Button13.BackColor = Color.FromArgb(255, 255, 192);
            Button13.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button13.Location = new Point(3, 179);
            Button13.Name = "Button13";
            Button13.Size = new Size(200, 38);
            Button13.TabIndex = 14;
            Button13.Text = "暗証番号の設定";
            Button13.UseVisualStyleBackColor = false;
            //
            //Button14
            //
            Button14.BackColor = Color.FromArgb(255, 255, 192);
            Button14.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button14.Location = new Point(209, 179);
            Button14.Name = "Button14";
            Button14.Size = new Size(200, 38);
            Button14.TabIndex = 15;
            Button14.Text = "次年度繰越";
            Button14.UseVisualStyleBackColor = false;
            //
            //Button15
            //
            Button15.BackColor = Color.FromArgb(255, 255, 192);
            Button15.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button15.Location = new Point(415, 179);
            Button15.Name = "Button15";
            Button15.Size = new Size(200, 38);
            Button15.TabIndex = 16;
            Button15.Text = "年初残の入力";
            Button15.UseVisualStyleBackColor = false;
            //
            //Button16
            //
            Button16.BackColor = Color.FromArgb(255, 255, 192);
            Button16.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button16.Location = new Point(3, 223);
            Button16.Name = "Button16";
            Button16.Size = new Size(200, 38);
            Button16.TabIndex = 17;
            Button16.Text = "前期・前々期残の入力";
            Button16.UseVisualStyleBackColor = false;
            //
            //Button17
            //
            Button17.BackColor = Color.FromArgb(255, 255, 192);
            Button17.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button17.Location = new Point(209, 223);
            Button17.Name = "Button17";
            Button17.Size = new Size(200, 38);
            Button17.TabIndex = 18;
            Button17.Text = "勘定科目・補助の登録";
            Button17.UseVisualStyleBackColor = false;
            //
            //Button18
            //
            Button18.BackColor = Color.FromArgb(255, 255, 192);
            Button18.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Button18.Location = new Point(415, 223);
            Button18.Name = "Button18";
            Button18.Size = new Size(200, 38);
            Button18.TabIndex = 19;
            Button18.Text = "終  了";
            Button18.UseVisualStyleBackColor = false;
            //
            //Label1
            //
            Label1.BackColor = Color.FromArgb(128, 255, 128);
            Label1.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 14.25f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Label1.Location = new Point(138, 8);
            Label1.Name = "Label1";
            Label1.Size = new Size(181, 34);
            Label1.TabIndex = 1;
            Label1.Text = "個人事業の経理";
            Label1.TextAlign = ContentAlignment.MiddleCenter;
            //
            //Label3
            //
            Label3.BackColor = Color.FromArgb(128, 255, 128);
            Label3.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 12f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Label3.ForeColor = Color.Blue;
            Label3.Location = new Point(27, 14);
            Label3.Name = "Label3";
            Label3.Size = new Size(105, 28);
            Label3.TabIndex = 2;
            Label3.Text = "かんたん";
            Label3.TextAlign = ContentAlignment.MiddleCenter;
            //
            //Label5
            //
            Label5.BorderStyle = BorderStyle.FixedSingle;
            Label5.Location = new Point(57, 368);
            Label5.Name = "Label5";
            Label5.Size = new Size(371, 33);
            Label5.TabIndex = 12;
            Label5.Text = "Label5";
            Label5.TextAlign = ContentAlignment.MiddleCenter;
            //
            //Panel1
            //
            Panel1.BackColor = Color.FromArgb(128, 255, 128);
            Panel1.Controls.Add(Label3);
            Panel1.Controls.Add(Label1);
            Panel1.Location = new Point(163, 12);
            Panel1.Name = "Panel1";
            Panel1.Size = new Size(354, 47);
            Panel1.TabIndex = 13;
            //
            //Label2
            //
            Label2.BackColor = Color.White;
            Label2.BorderStyle = BorderStyle.FixedSingle;
            Label2.Font = new Font("ＭＳ 明朝", 9f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Label2.Location = new Point(163, 341);
            Label2.Name = "Label2";
            Label2.Size = new Size(387, 27);
            Label2.TabIndex = 11;
            Label2.Text = "解説：クリック又は矢印キーで移動しＥＮＴＥＲキーで選択";
            Label2.TextAlign = ContentAlignment.MiddleCenter;
            //
            //frmkojinmenu
            //
            AutoScaleDimensions = new SizeF(6f, 12f);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(734, 410);
            Controls.Add(FlowLayoutPanel1);
            Controls.Add(Label5);
            Controls.Add(Panel1);
            Controls.Add(Label2);
            Name = "frmkojinmenu";
            Text = "かんたん個人の経理";
            FlowLayoutPanel1.ResumeLayout(false);
            Panel1.ResumeLayout(false);
            this.ResumeLayout(false);
        }

        /// <summary>
        /// Plain property with no events attached.
        /// </summary>
        internal virtual FlowLayoutPanel FlowLayoutPanel1
        {
            get
            {
                return _FlowLayoutPanel1;
            }

            // Synchronized locks on this form instance while the setter runs.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _FlowLayoutPanel1 = value;
            }
        }

        /// <summary>
        /// Setter moves the focus, lost-focus and click handlers from the old button to the new
        /// one.
        /// </summary>
        internal virtual Button Button1
        {
            get
            {
                return _Button1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Fresh delegates are built on each call. Removal still works because delegates
                // compare equal when they share target and method.
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                // Detaching first stops a replaced button from still calling into this form.
                if (_Button1 != null)
                {
                    _Button1.GotFocus -= gotFocusEventHandler;
                    _Button1.LostFocus -= lostFocusEventHandler;
                    _Button1.Click -= clickEventHandler;
                }

                _Button1 = value;
                // A null value is allowed and leaves the property with nothing hooked.
                if (_Button1 != null)
                {
                    _Button1.GotFocus += gotFocusEventHandler;
                    _Button1.LostFocus += lostFocusEventHandler;
                    _Button1.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Uses Button1's three handlers. Button1_Click tells the buttons apart by their Name, not
        /// by which property holds them.
        /// </summary>
        internal virtual Button Button2
        {
            get
            {
                return _Button2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button2 != null)
                {
                    _Button2.GotFocus -= gotFocusEventHandler;
                    _Button2.LostFocus -= lostFocusEventHandler;
                    _Button2.Click -= clickEventHandler;
                }

                _Button2 = value;
                if (_Button2 != null)
                {
                    _Button2.GotFocus += gotFocusEventHandler;
                    _Button2.LostFocus += lostFocusEventHandler;
                    _Button2.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same wiring as Button2. The click result depends on the Name "Button3", which
        /// InitializeComponent sets after this setter has run.
        /// </summary>
        internal virtual Button Button3
        {
            get
            {
                return _Button3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button3 != null)
                {
                    _Button3.GotFocus -= gotFocusEventHandler;
                    _Button3.LostFocus -= lostFocusEventHandler;
                    _Button3.Click -= clickEventHandler;
                }

                _Button3 = value;
                if (_Button3 != null)
                {
                    _Button3.GotFocus += gotFocusEventHandler;
                    _Button3.LostFocus += lostFocusEventHandler;
                    _Button3.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same shared handlers. The Name "Button4" maps to case 4 in Button1_Click.
        /// </summary>
        internal virtual Button Button4
        {
            get
            {
                return _Button4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button4 != null)
                {
                    _Button4.GotFocus -= gotFocusEventHandler;
                    _Button4.LostFocus -= lostFocusEventHandler;
                    _Button4.Click -= clickEventHandler;
                }

                _Button4 = value;
                if (_Button4 != null)
                {
                    _Button4.GotFocus += gotFocusEventHandler;
                    _Button4.LostFocus += lostFocusEventHandler;
                    _Button4.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same shared handlers. The Name "Button5" selects case 5.
        /// </summary>
        internal virtual Button Button5
        {
            get
            {
                return _Button5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button5 != null)
                {
                    _Button5.GotFocus -= gotFocusEventHandler;
                    _Button5.LostFocus -= lostFocusEventHandler;
                    _Button5.Click -= clickEventHandler;
                }

                _Button5 = value;
                if (_Button5 != null)
                {
                    _Button5.GotFocus += gotFocusEventHandler;
                    _Button5.LostFocus += lostFocusEventHandler;
                    _Button5.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same shared handlers. Case 6 passes a trailing argument in the command string.
        /// </summary>
        internal virtual Button Button6
        {
            get
            {
                return _Button6;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button6 != null)
                {
                    _Button6.GotFocus -= gotFocusEventHandler;
                    _Button6.LostFocus -= lostFocusEventHandler;
                    _Button6.Click -= clickEventHandler;
                }

                _Button6 = value;
                if (_Button6 != null)
                {
                    _Button6.GotFocus += gotFocusEventHandler;
                    _Button6.LostFocus += lostFocusEventHandler;
                    _Button6.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same shared handlers. The Name "Button7" selects case 7.
        /// </summary>
        internal virtual Button Button7
        {
            get
            {
                return _Button7;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button7 != null)
                {
                    _Button7.GotFocus -= gotFocusEventHandler;
                    _Button7.LostFocus -= lostFocusEventHandler;
                    _Button7.Click -= clickEventHandler;
                }

                _Button7 = value;
                if (_Button7 != null)
                {
                    _Button7.GotFocus += gotFocusEventHandler;
                    _Button7.LostFocus += lostFocusEventHandler;
                    _Button7.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same shared handlers. The Name "Button8" selects case 8.
        /// </summary>
        internal virtual Button Button8
        {
            get
            {
                return _Button8;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button8 != null)
                {
                    _Button8.GotFocus -= gotFocusEventHandler;
                    _Button8.LostFocus -= lostFocusEventHandler;
                    _Button8.Click -= clickEventHandler;
                }

                _Button8 = value;
                if (_Button8 != null)
                {
                    _Button8.GotFocus += gotFocusEventHandler;
                    _Button8.LostFocus += lostFocusEventHandler;
                    _Button8.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same shared handlers. The Name "Button9" selects case 9.
        /// </summary>
        internal virtual Button Button9
        {
            get
            {
                return _Button9;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button9 != null)
                {
                    _Button9.GotFocus -= gotFocusEventHandler;
                    _Button9.LostFocus -= lostFocusEventHandler;
                    _Button9.Click -= clickEventHandler;
                }

                _Button9 = value;
                if (_Button9 != null)
                {
                    _Button9.GotFocus += gotFocusEventHandler;
                    _Button9.LostFocus += lostFocusEventHandler;
                    _Button9.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same shared handlers. The Name "Button10" parses to 10, not 1, because all digits after
        /// "Button" are kept.
        /// </summary>
        internal virtual Button Button10
        {
            get
            {
                return _Button10;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button10 != null)
                {
                    _Button10.GotFocus -= gotFocusEventHandler;
                    _Button10.LostFocus -= lostFocusEventHandler;
                    _Button10.Click -= clickEventHandler;
                }

                _Button10 = value;
                if (_Button10 != null)
                {
                    _Button10.GotFocus += gotFocusEventHandler;
                    _Button10.LostFocus += lostFocusEventHandler;
                    _Button10.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same shared handlers. Case 11 returns without starting anything, so this button only
        /// changes colour with focus.
        /// </summary>
        internal virtual Button Button11
        {
            get
            {
                return _Button11;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button11 != null)
                {
                    _Button11.GotFocus -= gotFocusEventHandler;
                    _Button11.LostFocus -= lostFocusEventHandler;
                    _Button11.Click -= clickEventHandler;
                }

                _Button11 = value;
                if (_Button11 != null)
                {
                    _Button11.GotFocus += gotFocusEventHandler;
                    _Button11.LostFocus += lostFocusEventHandler;
                    _Button11.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same shared handlers. Case 12 passes a trailing argument in the command string.
        /// </summary>
        internal virtual Button Button12
        {
            get
            {
                return _Button12;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button12 != null)
                {
                    _Button12.GotFocus -= gotFocusEventHandler;
                    _Button12.LostFocus -= lostFocusEventHandler;
                    _Button12.Click -= clickEventHandler;
                }

                _Button12 = value;
                if (_Button12 != null)
                {
                    _Button12.GotFocus += gotFocusEventHandler;
                    _Button12.LostFocus += lostFocusEventHandler;
                    _Button12.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same shared handlers. The Name "Button13" selects case 13.
        /// </summary>
        internal virtual Button Button13
        {
            get
            {
                return _Button13;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button13 != null)
                {
                    _Button13.GotFocus -= gotFocusEventHandler;
                    _Button13.LostFocus -= lostFocusEventHandler;
                    _Button13.Click -= clickEventHandler;
                }

                _Button13 = value;
                if (_Button13 != null)
                {
                    _Button13.GotFocus += gotFocusEventHandler;
                    _Button13.LostFocus += lostFocusEventHandler;
                    _Button13.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same shared handlers. Case 14 also ends this application after starting its program.
        /// </summary>
        internal virtual Button Button14
        {
            get
            {
                return _Button14;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button14 != null)
                {
                    _Button14.GotFocus -= gotFocusEventHandler;
                    _Button14.LostFocus -= lostFocusEventHandler;
                    _Button14.Click -= clickEventHandler;
                }

                _Button14 = value;
                if (_Button14 != null)
                {
                    _Button14.GotFocus += gotFocusEventHandler;
                    _Button14.LostFocus += lostFocusEventHandler;
                    _Button14.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same shared handlers. The Name "Button15" selects case 15.
        /// </summary>
        internal virtual Button Button15
        {
            get
            {
                return _Button15;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button15 != null)
                {
                    _Button15.GotFocus -= gotFocusEventHandler;
                    _Button15.LostFocus -= lostFocusEventHandler;
                    _Button15.Click -= clickEventHandler;
                }

                _Button15 = value;
                if (_Button15 != null)
                {
                    _Button15.GotFocus += gotFocusEventHandler;
                    _Button15.LostFocus += lostFocusEventHandler;
                    _Button15.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same shared handlers. The Name "Button16" selects case 16.
        /// </summary>
        internal virtual Button Button16
        {
            get
            {
                return _Button16;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button16 != null)
                {
                    _Button16.GotFocus -= gotFocusEventHandler;
                    _Button16.LostFocus -= lostFocusEventHandler;
                    _Button16.Click -= clickEventHandler;
                }

                _Button16 = value;
                if (_Button16 != null)
                {
                    _Button16.GotFocus += gotFocusEventHandler;
                    _Button16.LostFocus += lostFocusEventHandler;
                    _Button16.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Same shared handlers. Case 17 is the last number the switch in Button1_Click handles.
        /// </summary>
        internal virtual Button Button17
        {
            get
            {
                return _Button17;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler lostFocusEventHandler = Button1_LostFocus;
                EventHandler clickEventHandler = Button1_Click;
                if (_Button17 != null)
                {
                    _Button17.GotFocus -= gotFocusEventHandler;
                    _Button17.LostFocus -= lostFocusEventHandler;
                    _Button17.Click -= clickEventHandler;
                }

                _Button17 = value;
                if (_Button17 != null)
                {
                    _Button17.GotFocus += gotFocusEventHandler;
                    _Button17.LostFocus += lostFocusEventHandler;
                    _Button17.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Gets only the shared GotFocus handler plus its own click handler. With no LostFocus
        /// handler, it keeps the red focus colour after focus moves away.
        /// </summary>
        internal virtual Button Button18
        {
            get
            {
                return _Button18;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler gotFocusEventHandler = Button1_GotFocus;
                EventHandler clickEventHandler = Button18_Click_1;
                if (_Button18 != null)
                {
                    _Button18.GotFocus -= gotFocusEventHandler;
                    _Button18.Click -= clickEventHandler;
                }

                _Button18 = value;
                if (_Button18 != null)
                {
                    _Button18.GotFocus += gotFocusEventHandler;
                    _Button18.Click += clickEventHandler;
                }
            }
        }

        /// <summary>
        /// Label properties carry no event wiring. They only store the control.
        /// </summary>
        internal virtual Label Label1
        {
            get
            {
                return _Label1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1 = value;
            }
        }

        internal virtual Label Label3
        {
            get
            {
                return _Label3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label3 = value;
            }
        }

        internal virtual Label Label5
        {
            get
            {
                return _Label5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label5 = value;
            }
        }

        internal virtual Panel Panel1
        {
            get
            {
                return _Panel1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Panel1 = value;
            }
        }

        internal virtual Label Label2
        {
            get
            {
                return _Label2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2 = value;
            }
        }

        /// <summary>
        /// Runs once, when the form first loads. It either shuts a duplicate instance down or
        /// prepares screen scaling, data and the status label, then focuses the first button.
        /// </summary>
        private void frmkojinmenu_Load(object sender, EventArgs e)
        {
            Process[] processes;
            // The current process name is used to find every running copy of the same program.
            string NowExecName = Process.GetCurrentProcess().ProcessName;
            processes = Process.GetProcessesByName(NowExecName);
            // UBound returns the last index, so with one process it is 0. If a second copy is
            // running, the array holds 2 entries, UBound is 1, and this instance closes.
            if (Information.UBound(processes, 1) > 0)
            {
                // Return right after Dispose so none of the setup below runs on a disposed form.
                Close();
                Dispose();
                return;
            }

            // The designer client size is stored before maximizing, as the "before" dimensions.
            DataTeigi.maeheight = ClientSize.Height;
            DataTeigi.maewidth = ClientSize.Width;

            // Maximizing changes ClientSize, which the next two lines read as the "after"
            // dimensions.
            WindowState = FormWindowState.Maximized;

            DataTeigi.goheight = ClientSize.Height;
            DataTeigi.gowidth = ClientSize.Width;

            // The outer Height and Width are set to the maximized client size.
            this.Height = DataTeigi.goheight;
            this.Width = DataTeigi.gowidth;

            // DataTeigi.kakudai receives this form with the before and after sizes, so both pairs
            // must be stored first.
            DataTeigi.kakudai(this, DataTeigi.maewidth, DataTeigi.maeheight, DataTeigi.gowidth, DataTeigi.goheight, 0);

            // Runs after scaling and before the data calls below.
            DataTeigi.drvkakunin();

            // Two calls with different first arguments, always in this order at load.
            Snyusen.datanyusen(0, 0);
            Snyusen.datanyusen(4, 0);

            // Label5 replaces its designer text with DataTeigi.Fname, which is read only after the
            // calls above.
            Label5.Text = DataTeigi.Fname;

            // Focusing Button1 fires the shared GotFocus handler, so it starts out red.
            Button1.Focus();
        }

        /// <summary>
        /// Closes and then disposes the form, without the Snyusen.datanyusen call that
        /// Button18_Click_1 makes.
        /// </summary>
        private void Button18_Click(object sender, EventArgs e)
        {
            Close();
            Dispose();
        }

        /// <summary>
        /// Shared click handler for Buttons 1 to 17. It builds a command string from the number in
        /// the sender's Name, runs it with Shell, and reports only a missing file.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private void Button1_Click(object sender, EventArgs e)
        {
            var s9 = (Button)sender;
            // Removes "Button" from the Name and trims the rest. For example, "Button12" becomes
            // "12", and Val turns that into 12 for the switch.
            string r9 = Strings.Trim(s9.Name.Replace("Button", ""));
            // Starts empty and is filled by whichever case matches the number.
            string nam = "";
            int ItemId;
            switch (Conversion.Val(r9))
            {
                case 1:
                    {
                        nam = DataTeigi.Dname + "suitounyu.exe";
                        break;
                    }

                case 2:
                    {
                        nam = DataTeigi.Dname + "siwakenyu.exe";
                        break;
                    }

                case 3:
                    {
                        nam = DataTeigi.Dname + "bravenix.exe";
                        break;
                    }

                case 4:
                    {
                        nam = DataTeigi.Dname + "hibetuzan.exe";
                        break;
                    }

                case 5:
                    {
                        nam = DataTeigi.Dname + "prnsisan.exe";
                        break;
                    }

                case 6:
                    {
                        // The text after the space stays in the string passed to Shell, which
                        // treats it as the program's argument.
                        nam = DataTeigi.Dname + "prngurafu.exe 4";
                        break;
                    }

                case 7:
                    {
                        nam = DataTeigi.Dname + "hyoujikamoku.exe";
                        break;
                    }

                case 8:
                    {
                        nam = DataTeigi.Dname + "prnmototyou.exe";
                        break;
                    }

                case 9:
                    {
                        nam = DataTeigi.Dname + "prnsiwake.exe";
                        break;
                    }

                case 10:
                    {
                        nam = DataTeigi.Dname + "prnkesan.exe";
                        break;
                    }

                // Number 11 leaves the handler at once, so no program is started and no error can
                // appear.
                case 11:
                    {
                        return;
                    }

                case 12:
                    {
                        // Another entry whose command string carries an argument after the file
                        // name.
                        nam = DataTeigi.Dname + "keirifd.exe 4";
                        break;
                    }

                case 13:
                    {
                        nam = DataTeigi.Dname + "ansyou.exe";
                        break;
                    }

                case 14:
                    {
                        // Carries an argument. The code after Shell checks this same number to end
                        // the menu.
                        nam = DataTeigi.Dname + "keikuri.exe 4";
                        break;
                    }

                case 15:
                    {
                        nam = DataTeigi.Dname + "kisyuzan.exe";
                        break;
                    }

                case 16:
                    {
                        nam = DataTeigi.Dname + "zenkizan.exe";
                        break;
                    }

                case 17:
                    {
                        nam = DataTeigi.Dname + "tourokunyu.exe";
                        break;
                    }
            }

            try
            {
                // Backslashes are swapped for slashes, then GetFullPath resolves the path against
                // the current directory if Dname is relative. With Wait set to false, Shell
                // returns at once with the new process ID instead of waiting.
                ItemId = Interaction.Shell(Path.GetFullPath(nam.Replace(@"\", "/")), AppWinStyle.NormalFocus, false, -1);
                // Only number 14 ends this menu after its program starts. All other numbers leave
                // the menu open.
                if (Conversion.Val(r9) == 14)
                {
                    ProjectData.EndApp();
                }
            }
            catch (FileNotFoundException ex2)
            {
                {
                    // A missing program raises FileNotFoundException, which shows a message box
                    // and keeps the menu running. Any other exception from Shell is not caught
                    // here.
                    ProjectData.SetProjectError(ex2);
                    MessageBox.Show("起動ができません。", "エラー");
                    ProjectData.ClearProjectError();
                }
            }
        }

        /// <summary>
        /// Shared by all eighteen buttons. Whichever button gains focus, by click or arrow key,
        /// turns red.
        /// </summary>
        private void Button1_GotFocus(object sender, EventArgs e)
        {
            var s9 = (Button)sender;
            s9.BackColor = Color.Red;
        }

        /// <summary>
        /// Restores Buttons 1 to 17 to LemonChiffon. That colour is not the designer value of
        /// 255,255,192, so a button that has had focus looks slightly different afterwards.
        /// </summary>
        private void Button1_LostFocus(object sender, EventArgs e)
        {
            var s9 = (Button)sender;
            s9.BackColor = Color.LemonChiffon;
        }

        /// <summary>
        /// Click handler for Button18 only. It calls Snyusen.datanyusen with 9, then ends the whole
        /// application through ProjectData.EndApp without closing this form first.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private void Button18_Click_1(object sender, EventArgs e)
        {
            Snyusen.datanyusen(9, 0);
            ProjectData.EndApp();
        }
    }
}
