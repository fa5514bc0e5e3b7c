Public Class frmsiwakeprn
    ' The order of the list: 1 日付順, 2 日付順・入力順, 3 伝票順, 5 未処理 (prnsiwanyusen's modes).
    Public sentakuno As Integer
    Private Sub frmsiwakeprn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '二重起動チェック
        Dim myProcV As String
        Dim myProcHandle() As System.Diagnostics.Process

        '自分のプロセス名を取得する
        myProcV = System.Diagnostics.Process.GetCurrentProcess().ProcessName
        '同じプロセス名を探す
        myProcHandle = System.Diagnostics.Process.GetProcessesByName(myProcV)
        'myProcHandleの配列にないなら起動されていないと判断する
        If UBound(myProcHandle) > 0 Then
            'すでに起動していると判断する
            Me.Close()
            Me.Dispose()
            End
        End If

        maeheight = Me.ClientSize.Height
        maewidth = Me.ClientSize.Width
        Me.WindowState = FormWindowState.Maximized

        goheight = Me.ClientSize.Height
        gowidth = Me.ClientSize.Width

        '画面の大きさ調節

        Me.Height = goheight
        Me.Width = gowidth

        kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)
        '　変数の結果の移し替え（科目テーブルから）
        drvkakunin()

        Call datanyusen(4, 0)

        Call datanyusen(5, 0)
        Call kamokunyusen(2, 0, 0)
        hyoushogo.Text = "商号： " + Trim(kaidata.shogo)

        Dim tmpdate1 As String = Trim(Str(kaidata.kaisihi))
        Dim hyojidate1 As String = gennentukihi(tmpdate1)
        Dim tmpdate2 As String = Trim(Str(kaidata.kimatuhi))
        Dim hyojidate2 As String = gennentukihi(tmpdate2)
        hyoujinendo.Text = "自：" + hyojidate1 + "-至：" + hyojidate2
        ' 日付順 is preselected.
        sentakuno = 1
    End Sub

    '   並び順の選択
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click
        Dim fcus As Button = CType(sender, Button)
        Dim fcusname As String = Trim(fcus.Name.Replace("Button", ""))
        Button1.BackColor = Button5.BackColor
        Button2.BackColor = Button5.BackColor
        Button3.BackColor = Button5.BackColor
        Button4.BackColor = Button5.BackColor
        fcus.BackColor = Color.LightGreen
        ' Button4 (未処理) is mode 5; the others are their own number.
        sentakuno = Val(fcusname)
        If sentakuno = 4 Then sentakuno = 5
        Button7.Focus()
    End Sub

    Private Sub tukinyu1_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles tukinyu1.LostFocus, tukinyu2.LostFocus
        Dim fcus As TextBox = CType(sender, TextBox)
        Dim fcusname As String = Trim(fcus.Name.Replace("tukinyu", ""))

        If Val(fcus.Text) >= 1 And Val(fcus.Text) <= 13 Then
            Select Case Val(fcusname)
                Case 1
                    prnmoto.tuki1 = Val(fcus.Text)
                    If Val(tukinyu2.Value) = 0 Then
                        tukinyu2.Text = prnmoto.tuki1
                        prnmoto.tuki2 = prnmoto.tuki1
                    End If
                Case 2
                    prnmoto.tuki2 = Val(fcus.Text)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Builds the list of the next month in the fiscal order (after the closing month comes 13,
    ''' after 12 comes 1). Mode 5 lists every month at once, so it has no next month.
    ''' </summary>
    Private Sub tukisusumu()
        Select Case tuki
            Case Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                tuki = 13
            Case 12
                tuki = 1
            Case Else
                tuki = tuki + 1
        End Select
        prnsiwanyusen(sentakuno)
        prndatano = 0
    End Sub

    ''' <summary>
    ''' Sets every print and preview up from tuki1 (the preview dialog may lay the pages out more
    ''' than once): the first month with entries, its list and page 1.
    ''' </summary>
    Private Sub CsmDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles CsmDocument1.BeginPrint
        tuki = prnmoto.tuki1
        prnsiwanyusen(sentakuno)
        If sentakuno = 5 Then
            ' Mode 5 leaves all months' entries in tukisort.dum and its count in
            ' kaidata.maxsuisiwake: sort them by day into tukidata.dum and read kaidata back.
            tukimax = kaidata.maxsuisiwake
            datanyusen(4, 0)
            siwakenyusen(4, 0)
            tuki = prnmoto.tuki2
        End If
        prndatano = 0
        Do While tukimax = 0 And tuki <> prnmoto.tuki2 And tuki <> 13
            tukisusumu()
        Loop
        pageno = 1
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        CsmDocument1.DefaultPageSettings.Landscape = False
        PrintDialog1.PrinterSettings = New System.Drawing.Printing.PrinterSettings()
        Dim dlgresult As DialogResult = PrintDialog1.ShowDialog()
        If (dlgresult = DialogResult.OK) Then
            CsmDocument1.PrinterSettings.PrinterName = PrintDialog1.PrinterSettings.PrinterName
            CsmDocument1.PrinterSettings.Copies = PrintDialog1.PrinterSettings.Copies
            CsmDocument1.Print()
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        CsmDocument1.DefaultPageSettings.Landscape = False
        PrintPreviewDialog1.Document = CsmDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    '   消費税一覧表
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Visible = False
        frmshouhiprn.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        End
    End Sub

    ''' <summary>
    ''' One page of the journal: up to 23 entries of the current month, then the month's 合計 row
    ''' one row below the last entry, and the next month with entries starts a new page.
    ''' </summary>
    Private Sub CsmDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles CsmDocument1.PrintPage
        Dim g As Graphics = e.Graphics
        Dim sdrawformat As New StringFormat
        Dim sdrawpen As New Pen(Color.Black, 0.25)
        Dim sdrawbrush As New System.Drawing.SolidBrush(Color.Green)
        Dim sfont As New Font("ＭＳ Ｐ明朝", 10, System.Drawing.FontStyle.Regular)
        Dim lm, tm As Single
        Dim pitch, prnj As Integer
        CsmDocument1.kihonsettei(lm, tm, g)
        CsmDocument1.setfont(sfont, 10, 0, 0, 0)
        ' A month's totals start with its first entry.
        If prndatano = 0 Then
            karitoutal = 0
            kasitoutal = 0
        End If
        With CsmDocument1
            wakusiwaprn(pitch, lm, tm, sfont, sdrawformat, sdrawpen, sdrawbrush, g)
            Do Until prndatano >= tukimax
                prndatano = prndatano + 1
                siwakenyusen(1, prndatano)
                If siwake.flag = 1 Then prndatano = siwake.densort
                pitch = pitch + 1
                hyoujisiwa(pitch, lm, tm, sfont, sdrawformat, g)
                If pitch = 23 Then Exit Do
            Loop
            If pitch = 23 Then
                e.HasMorePages = True
                pageno = pageno + 1
            Else
                pitch = pitch + 1
                .setfont(sfont, 9, 0, 0, 0)
                .setsuumoji(0, sdrawformat)
                .hyoujitext(19, 36 + pitch * 10, "合　計", prnj, lm, tm, sfont, sdrawformat, 0, g)
                .setsuumoji(1, sdrawformat)
                .hyoujinum(164, 36 + pitch * 10, karitoutal, prnj, 12, lm, tm, sfont, sdrawformat, 0, g)
                .hyoujinum(193, 36 + pitch * 10, kasitoutal, prnj, 12, lm, tm, sfont, sdrawformat, 0, g)
                e.HasMorePages = False
                Do While tuki <> prnmoto.tuki2 And tuki <> 13
                    tukisusumu()
                    If tukimax >= 1 Then
                        e.HasMorePages = True
                        pageno = pageno + 1
                        Exit Do
                    End If
                Loop
            End If
        End With
        sdrawformat.Dispose()
        sdrawpen.Dispose()
        sdrawbrush.Dispose()
        sfont.Dispose()
    End Sub
End Class
