using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace hyoujikamoku
{
	[DesignerGenerated()]
	public partial class frmhyoujikamoku : System.Windows.Forms.Form
	{

		//フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
		[DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			try
			{
				if (disposing && components != null)
				{
					components.Dispose();
				}
			}
			finally
			{
				base.Dispose(disposing);
			}
		}

		//Windows フォーム デザイナーで必要です。
		private IContainer components;
		//メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
		//Windows フォーム デザイナーを使用して変更できます。  
		//コード エディターを使って変更しないでください。
		[DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.Button1 = new System.Windows.Forms.Button();
			this.Button2 = new System.Windows.Forms.Button();
			this.Button3 = new System.Windows.Forms.Button();
			this.Button4 = new System.Windows.Forms.Button();
			this.Button5 = new System.Windows.Forms.Button();
			this.Panel1 = new System.Windows.Forms.Panel();
			this.btnkakunin3 = new System.Windows.Forms.Button();
			this.btnkakunin2 = new System.Windows.Forms.Button();
			this.btnkakunin1 = new System.Windows.Forms.Button();
			this.helphyouji = new System.Windows.Forms.Label();
			this.FlowLayoutPanel1 = new System.Windows.Forms.FlowLayoutPanel();
			this.Label1 = new System.Windows.Forms.Label();
			this.Label2 = new System.Windows.Forms.Label();
			this.Label3 = new System.Windows.Forms.Label();
			this.Label4 = new System.Windows.Forms.Label();
			this.Label5 = new System.Windows.Forms.Label();
			this.Button6 = new System.Windows.Forms.Button();
			this.Button7 = new System.Windows.Forms.Button();
			this.Button8 = new System.Windows.Forms.Button();
			this.Button9 = new System.Windows.Forms.Button();
			this.Button10 = new System.Windows.Forms.Button();
			this.Label6 = new System.Windows.Forms.Label();
			this.Label7 = new System.Windows.Forms.Label();
			this.Label8 = new System.Windows.Forms.Label();
			this.Label9 = new System.Windows.Forms.Label();
			this.Label10 = new System.Windows.Forms.Label();
			this.Button11 = new System.Windows.Forms.Button();
			this.Button12 = new System.Windows.Forms.Button();
			this.Button13 = new System.Windows.Forms.Button();
			this.Button14 = new System.Windows.Forms.Button();
			this.Button15 = new System.Windows.Forms.Button();
			this.Label11 = new System.Windows.Forms.Label();
			this.Label12 = new System.Windows.Forms.Label();
			this.Label13 = new System.Windows.Forms.Label();
			this.Label14 = new System.Windows.Forms.Label();
			this.Label15 = new System.Windows.Forms.Label();
			this.hyourabel = new System.Windows.Forms.Label();
			this.Textex2 = new CsmCtl.textex();
			this.Button16 = new System.Windows.Forms.Button();
			this.Panel1.SuspendLayout();
			this.FlowLayoutPanel1.SuspendLayout();
			this.SuspendLayout();

			//Button1
			//
			Button1.Location = new System.Drawing.Point(0, 0);
			Button1.Margin = new System.Windows.Forms.Padding(0);
			Button1.Name = "Button1";
			Button1.Size = new System.Drawing.Size(36, 24);
			Button1.TabIndex = 0;
			Button1.Text = "○";
			Button1.UseVisualStyleBackColor = true;
			//Button2
			//
			Button2.Location = new System.Drawing.Point(0, 24);
			Button2.Margin = new System.Windows.Forms.Padding(0);
			Button2.Name = "Button2";
			Button2.Size = new System.Drawing.Size(36, 24);
			Button2.TabIndex = 1;
			Button2.Text = "○";
			Button2.UseVisualStyleBackColor = true;
			//Button3
			//
			Button3.Location = new System.Drawing.Point(0, 48);
			Button3.Margin = new System.Windows.Forms.Padding(0);
			Button3.Name = "Button3";
			Button3.Size = new System.Drawing.Size(36, 24);
			Button3.TabIndex = 2;
			Button3.Text = "○";
			Button3.UseVisualStyleBackColor = true;
			//Button4
			//
			Button4.Location = new System.Drawing.Point(0, 72);
			Button4.Margin = new System.Windows.Forms.Padding(0);
			Button4.Name = "Button4";
			Button4.Size = new System.Drawing.Size(36, 24);
			Button4.TabIndex = 3;
			Button4.Text = "○";
			Button4.UseVisualStyleBackColor = true;
			//Button5
			//
			Button5.Location = new System.Drawing.Point(0, 96);
			Button5.Margin = new System.Windows.Forms.Padding(0);
			Button5.Name = "Button5";
			Button5.Size = new System.Drawing.Size(36, 24);
			Button5.TabIndex = 4;
			Button5.Text = "○";
			Button5.UseVisualStyleBackColor = true;
			//Panel1
			//
			Panel1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
			Panel1.Controls.Add(btnkakunin3);
			Panel1.Controls.Add(btnkakunin2);
			Panel1.Controls.Add(btnkakunin1);
			Panel1.Controls.Add(helphyouji);
			Panel1.Controls.Add(FlowLayoutPanel1);
			Panel1.Location = new System.Drawing.Point(60, 84);
			Panel1.Name = "Panel1";
			Panel1.Size = new System.Drawing.Size(616, 251);
			Panel1.TabIndex = 3;
			//btnkakunin3
			//
			btnkakunin3.BackColor = System.Drawing.Color.FromArgb(128, 255, 128);
			btnkakunin3.Location = new System.Drawing.Point(372, 183);
			btnkakunin3.Name = "btnkakunin3";
			btnkakunin3.Size = new System.Drawing.Size(97, 28);
			btnkakunin3.TabIndex = 5;
			btnkakunin3.Text = "終了";
			btnkakunin3.UseVisualStyleBackColor = false;
			//btnkakunin2
			//
			btnkakunin2.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
			btnkakunin2.Location = new System.Drawing.Point(222, 183);
			btnkakunin2.Name = "btnkakunin2";
			btnkakunin2.Size = new System.Drawing.Size(97, 28);
			btnkakunin2.TabIndex = 4;
			btnkakunin2.Text = "次・画面表示";
			btnkakunin2.UseVisualStyleBackColor = false;
			//btnkakunin1
			//
			btnkakunin1.BackColor = System.Drawing.Color.FromArgb(255, 255, 128);
			btnkakunin1.Location = new System.Drawing.Point(63, 183);
			btnkakunin1.Name = "btnkakunin1";
			btnkakunin1.Size = new System.Drawing.Size(97, 28);
			btnkakunin1.TabIndex = 3;
			btnkakunin1.Text = "前・画面表示";
			btnkakunin1.UseVisualStyleBackColor = false;
			//helphyouji
			//
			helphyouji.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
			helphyouji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			helphyouji.Location = new System.Drawing.Point(45, 148);
			helphyouji.Name = "helphyouji";
			helphyouji.Size = new System.Drawing.Size(327, 23);
			helphyouji.TabIndex = 2;
			helphyouji.Text = "クリックで選択";
			helphyouji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			//FlowLayoutPanel1
			//
			FlowLayoutPanel1.Controls.Add(Button1);
			FlowLayoutPanel1.Controls.Add(Button2);
			FlowLayoutPanel1.Controls.Add(Button3);
			FlowLayoutPanel1.Controls.Add(Button4);
			FlowLayoutPanel1.Controls.Add(Button5);
			FlowLayoutPanel1.Controls.Add(Label1);
			FlowLayoutPanel1.Controls.Add(Label2);
			FlowLayoutPanel1.Controls.Add(Label3);
			FlowLayoutPanel1.Controls.Add(Label4);
			FlowLayoutPanel1.Controls.Add(Label5);
			FlowLayoutPanel1.Controls.Add(Button6);
			FlowLayoutPanel1.Controls.Add(Button7);
			FlowLayoutPanel1.Controls.Add(Button8);
			FlowLayoutPanel1.Controls.Add(Button9);
			FlowLayoutPanel1.Controls.Add(Button10);
			FlowLayoutPanel1.Controls.Add(Label6);
			FlowLayoutPanel1.Controls.Add(Label7);
			FlowLayoutPanel1.Controls.Add(Label8);
			FlowLayoutPanel1.Controls.Add(Label9);
			FlowLayoutPanel1.Controls.Add(Label10);
			FlowLayoutPanel1.Controls.Add(Button11);
			FlowLayoutPanel1.Controls.Add(Button12);
			FlowLayoutPanel1.Controls.Add(Button13);
			FlowLayoutPanel1.Controls.Add(Button14);
			FlowLayoutPanel1.Controls.Add(Button15);
			FlowLayoutPanel1.Controls.Add(Label11);
			FlowLayoutPanel1.Controls.Add(Label12);
			FlowLayoutPanel1.Controls.Add(Label13);
			FlowLayoutPanel1.Controls.Add(Label14);
			FlowLayoutPanel1.Controls.Add(Label15);
			FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown;
			FlowLayoutPanel1.Location = new System.Drawing.Point(46, 18);
			FlowLayoutPanel1.Name = "FlowLayoutPanel1";
			FlowLayoutPanel1.Size = new System.Drawing.Size(500, 127);
			FlowLayoutPanel1.TabIndex = 0;
			//Label1
			//
			Label1.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label1.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label1.Location = new System.Drawing.Point(36, 0);
			Label1.Margin = new System.Windows.Forms.Padding(0);
			Label1.Name = "Label1";
			Label1.Size = new System.Drawing.Size(127, 24);
			Label1.TabIndex = 2;
			Label1.Text = "現金";
			Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//Label2
			//
			Label2.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label2.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label2.Location = new System.Drawing.Point(36, 24);
			Label2.Margin = new System.Windows.Forms.Padding(0);
			Label2.Name = "Label2";
			Label2.Size = new System.Drawing.Size(127, 24);
			Label2.TabIndex = 5;
			Label2.Text = "現金";
			Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//Label3
			//
			Label3.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label3.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label3.Location = new System.Drawing.Point(36, 48);
			Label3.Margin = new System.Windows.Forms.Padding(0);
			Label3.Name = "Label3";
			Label3.Size = new System.Drawing.Size(127, 24);
			Label3.TabIndex = 6;
			Label3.Text = "現金";
			Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//Label4
			//
			Label4.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label4.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label4.Location = new System.Drawing.Point(36, 72);
			Label4.Margin = new System.Windows.Forms.Padding(0);
			Label4.Name = "Label4";
			Label4.Size = new System.Drawing.Size(127, 24);
			Label4.TabIndex = 7;
			Label4.Text = "現金";
			Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//Label5
			//
			Label5.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label5.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label5.Location = new System.Drawing.Point(36, 96);
			Label5.Margin = new System.Windows.Forms.Padding(0);
			Label5.Name = "Label5";
			Label5.Size = new System.Drawing.Size(127, 24);
			Label5.TabIndex = 8;
			Label5.Text = "現金";
			Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//Button6
			//
			Button6.Location = new System.Drawing.Point(163, 0);
			Button6.Margin = new System.Windows.Forms.Padding(0);
			Button6.Name = "Button6";
			Button6.Size = new System.Drawing.Size(36, 24);
			Button6.TabIndex = 9;
			Button6.Text = "○";
			Button6.UseVisualStyleBackColor = true;
			//Button7
			//
			Button7.Location = new System.Drawing.Point(163, 24);
			Button7.Margin = new System.Windows.Forms.Padding(0);
			Button7.Name = "Button7";
			Button7.Size = new System.Drawing.Size(36, 24);
			Button7.TabIndex = 10;
			Button7.Text = "○";
			Button7.UseVisualStyleBackColor = true;
			//Button8
			//
			Button8.Location = new System.Drawing.Point(163, 48);
			Button8.Margin = new System.Windows.Forms.Padding(0);
			Button8.Name = "Button8";
			Button8.Size = new System.Drawing.Size(36, 24);
			Button8.TabIndex = 11;
			Button8.Text = "○";
			Button8.UseVisualStyleBackColor = true;
			//Button9
			//
			Button9.Location = new System.Drawing.Point(163, 72);
			Button9.Margin = new System.Windows.Forms.Padding(0);
			Button9.Name = "Button9";
			Button9.Size = new System.Drawing.Size(36, 24);
			Button9.TabIndex = 12;
			Button9.Text = "○";
			Button9.UseVisualStyleBackColor = true;
			//Button10
			//
			Button10.Location = new System.Drawing.Point(163, 96);
			Button10.Margin = new System.Windows.Forms.Padding(0);
			Button10.Name = "Button10";
			Button10.Size = new System.Drawing.Size(36, 24);
			Button10.TabIndex = 13;
			Button10.Text = "○";
			Button10.UseVisualStyleBackColor = true;
			//Label6
			//
			Label6.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label6.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label6.Location = new System.Drawing.Point(199, 0);
			Label6.Margin = new System.Windows.Forms.Padding(0);
			Label6.Name = "Label6";
			Label6.Size = new System.Drawing.Size(127, 24);
			Label6.TabIndex = 14;
			Label6.Text = "現金";
			Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//Label7
			//
			Label7.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label7.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label7.Location = new System.Drawing.Point(199, 24);
			Label7.Margin = new System.Windows.Forms.Padding(0);
			Label7.Name = "Label7";
			Label7.Size = new System.Drawing.Size(127, 24);
			Label7.TabIndex = 15;
			Label7.Text = "現金";
			Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//Label8
			//
			Label8.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label8.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label8.Location = new System.Drawing.Point(199, 48);
			Label8.Margin = new System.Windows.Forms.Padding(0);
			Label8.Name = "Label8";
			Label8.Size = new System.Drawing.Size(127, 24);
			Label8.TabIndex = 16;
			Label8.Text = "現金";
			Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//Label9
			//
			Label9.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label9.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label9.Location = new System.Drawing.Point(199, 72);
			Label9.Margin = new System.Windows.Forms.Padding(0);
			Label9.Name = "Label9";
			Label9.Size = new System.Drawing.Size(127, 24);
			Label9.TabIndex = 17;
			Label9.Text = "現金";
			Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//Label10
			//
			Label10.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label10.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label10.Location = new System.Drawing.Point(199, 96);
			Label10.Margin = new System.Windows.Forms.Padding(0);
			Label10.Name = "Label10";
			Label10.Size = new System.Drawing.Size(127, 24);
			Label10.TabIndex = 18;
			Label10.Text = "現金";
			Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//Button11
			//
			Button11.Location = new System.Drawing.Point(326, 0);
			Button11.Margin = new System.Windows.Forms.Padding(0);
			Button11.Name = "Button11";
			Button11.Size = new System.Drawing.Size(36, 24);
			Button11.TabIndex = 19;
			Button11.Text = "○";
			Button11.UseVisualStyleBackColor = true;
			//Button12
			//
			Button12.Location = new System.Drawing.Point(326, 24);
			Button12.Margin = new System.Windows.Forms.Padding(0);
			Button12.Name = "Button12";
			Button12.Size = new System.Drawing.Size(36, 24);
			Button12.TabIndex = 20;
			Button12.Text = "○";
			Button12.UseVisualStyleBackColor = true;
			//Button13
			//
			Button13.Location = new System.Drawing.Point(326, 48);
			Button13.Margin = new System.Windows.Forms.Padding(0);
			Button13.Name = "Button13";
			Button13.Size = new System.Drawing.Size(36, 24);
			Button13.TabIndex = 21;
			Button13.Text = "○";
			Button13.UseVisualStyleBackColor = true;
			//Button14
			//
			Button14.Location = new System.Drawing.Point(326, 72);
			Button14.Margin = new System.Windows.Forms.Padding(0);
			Button14.Name = "Button14";
			Button14.Size = new System.Drawing.Size(36, 24);
			Button14.TabIndex = 22;
			Button14.Text = "○";
			Button14.UseVisualStyleBackColor = true;
			//Button15
			//
			Button15.Location = new System.Drawing.Point(326, 96);
			Button15.Margin = new System.Windows.Forms.Padding(0);
			Button15.Name = "Button15";
			Button15.Size = new System.Drawing.Size(36, 24);
			Button15.TabIndex = 23;
			Button15.Text = "○";
			Button15.UseVisualStyleBackColor = true;
			//Label11
			//
			Label11.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label11.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label11.Location = new System.Drawing.Point(362, 0);
			Label11.Margin = new System.Windows.Forms.Padding(0);
			Label11.Name = "Label11";
			Label11.Size = new System.Drawing.Size(127, 24);
			Label11.TabIndex = 24;
			Label11.Text = "現金";
			Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//Label12
			//
			Label12.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label12.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label12.Location = new System.Drawing.Point(362, 24);
			Label12.Margin = new System.Windows.Forms.Padding(0);
			Label12.Name = "Label12";
			Label12.Size = new System.Drawing.Size(127, 24);
			Label12.TabIndex = 25;
			Label12.Text = "現金";
			Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//Label13
			//
			Label13.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label13.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label13.Location = new System.Drawing.Point(362, 48);
			Label13.Margin = new System.Windows.Forms.Padding(0);
			Label13.Name = "Label13";
			Label13.Size = new System.Drawing.Size(127, 24);
			Label13.TabIndex = 26;
			Label13.Text = "現金";
			Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//Label14
			//
			Label14.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label14.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label14.Location = new System.Drawing.Point(362, 72);
			Label14.Margin = new System.Windows.Forms.Padding(0);
			Label14.Name = "Label14";
			Label14.Size = new System.Drawing.Size(127, 24);
			Label14.TabIndex = 27;
			Label14.Text = "現金";
			Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//Label15
			//
			Label15.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			Label15.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			Label15.Location = new System.Drawing.Point(362, 96);
			Label15.Margin = new System.Windows.Forms.Padding(0);
			Label15.Name = "Label15";
			Label15.Size = new System.Drawing.Size(127, 24);
			Label15.TabIndex = 28;
			Label15.Text = "現金";
			Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			//hyourabel
			//
			hyourabel.BackColor = System.Drawing.Color.Red;
			hyourabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			hyourabel.Font = new System.Drawing.Font("ＭＳ 明朝", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
			hyourabel.ForeColor = System.Drawing.Color.White;
			hyourabel.Location = new System.Drawing.Point(180, 26);
			hyourabel.Name = "hyourabel";
			hyourabel.Size = new System.Drawing.Size(327, 43);
			hyourabel.TabIndex = 4;
			hyourabel.Text = "表示勘定科目の選択";
			hyourabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			//Textex2
			//
			Textex2.Canma = true;
			Textex2.hyozero = false;
			Textex2.Location = new System.Drawing.Point(718, 280);
			Textex2.Name = "Textex2";
			Textex2.shoketa = 0;
			Textex2.Shosu = false;
			Textex2.Size = new System.Drawing.Size(45, 14);
			Textex2.TabEnter = true;
			Textex2.TabIndex = 5;
			Textex2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			Textex2.Value = "0";
			Textex2.Visible = false;
			Textex2.zeroketa = 4;
			//Button16
			//
			Button16.BackColor = System.Drawing.Color.White;
			Button16.Location = new System.Drawing.Point(579, 35);
			Button16.Name = "Button16";
			Button16.Size = new System.Drawing.Size(97, 28);
			Button16.TabIndex = 6;
			Button16.Text = "電子科目設定";
			Button16.UseVisualStyleBackColor = false;
			//Me
			//
			AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(822, 361);
			this.Controls.Add(Button16);
			this.Controls.Add(Panel1);
			this.Controls.Add(hyourabel);
			this.Controls.Add(Textex2);
			this.Name = "frmhyoujikamoku";
			this.Text = "表示科目の選択";
			Panel1.ResumeLayout(false);
			FlowLayoutPanel1.ResumeLayout(false);
			this.ResumeLayout(false);
		}
		internal virtual System.Windows.Forms.Button Button1
		{
			get
			{
				return _Button1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button1 != null)
				{
					_Button1.Click -= obj;
				}
				_Button1 = value;
				if (_Button1 != null)
				{
					_Button1.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Button Button2
		{
			get
			{
				return _Button2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button2 != null)
				{
					_Button2.Click -= obj;
				}
				_Button2 = value;
				if (_Button2 != null)
				{
					_Button2.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Button Button3
		{
			get
			{
				return _Button3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button3 != null)
				{
					_Button3.Click -= obj;
				}
				_Button3 = value;
				if (_Button3 != null)
				{
					_Button3.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Button Button4
		{
			get
			{
				return _Button4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button4 != null)
				{
					_Button4.Click -= obj;
				}
				_Button4 = value;
				if (_Button4 != null)
				{
					_Button4.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Button Button5
		{
			get
			{
				return _Button5;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button5 != null)
				{
					_Button5.Click -= obj;
				}
				_Button5 = value;
				if (_Button5 != null)
				{
					_Button5.Click += obj;
				}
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

		internal virtual System.Windows.Forms.Button btnkakunin3
		{
			get
			{
				return _btnkakunin3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = btnkakunin1_Click;
				if (_btnkakunin3 != null)
				{
					_btnkakunin3.Click -= obj;
				}
				_btnkakunin3 = value;
				if (_btnkakunin3 != null)
				{
					_btnkakunin3.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Button btnkakunin2
		{
			get
			{
				return _btnkakunin2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = btnkakunin1_Click;
				if (_btnkakunin2 != null)
				{
					_btnkakunin2.Click -= obj;
				}
				_btnkakunin2 = value;
				if (_btnkakunin2 != null)
				{
					_btnkakunin2.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Button btnkakunin1
		{
			get
			{
				return _btnkakunin1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = btnkakunin1_Click;
				if (_btnkakunin1 != null)
				{
					_btnkakunin1.Click -= obj;
				}
				_btnkakunin1 = value;
				if (_btnkakunin1 != null)
				{
					_btnkakunin1.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Label helphyouji
		{
			get
			{
				return _helphyouji;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_helphyouji = value;
			}
		}

		internal virtual FlowLayoutPanel FlowLayoutPanel1
		{
			get
			{
				return _FlowLayoutPanel1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_FlowLayoutPanel1 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label1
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

		internal virtual System.Windows.Forms.Label Label2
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

		internal virtual System.Windows.Forms.Label Label3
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

		internal virtual System.Windows.Forms.Label Label4
		{
			get
			{
				return _Label4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label4 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label5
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

		internal virtual System.Windows.Forms.Button Button6
		{
			get
			{
				return _Button6;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button6 != null)
				{
					_Button6.Click -= obj;
				}
				_Button6 = value;
				if (_Button6 != null)
				{
					_Button6.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Button Button7
		{
			get
			{
				return _Button7;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button7 != null)
				{
					_Button7.Click -= obj;
				}
				_Button7 = value;
				if (_Button7 != null)
				{
					_Button7.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Button Button8
		{
			get
			{
				return _Button8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button8 != null)
				{
					_Button8.Click -= obj;
				}
				_Button8 = value;
				if (_Button8 != null)
				{
					_Button8.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Button Button9
		{
			get
			{
				return _Button9;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button9 != null)
				{
					_Button9.Click -= obj;
				}
				_Button9 = value;
				if (_Button9 != null)
				{
					_Button9.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Button Button10
		{
			get
			{
				return _Button10;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button10 != null)
				{
					_Button10.Click -= obj;
				}
				_Button10 = value;
				if (_Button10 != null)
				{
					_Button10.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Label Label6
		{
			get
			{
				return _Label6;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label6 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label7
		{
			get
			{
				return _Label7;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label7 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label8
		{
			get
			{
				return _Label8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label8 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label9
		{
			get
			{
				return _Label9;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label9 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label10
		{
			get
			{
				return _Label10;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label10 = value;
			}
		}

		internal virtual System.Windows.Forms.Button Button11
		{
			get
			{
				return _Button11;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button11 != null)
				{
					_Button11.Click -= obj;
				}
				_Button11 = value;
				if (_Button11 != null)
				{
					_Button11.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Button Button12
		{
			get
			{
				return _Button12;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button12 != null)
				{
					_Button12.Click -= obj;
				}
				_Button12 = value;
				if (_Button12 != null)
				{
					_Button12.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Button Button13
		{
			get
			{
				return _Button13;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button13 != null)
				{
					_Button13.Click -= obj;
				}
				_Button13 = value;
				if (_Button13 != null)
				{
					_Button13.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Button Button14
		{
			get
			{
				return _Button14;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button14 != null)
				{
					_Button14.Click -= obj;
				}
				_Button14 = value;
				if (_Button14 != null)
				{
					_Button14.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Button Button15
		{
			get
			{
				return _Button15;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button1_Click;
				if (_Button15 != null)
				{
					_Button15.Click -= obj;
				}
				_Button15 = value;
				if (_Button15 != null)
				{
					_Button15.Click += obj;
				}
			}
		}

		internal virtual System.Windows.Forms.Label Label11
		{
			get
			{
				return _Label11;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label11 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label12
		{
			get
			{
				return _Label12;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label12 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label13
		{
			get
			{
				return _Label13;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label13 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label14
		{
			get
			{
				return _Label14;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label14 = value;
			}
		}

		internal virtual System.Windows.Forms.Label Label15
		{
			get
			{
				return _Label15;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Label15 = value;
			}
		}

		internal virtual System.Windows.Forms.Label hyourabel
		{
			get
			{
				return _hyourabel;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_hyourabel = value;
			}
		}

		internal virtual CsmCtl.textex Textex2
		{
			get
			{
				return _Textex2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_Textex2 = value;
			}
		}

		internal virtual System.Windows.Forms.Button Button16
		{
			get
			{
				return _Button16;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				EventHandler obj = Button16_Click;
				if (_Button16 != null)
				{
					_Button16.Click -= obj;
				}
				_Button16 = value;
				if (_Button16 != null)
				{
					_Button16.Click += obj;
				}
			}
		}

		private Button _Button1;

		private Button _Button2;

		private Button _Button3;

		private Button _Button4;

		private Button _Button5;

		private Panel _Panel1;

		private Button _btnkakunin3;

		private Button _btnkakunin2;

		private Button _btnkakunin1;

		private Label _helphyouji;

		private FlowLayoutPanel _FlowLayoutPanel1;

		private Label _Label1;

		private Label _Label2;

		private Label _Label3;

		private Label _Label4;

		private Label _Label5;

		private Button _Button6;

		private Button _Button7;

		private Button _Button8;

		private Button _Button9;

		private Button _Button10;

		private Label _Label6;

		private Label _Label7;

		private Label _Label8;

		private Label _Label9;

		private Label _Label10;

		private Button _Button11;

		private Button _Button12;

		private Button _Button13;

		private Button _Button14;

		private Button _Button15;

		private Label _Label11;

		private Label _Label12;

		private Label _Label13;

		private Label _Label14;

		private Label _Label15;

		private Label _hyourabel;

		private CsmCtl.textex _Textex2;

		private Button _Button16;
	}

}
