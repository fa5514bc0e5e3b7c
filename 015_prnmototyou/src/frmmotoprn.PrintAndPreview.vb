Partial Public Class frmmotoprn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button5 (印刷の実行) prints through PrintDialog1 and Button7 (プレビュー) shows
    ''' PrintPreviewDialog1: CsmDocument1 for the general ledger, CsmDocument2 for the sub-ledger
    ''' (hojoflag 1).
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click, Button7.Click
        Dim prndoc As CsmCtl.CsmDocument = CsmDocument1
        If hojoflag = 1 Then prndoc = CsmDocument2
        If sender Is Button5 Then
            PrintDialog1.PrinterSettings = New System.Drawing.Printing.PrinterSettings()
            If PrintDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' The frame routines read CsmDocument1's settings, so both documents get them.
            CsmDocument1.PrinterSettings.PrinterName = PrintDialog1.PrinterSettings.PrinterName
            CsmDocument1.PrinterSettings.Copies = PrintDialog1.PrinterSettings.Copies
            CsmDocument2.PrinterSettings.PrinterName = PrintDialog1.PrinterSettings.PrinterName
            CsmDocument2.PrinterSettings.Copies = PrintDialog1.PrinterSettings.Copies
            prndoc.Print()
        Else
            PrintPreviewDialog1.Document = prndoc
            PrintPreviewDialog1.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' The print setup, run at the start of every print and preview (the preview dialog may lay
    ''' the pages out more than once).
    ''' </summary>
    Private Sub CsmDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles CsmDocument1.BeginPrint, CsmDocument2.BeginPrint
        ' 23 rows of 10, or 38 rows of 6 when gyousuuflag is set; wakugyoukan1 is the main line of
        ' a row, wakugyoukan2 and 3 the partner and description half-lines.
        If gyousuuflag = 1 Then
            gyousuu = 38 : gyoukan = 6
            wakugyoukan1 = 34.5 : wakugyoukan2 = 33.2 : wakugyoukan3 = 36.2
        Else
            gyousuu = 23 : gyoukan = 10
            wakugyoukan1 = 32 : wakugyoukan2 = 29.5 : wakugyoukan3 = 34.5
        End If
        flag = 0 : prngyou = 0 : prndatano = 0 : tukimax = 0
        pageno = 0 : MaxPageno = 0 : karitoutal = 0 : kasitoutal = 0
        urainsatuflag = 1
        hyoukamokuno = prnkamoku1.kamokuno
        hojorenban = hojono1
        dummytuki = tuki1
    End Sub

    Private Sub Button5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.GotFocus, Button7.GotFocus
        CType(sender, Button).BackColor = System.Drawing.Color.LightGreen
    End Sub

    Private Sub Button5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.LostFocus, Button7.LostFocus
        CType(sender, Button).BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click

    End Sub
End Class
