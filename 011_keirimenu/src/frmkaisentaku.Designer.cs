using Microsoft.VisualBasic.CompilerServices;

namespace keirimenu;

[DesignerGenerated]
public partial class frmkaisentaku : System.Windows.Forms.Form
{

    // フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    [System.Diagnostics.DebuggerNonUserCode()]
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

    // 現在、Windows フォーム デザイナで必要です。
    private System.ComponentModel.IContainer components;

    // メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    // 変更するには、Windows フォーム デザイナを使用して行ってください。  
    // コード エディタを使って変更しないでください。
    [System.Diagnostics.DebuggerStepThrough()]
    private void InitializeComponent()
    {
        Button1 = new System.Windows.Forms.Button();
        FlowLayoutPanel1 = new System.Windows.Forms.FlowLayoutPanel();
        Button2 = new System.Windows.Forms.Button();
        Button3 = new System.Windows.Forms.Button();
        Button4 = new System.Windows.Forms.Button();
        Button5 = new System.Windows.Forms.Button();
        Button7 = new System.Windows.Forms.Button();
        Button6 = new System.Windows.Forms.Button();
        Label1 = new System.Windows.Forms.Label();
        Label3 = new System.Windows.Forms.Label();
        FlowLayoutPanel1.SuspendLayout();
        SuspendLayout();
        // 
        // Button1
        // 
        Button1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
        Button1.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
        Button1.Location = new System.Drawing.Point(3, 3);
        Button1.Name = "Button1";
        Button1.Size = new System.Drawing.Size(429, 47);
        Button1.TabIndex = 3;
        Button1.Text = "経理メニュー・・・";
        Button1.UseVisualStyleBackColor = false;
        // 
        // FlowLayoutPanel1
        // 
        FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
        FlowLayoutPanel1.Controls.Add(Button1);
        FlowLayoutPanel1.Controls.Add(Button2);
        FlowLayoutPanel1.Controls.Add(Button3);
        FlowLayoutPanel1.Controls.Add(Button4);
        FlowLayoutPanel1.Controls.Add(Button5);
        FlowLayoutPanel1.Controls.Add(Button7);
        FlowLayoutPanel1.Location = new System.Drawing.Point(31, 115);
        FlowLayoutPanel1.Name = "FlowLayoutPanel1";
        FlowLayoutPanel1.Size = new System.Drawing.Size(445, 325);
        FlowLayoutPanel1.TabIndex = 3;
        // 
        // Button2
        // 
        Button2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
        Button2.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
        Button2.Location = new System.Drawing.Point(3, 56);
        Button2.Name = "Button2";
        Button2.Size = new System.Drawing.Size(429, 47);
        Button2.TabIndex = 2;
        Button2.Text = "データの選択";
        Button2.UseVisualStyleBackColor = false;
        // 
        // Button3
        // 
        Button3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
        Button3.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
        Button3.Location = new System.Drawing.Point(3, 109);
        Button3.Name = "Button3";
        Button3.Size = new System.Drawing.Size(429, 47);
        Button3.TabIndex = 1;
        Button3.Text = "データのバックアップ";
        Button3.UseVisualStyleBackColor = false;
        // 
        // Button4
        // 
        Button4.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
        Button4.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
        Button4.Location = new System.Drawing.Point(3, 162);
        Button4.Name = "Button4";
        Button4.Size = new System.Drawing.Size(429, 47);
        Button4.TabIndex = 0;
        Button4.Text = "新規会社データの作成（法人）";
        Button4.UseVisualStyleBackColor = false;
        // 
        // Button5
        // 
        Button5.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
        Button5.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
        Button5.Location = new System.Drawing.Point(3, 215);
        Button5.Name = "Button5";
        Button5.Size = new System.Drawing.Size(429, 47);
        Button5.TabIndex = 5;
        Button5.Text = "新規事業データの作成（個人）";
        Button5.UseVisualStyleBackColor = false;
        // 
        // Button7
        // 
        Button7.BackColor = System.Drawing.Color.FromArgb(255, 255, 192);
        Button7.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
        Button7.Location = new System.Drawing.Point(3, 268);
        Button7.Name = "Button7";
        Button7.Size = new System.Drawing.Size(429, 47);
        Button7.TabIndex = 6;
        Button7.Text = "終了";
        Button7.UseVisualStyleBackColor = false;
        // 
        // Button6
        // 
        Button6.BackColor = System.Drawing.Color.FromArgb(192, 255, 192);
        Button6.Font = new System.Drawing.Font("ＭＳ 明朝", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
        Button6.Location = new System.Drawing.Point(482, 119);
        Button6.Name = "Button6";
        Button6.Size = new System.Drawing.Size(189, 47);
        Button6.TabIndex = 4;
        Button6.Text = "選択・確認";
        Button6.UseVisualStyleBackColor = false;
        // 
        // Label1
        // 
        Label1.BackColor = System.Drawing.Color.FromArgb(255, 224, 192);
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
        Label1.Font = new System.Drawing.Font("ＭＳ 明朝", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
        Label1.Location = new System.Drawing.Point(93, 28);
        Label1.Name = "Label1";
        Label1.Size = new System.Drawing.Size(321, 50);
        Label1.TabIndex = 5;
        Label1.Text = "経理データの選択";
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
        // 
        // Label3
        // 
        Label3.BackColor = System.Drawing.Color.White;
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
        Label3.Font = new System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 128);
        Label3.ForeColor = System.Drawing.Color.Blue;
        Label3.Location = new System.Drawing.Point(452, 39);
        Label3.Name = "Label3";
        Label3.Size = new System.Drawing.Size(219, 28);
        Label3.TabIndex = 6;
        Label3.Text = "2099/09まで";
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
        // 
        // frmkaisentaku
        // 
        AutoScaleDimensions = new System.Drawing.SizeF(6f, 12f);
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
        ClientSize = new System.Drawing.Size(702, 468);
        Controls.Add(Label3);
        Controls.Add(FlowLayoutPanel1);
        Controls.Add(Button6);
        Controls.Add(Label1);
        Name = "frmkaisentaku";
        Text = "経理データの選択";
        FlowLayoutPanel1.ResumeLayout(false);
        ResumeLayout(false);

    }
}
