using System;
using System.Diagnostics;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace keirimenu
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class frmkeirimenu : System.Windows.Forms.Form
    {
        // Form は、dispose を上書きしてコンポーネント一覧をクリーンアップします。
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components is not null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        // Windows フォーム デザイナで必要です。
        private System.ComponentModel.IContainer components;

        // メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
        // Windows フォーム デザイナを使用して変更できます。
        // コード エディタを使って変更しないでください。
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            FlowLayoutPanel1 = new FlowLayoutPanel();
            Button1 = new Button();
            Button1.LostFocus += new EventHandler(Button1_LostFocus);
            Button1.GotFocus += new EventHandler(Button1_GotFocus);
            Button1.Click += new EventHandler(Button1_Click);
            Button2 = new Button();
            Button2.LostFocus += new EventHandler(Button1_LostFocus);
            Button2.GotFocus += new EventHandler(Button1_GotFocus);
            Button2.Click += new EventHandler(Button1_Click);
            Button3 = new Button();
            Button3.LostFocus += new EventHandler(Button1_LostFocus);
            Button3.GotFocus += new EventHandler(Button1_GotFocus);
            Button3.Click += new EventHandler(Button1_Click);
            Button4 = new Button();
            Button4.LostFocus += new EventHandler(Button1_LostFocus);
            Button4.GotFocus += new EventHandler(Button1_GotFocus);
            Button4.Click += new EventHandler(Button1_Click);
            Button5 = new Button();
            Button5.LostFocus += new EventHandler(Button1_LostFocus);
            Button5.GotFocus += new EventHandler(Button1_GotFocus);
            Button5.Click += new EventHandler(Button1_Click);
            Button6 = new Button();
            Button6.LostFocus += new EventHandler(Button1_LostFocus);
            Button6.GotFocus += new EventHandler(Button1_GotFocus);
            Button6.Click += new EventHandler(Button1_Click);
            Button7 = new Button();
            Button7.LostFocus += new EventHandler(Button1_LostFocus);
            Button7.GotFocus += new EventHandler(Button1_GotFocus);
            Button7.Click += new EventHandler(Button1_Click);
            Button8 = new Button();
            Button8.LostFocus += new EventHandler(Button1_LostFocus);
            Button8.GotFocus += new EventHandler(Button1_GotFocus);
            Button8.Click += new EventHandler(Button1_Click);
            Button9 = new Button();
            Button9.LostFocus += new EventHandler(Button1_LostFocus);
            Button9.GotFocus += new EventHandler(Button1_GotFocus);
            Button9.Click += new EventHandler(Button1_Click);
            Button10 = new Button();
            Button10.LostFocus += new EventHandler(Button1_LostFocus);
            Button10.GotFocus += new EventHandler(Button1_GotFocus);
            Button10.Click += new EventHandler(Button1_Click);
            Button11 = new Button();
            Button11.LostFocus += new EventHandler(Button1_LostFocus);
            Button11.GotFocus += new EventHandler(Button1_GotFocus);
            Button11.Click += new EventHandler(Button1_Click);
            Button12 = new Button();
            Button12.LostFocus += new EventHandler(Button1_LostFocus);
            Button12.GotFocus += new EventHandler(Button1_GotFocus);
            Button12.Click += new EventHandler(Button1_Click);
            Button13 = new Button();
            Button13.LostFocus += new EventHandler(Button1_LostFocus);
            Button13.GotFocus += new EventHandler(Button1_GotFocus);
            Button13.Click += new EventHandler(Button1_Click);
            Button14 = new Button();
            Button14.LostFocus += new EventHandler(Button1_LostFocus);
            Button14.GotFocus += new EventHandler(Button1_GotFocus);
            Button14.Click += new EventHandler(Button1_Click);
            Button15 = new Button();
            Button15.LostFocus += new EventHandler(Button1_LostFocus);
            Button15.GotFocus += new EventHandler(Button1_GotFocus);
            Button15.Click += new EventHandler(Button1_Click);
            Button16 = new Button();
            Button16.LostFocus += new EventHandler(Button1_LostFocus);
            Button16.GotFocus += new EventHandler(Button1_GotFocus);
            Button16.Click += new EventHandler(Button1_Click);
            Button17 = new Button();
            Button17.LostFocus += new EventHandler(Button1_LostFocus);
            Button17.GotFocus += new EventHandler(Button1_GotFocus);
            Button17.Click += new EventHandler(Button1_Click);
            Button18 = new Button();
            Button18.LostFocus += new EventHandler(Button1_LostFocus);
            Button18.Click += new EventHandler(Button18_Click_1);
            Button18.GotFocus += new EventHandler(Button1_GotFocus);
            Panel1 = new Panel();
            Label3 = new Label();
            Label1 = new Label();
            Label5 = new Label();
            Label2 = new Label();
            FlowLayoutPanel1.SuspendLayout();
            Panel1.SuspendLayout();
            SuspendLayout();
            // 
            // FlowLayoutPanel1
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
            FlowLayoutPanel1.Location = new Point(99, 77);
            FlowLayoutPanel1.Name = "FlowLayoutPanel1";
            FlowLayoutPanel1.Size = new Size(626, 269);
            FlowLayoutPanel1.TabIndex = 6;
            // 
            // Button1
            // 
            Button1.BackColor = Color.FromArgb(255, 255, 192);
            Button1.Font = new Font("HGP創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button1.Location = new Point(3, 3);
            Button1.Name = "Button1";
            Button1.Size = new Size(200, 38);
            Button1.TabIndex = 2;
            Button1.Text = "出納帳の入力";
            Button1.UseVisualStyleBackColor = false;
            // 
            // Button2
            // 
            Button2.BackColor = Color.FromArgb(255, 255, 192);
            Button2.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button2.Location = new Point(209, 3);
            Button2.Name = "Button2";
            Button2.Size = new Size(200, 38);
            Button2.TabIndex = 3;
            Button2.Text = "仕訳帳の入力";
            Button2.UseVisualStyleBackColor = false;
            // 
            // Button3
            // 
            Button3.BackColor = Color.FromArgb(255, 255, 192);
            Button3.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button3.Location = new Point(415, 3);
            Button3.Name = "Button3";
            Button3.Size = new Size(200, 38);
            Button3.TabIndex = 4;
            Button3.Text = "年次データの入力";
            Button3.UseVisualStyleBackColor = false;
            // 
            // Button4
            // 
            Button4.BackColor = Color.FromArgb(255, 255, 192);
            Button4.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button4.Location = new Point(3, 47);
            Button4.Name = "Button4";
            Button4.Size = new Size(200, 38);
            Button4.TabIndex = 5;
            Button4.Text = "日別残の確認";
            Button4.UseVisualStyleBackColor = false;
            // 
            // Button5
            // 
            Button5.BackColor = Color.FromArgb(255, 255, 192);
            Button5.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button5.Location = new Point(209, 47);
            Button5.Name = "Button5";
            Button5.Size = new Size(200, 38);
            Button5.TabIndex = 6;
            Button5.Text = "試算表の印刷";
            Button5.UseVisualStyleBackColor = false;
            // 
            // Button6
            // 
            Button6.BackColor = Color.FromArgb(255, 255, 192);
            Button6.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button6.Location = new Point(415, 47);
            Button6.Name = "Button6";
            Button6.Size = new Size(200, 38);
            Button6.TabIndex = 7;
            Button6.Text = "グラフの印刷";
            Button6.UseVisualStyleBackColor = false;
            // 
            // Button7
            // 
            Button7.BackColor = Color.FromArgb(255, 255, 192);
            Button7.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button7.Location = new Point(3, 91);
            Button7.Name = "Button7";
            Button7.Size = new Size(200, 38);
            Button7.TabIndex = 8;
            Button7.Text = "表示科目の登録";
            Button7.UseVisualStyleBackColor = false;
            // 
            // Button8
            // 
            Button8.BackColor = Color.FromArgb(255, 255, 192);
            Button8.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button8.Location = new Point(209, 91);
            Button8.Name = "Button8";
            Button8.Size = new Size(200, 38);
            Button8.TabIndex = 9;
            Button8.Text = "元帳の印刷";
            Button8.UseVisualStyleBackColor = false;
            // 
            // Button9
            // 
            Button9.BackColor = Color.FromArgb(255, 255, 192);
            Button9.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button9.Location = new Point(415, 91);
            Button9.Name = "Button9";
            Button9.Size = new Size(200, 38);
            Button9.TabIndex = 10;
            Button9.Text = "仕訳・消費税の印刷";
            Button9.UseVisualStyleBackColor = false;
            // 
            // Button10
            // 
            Button10.BackColor = Color.FromArgb(255, 255, 192);
            Button10.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button10.Location = new Point(3, 135);
            Button10.Name = "Button10";
            Button10.Size = new Size(200, 38);
            Button10.TabIndex = 11;
            Button10.Text = "決算書の印刷";
            Button10.UseVisualStyleBackColor = false;
            // 
            // Button11
            // 
            Button11.BackColor = Color.FromArgb(255, 255, 192);
            Button11.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button11.Location = new Point(209, 135);
            Button11.Name = "Button11";
            Button11.Size = new Size(200, 38);
            Button11.TabIndex = 12;
            Button11.Text = "法人概況書";
            Button11.UseVisualStyleBackColor = false;
            // 
            // Button12
            // 
            Button12.BackColor = Color.FromArgb(255, 255, 192);
            Button12.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button12.Location = new Point(415, 135);
            Button12.Name = "Button12";
            Button12.Size = new Size(200, 38);
            Button12.TabIndex = 13;
            Button12.Text = "会社データの修正";
            Button12.UseVisualStyleBackColor = false;
            // 
            // Button13
            // 
            Button13.BackColor = Color.FromArgb(255, 255, 192);
            Button13.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button13.Location = new Point(3, 179);
            Button13.Name = "Button13";
            Button13.Size = new Size(200, 38);
            Button13.TabIndex = 14;
            Button13.Text = "暗証番号の設定";
            Button13.UseVisualStyleBackColor = false;
            // 
            // Button14
            // 
            Button14.BackColor = Color.FromArgb(255, 255, 192);
            Button14.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button14.Location = new Point(209, 179);
            Button14.Name = "Button14";
            Button14.Size = new Size(200, 38);
            Button14.TabIndex = 15;
            Button14.Text = "次期繰越";
            Button14.UseVisualStyleBackColor = false;
            // 
            // Button15
            // 
            Button15.BackColor = Color.FromArgb(255, 255, 192);
            Button15.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button15.Location = new Point(415, 179);
            Button15.Name = "Button15";
            Button15.Size = new Size(200, 38);
            Button15.TabIndex = 16;
            Button15.Text = "期首残の入力";
            Button15.UseVisualStyleBackColor = false;
            // 
            // Button16
            // 
            Button16.BackColor = Color.FromArgb(255, 255, 192);
            Button16.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button16.Location = new Point(3, 223);
            Button16.Name = "Button16";
            Button16.Size = new Size(200, 38);
            Button16.TabIndex = 17;
            Button16.Text = "前期・前々期残の入力";
            Button16.UseVisualStyleBackColor = false;
            // 
            // Button17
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
            // Button18
            // 
            Button18.BackColor = Color.FromArgb(255, 255, 192);
            Button18.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Button18.Location = new Point(415, 223);
            Button18.Name = "Button18";
            Button18.Size = new Size(200, 38);
            Button18.TabIndex = 19;
            Button18.Text = "終了";
            Button18.UseVisualStyleBackColor = false;
            // 
            // Panel1
            // 
            Panel1.BackColor = Color.FromArgb(128, 255, 128);
            Panel1.Controls.Add(Label3);
            Panel1.Controls.Add(Label1);
            Panel1.Location = new Point(207, 13);
            Panel1.Name = "Panel1";
            Panel1.Size = new Size(354, 47);
            Panel1.TabIndex = 9;
            // 
            // Label3
            // 
            Label3.BackColor = Color.FromArgb(128, 255, 128);
            Label3.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 12f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Label3.ForeColor = Color.Blue;
            Label3.Location = new Point(27, 14);
            Label3.Name = "Label3";
            Label3.Size = new Size(105, 28);
            Label3.TabIndex = 2;
            Label3.Text = "かんたん";
            Label3.TextAlign = ContentAlignment.MiddleCenter;
            // 
            // Label1
            // 
            Label1.BackColor = Color.FromArgb(128, 255, 128);
            Label1.Font = new Font("HG創英角ﾎﾟｯﾌﾟ体", 14.25f, FontStyle.Bold, GraphicsUnit.Point, 128);
            Label1.Location = new Point(138, 8);
            Label1.Name = "Label1";
            Label1.Size = new Size(136, 34);
            Label1.TabIndex = 1;
            Label1.Text = "会社の経理";
            Label1.TextAlign = ContentAlignment.MiddleCenter;
            // 
            // Label5
            // 
            Label5.BorderStyle = BorderStyle.FixedSingle;
            Label5.Location = new Point(137, 376);
            Label5.Name = "Label5";
            Label5.Size = new Size(371, 33);
            Label5.TabIndex = 8;
            Label5.Text = "Label5";
            Label5.TextAlign = ContentAlignment.MiddleCenter;
            // 
            // Label2
            // 
            Label2.BackColor = Color.White;
            Label2.BorderStyle = BorderStyle.FixedSingle;
            Label2.Font = new Font("ＭＳ 明朝", 9f, FontStyle.Regular, GraphicsUnit.Point, 128);
            Label2.Location = new Point(261, 349);
            Label2.Name = "Label2";
            Label2.Size = new Size(387, 27);
            Label2.TabIndex = 7;
            Label2.Text = "解説：クリック又は矢印キーで移動しＥＮＴＥＲキーで選択";
            Label2.TextAlign = ContentAlignment.MiddleCenter;
            // 
            // frmkeirimenu
            // 
            AutoScaleDimensions = new SizeF(6f, 12f);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(824, 422);
            Controls.Add(FlowLayoutPanel1);
            Controls.Add(Panel1);
            Controls.Add(Label5);
            Controls.Add(Label2);
            Name = "frmkeirimenu";
            Text = "かんたん会社の経理";
            FlowLayoutPanel1.ResumeLayout(false);
            Panel1.ResumeLayout(false);
            ResumeLayout(false);

        }

        internal FlowLayoutPanel FlowLayoutPanel1 { get; set; }

        internal Button Button1 { get; set; }

        internal Button Button2 { get; set; }

        internal Button Button3 { get; set; }

        internal Button Button4 { get; set; }

        internal Button Button5 { get; set; }

        internal Button Button6 { get; set; }

        internal Button Button7 { get; set; }

        internal Button Button8 { get; set; }

        internal Button Button9 { get; set; }

        internal Button Button10 { get; set; }

        internal Button Button11 { get; set; }

        internal Button Button12 { get; set; }

        internal Button Button13 { get; set; }

        internal Button Button14 { get; set; }

        internal Button Button15 { get; set; }

        internal Button Button16 { get; set; }

        internal Button Button17 { get; set; }

        internal Button Button18 { get; set; }

        internal Panel Panel1 { get; set; }

        internal Label Label3 { get; set; }

        internal Label Label1 { get; set; }

        internal Label Label5 { get; set; }

        internal Label Label2 { get; set; }
    }
}
