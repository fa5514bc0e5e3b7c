' This form handles entry of six rows of journal lines, with one month box per row, plus a print
' command for the stored entries. The month boxes and the karikingaku amount boxes share key
' handlers that find their row from the control name. Arrow keys move between rows and, at the
' first or sixth row, load the previous or next record by its densortnum index. Leaving a month
' box checks the month and sets tuki and nen from the period start and end in kaidata. Button1
' resets the print counters and starts CsmDocument1, whose PrintPage handler continues from
' prndatano until tukimax is reached.
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class frmnensiwa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The row number comes from the sender's name, so "tukinyu4" gives "4". Every branch below
    ''' uses it to pick the same row in the other column sets.
    ''' </summary>
    Private Sub tukinyu1_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tukinyu6.KeyDown, tukinyu5.KeyDown, tukinyu4.KeyDown, tukinyu3.KeyDown, tukinyu2.KeyDown, tukinyu1.KeyDown
        Dim TT As TextBox = CType(sender, TextBox)
        Dim tukino As String = Trim(TT.Name.Replace("tukinyu", ""))
        Dim wktxt As String = ""
        Dim cnti As Integer
        Select Case e.KeyCode
            Case Keys.Up '上移動キー
                ' Rows 2 to 6 only move focus up one row. Row 1 instead loads the record before
                ' the one shown there, if its index is at least 2.
                If Val(tukino) >= 2 Then
                    Select Case Val(tukino)
                        Case 6
                            tukinyu5.Focus()
                        Case 5
                            tukinyu4.Focus()
                        Case 4
                            tukinyu3.Focus()
                        Case 3
                            tukinyu2.Focus()
                        Case 2
                            tukinyu1.Focus()
                    End Select
                ElseIf Val(tukino) = 1 Then
                    If densortnum(Val(tukino)) >= 2 Then '1つ前の処理を表示
                        dataokikae(6, 1)
                        ' The previous record is found as densortnum(1) - 1. For example, if row 1
                        ' shows index 7, record 6 is loaded between dataokikae(6, 1) and
                        ' dataokikae(5, 1).
                        siwakenyusen(11, densortnum(Val(tukino)) - 1)
                        dataokikae(5, 1)
                    Else
                        Call Beep()
                    End If
                End If

            Case Keys.Down '下移動キー
                ' flag is not a local variable, so this handler overwrites whatever value it held.
                ' It becomes 0 when the current row's month is zero or blank, which blocks moving
                ' down past an empty row.
                flag = 1
                Select Case Val(tukino)
                    Case 1
                        If Val(tukinyu1.Text) = 0 Then
                            flag = 0
                        End If
                    Case 2
                        If Val(tukinyu2.Text) = 0 Then
                            flag = 0
                        End If
                    Case 3
                        If Val(tukinyu3.Text) = 0 Then
                            flag = 0
                        End If
                    Case 4
                        If Val(tukinyu4.Text) = 0 Then
                            flag = 0
                        End If
                    Case 5
                        If Val(tukinyu5.Text) = 0 Then
                            flag = 0
                        End If
                    Case 6
                        If Val(tukinyu6.Text) = 0 Then
                            flag = 0
                        End If
                End Select
                If flag = 0 Then
                    Call Beep()
                ElseIf Val(tukino) < 6 Then
                    Select Case Val(tukino)
                        Case 1
                            tukinyu2.Focus()
                        Case 2
                            tukinyu3.Focus()
                        Case 3
                            tukinyu4.Focus()
                        Case 4
                            tukinyu5.Focus()
                        Case 5
                            tukinyu6.Focus()
                    End Select
                ElseIf Val(tukino) = 6 Then
                    ' From row 6, Down moves to the record after the one in that row if its index
                    ' is within tukimax. Otherwise it starts a new blank record with datashoki(1).
                    dataokikae(7, 1)

                    Label16.Text = densortnum(Val(tukino))

                    If densortnum(Val(tukino)) + 1 <= tukimax Then '1つ後の処理を表示
                        siwakenyusen(1, densortnum(Val(tukino)) + 1)
                        dataokikae(5, 6)
                    Else
                        datashoki(1) '新しいレコードを表示

                        dataokikae(9, 6)
                    End If
                End If

            Case Keys.F4 '消移動キー
                ' Only a row whose hyousiwake entry has denshurui 0 and flag 1 can be removed. It
                ' is copied into siwake with flag 9 and passed to siwakenyusen(2, 0). Any other
                ' row just beeps.
                If (hyousiwake(Val(tukino)).denshurui = 0 And hyousiwake(Val(tukino)).flag = 1) Then
                    siwake = hyousiwake(Val(tukino))
                    siwake.flag = 9
                    siwakenyusen(2, 0)
                    ' After the removal, each row from the current one down to row 6 is refilled.
                    ' A row gets the record after siwake.densort while one exists within tukimax.
                    ' Once the records run out, the row goes through dataokikae(1, 1) instead.
                    For cnti = Val(tukino) To 6
                        If siwake.densort >= 1 And siwake.densort + 1 <= tukimax Then '1つ後の処理を表示
                            siwakenyusen(1, siwake.densort + 1)
                            ' A loaded record whose flag is not 1 goes through the same 11, 1, 9
                            ' sequence as a missing record, but with 0 as the second argument of
                            ' dataokikae(1, …). A record with flag 1 goes through dataokikae(8,
                            ' cnti).
                            If siwake.flag <> 1 Then
                                dataokikae(11, cnti)
                                dataokikae(1, 0)
                                dataokikae(9, cnti)
                            Else
                                dataokikae(8, cnti)
                            End If
                        Else
                            dataokikae(11, cnti)
                            dataokikae(1, 1)
                            dataokikae(9, cnti)
                        End If
                    Next
                Else
                    Call Beep()
                End If
            ' The Add key repeats the month from the row above when the current row's month is
            ' zero or blank. For example, if row 3 is empty and row 2 holds "5", row 3 gets "5"
            ' and focus moves to hinyu3. Row 1 has no row above, so its own text is kept.
            Case Keys.Add
                If Val(tukino) = 1 Then
                    wktxt = tukinyu1.Text
                End If
                Select Case Val(tukino)
                    Case 2
                        wktxt = tukinyu2.Text
                    Case 3
                        wktxt = tukinyu3.Text
                    Case 4
                        wktxt = tukinyu4.Text
                    Case 5
                        wktxt = tukinyu5.Text
                    Case 6
                        wktxt = tukinyu6.Text
                End Select
                If Val(wktxt) = 0 And Val(tukino) >= 2 Then
                    Select Case Val(tukino)
                        Case 2
                            wktxt = tukinyu1.Text
                        Case 3
                            wktxt = tukinyu2.Text
                        Case 4
                            wktxt = tukinyu3.Text
                        Case 5
                            wktxt = tukinyu4.Text
                        Case 6
                            wktxt = tukinyu5.Text
                    End Select
                End If
                ' If the month is still 0 here, focus goes to Button2 and stays there.
                If Val(wktxt) = 0 Then
                    Button2.Focus()
                End If
                ' The text is written back even when it is still blank, so a blank row stays
                ' blank.
                Select Case Val(tukino)
                    Case 1
                        tukinyu1.Text = wktxt
                    Case 2
                        tukinyu2.Text = wktxt
                    Case 3
                        tukinyu3.Text = wktxt
                    Case 4
                        tukinyu4.Text = wktxt
                    Case 5
                        tukinyu5.Text = wktxt
                    Case 6
                        tukinyu6.Text = wktxt
                End Select
                If Val(wktxt) <> 0 Then
                    Select Case Val(tukino)
                        Case 1
                            hinyu1.Focus()
                        Case 2
                            hinyu2.Focus()
                        Case 3
                            hinyu3.Focus()
                        Case 4
                            hinyu4.Focus()
                        Case 5
                            hinyu5.Focus()
                        Case 6
                            hinyu6.Focus()
                    End Select
                End If
            Case Keys.F8
                ' F8 opens the search form and puts the cursor in its kstukinyu box.
                frmkensaku.Show()
                frmkensaku.kstukinyu.Focus()
            Case Keys.Escape
                ' Escape makes these calls in this order and then End stops the program at once.
                ' Any work that must happen before exit has to be placed before End.
                kamokunyusen(3, 0, 0)
                datanyusen(3, 0)
                siwakenyusen(6, 0)
                siwakenyusen(5, 0)
                kamokuzankousin()
                hojozankousin()
                Call dataokikae(0, 0)
                End
            Case Keys.Enter
                Select Case Val(tukino)
                    Case 1
                        wktxt = tukinyu1.Text
                    Case 2
                        wktxt = tukinyu2.Text
                    Case 3
                        wktxt = tukinyu3.Text
                    Case 4
                        wktxt = tukinyu4.Text
                    Case 5
                        wktxt = tukinyu5.Text
                    Case 6
                        wktxt = tukinyu6.Text
                End Select

                ' Enter goes on to the hinyu box of the same row when a month is present, or to
                ' Button2 when it is zero.
                If Val(wktxt) = 0 Then
                    Button2.Focus()
                Else
                    Select Case Val(tukino)
                        Case 1
                            hinyu1.Focus()
                        Case 2
                            hinyu2.Focus()
                        Case 3
                            hinyu3.Focus()
                        Case 4
                            hinyu4.Focus()
                        Case 5
                            hinyu5.Focus()
                        Case 6
                            hinyu6.Focus()
                    End Select
                End If
        End Select
    End Sub

    Private Sub tukinyu1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tukinyu6.LostFocus, tukinyu5.LostFocus, tukinyu4.LostFocus, tukinyu3.LostFocus, tukinyu2.LostFocus, tukinyu1.LostFocus
        Dim TT As TextBox = CType(sender, TextBox)
        Dim tukino As String = Trim(TT.Name.Replace("tukinyu", ""))
        Dim wktxt As String = ""
        Select Case Val(tukino)
            Case 1
                wktxt = tukinyu1.Text
            Case 2
                wktxt = tukinyu2.Text
            Case 3
                wktxt = tukinyu3.Text
            Case 4
                wktxt = tukinyu4.Text
            Case 5
                wktxt = tukinyu5.Text
            Case 6
                wktxt = tukinyu6.Text
        End Select
        ' And binds tighter than Or, so this tests (value >= 1 And value > 13) Or value <= -1.
        ' That means values above 13 or at -1 and below are replaced by 13. For example, 15 and -2
        ' both become "13", while 0 and 13 pass unchanged.
        If Val(wktxt) >= 1 And Val(wktxt) > 13 Or Val(wktxt) <= -1 Then '納まらない場合
            Beep()
            ' The number 13 is converted to the string "13" when it is stored in wktxt.
            wktxt = 13

            Select Case Val(tukino)
                Case 1
                    tukinyu1.Text = wktxt
                Case 2
                    tukinyu2.Text = wktxt
                Case 3
                    tukinyu3.Text = wktxt
                Case 4
                    tukinyu4.Text = wktxt
                Case 5
                    tukinyu5.Text = wktxt
                Case 6
                    tukinyu6.Text = wktxt
            End Select
        End If
        tuki = Val(Trim(wktxt))
        kamokuhelp.Visible = False
        ' The month in characters 3–4 of kimatuhi decides the year. For example, with a period-end
        ' month of 03, tuki 2 takes the year from the first two characters of kimatuhi. With a
        ' start month of 04, tuki 5 takes it from kaisihi. A month of 13 is above 12, so it uses
        ' the kimatuhi year, and 0 does the same through the first test.
        If tuki <= Val(Mid(kaidata.kimatuhi, 3, 2)) Then
            nen = Val(Mid(kaidata.kimatuhi, 1, 2))
        Else
            If tuki >= Val(Mid(kaidata.kaisihi, 3, 2)) And tuki <= 12 Then
                nen = Val(Mid(kaidata.kaisihi, 1, 2))
            Else
                nen = Val(Mid(kaidata.kimatuhi, 1, 2))
            End If
        End If
    End Sub

    Private Sub frmnensiwa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' GetProcessesByName includes this process. A UBound above 0 therefore means a second copy
        ' with the same name is already running, and this copy closes and ends.
        Dim ProcessName As String = System.Diagnostics.Process.GetCurrentProcess.ProcessName
        Dim processes() As System.Diagnostics.Process
        processes = System.Diagnostics.Process.GetProcessesByName(ProcessName)
        If UBound(processes) > 0 Then
            Me.Close()
            Me.Dispose()
            End
        End If

        Dim flsiz, midsiz As System.Drawing.Size
        ' The client size is read once before maximizing and once after. kakudai then gets the old
        ' and the new width and height.
        midsiz = Me.ClientSize
        maeheight = midsiz.Height
        maewidth = midsiz.Width
        WindowState = FormWindowState.Maximized
        flsiz = Me.ClientSize
        goheight = flsiz.Height
        gowidth = flsiz.Width
        Me.Height = goheight
        Me.Width = gowidth

        kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)

        Call drvkakunin()

        ' The calls below are ordered by what each one resets. The data lists and the account,
        ' sub-account, tax, partner and description positions are cleared before dataokikae(0, 0)
        ' runs.
        datanyusen(4, 0) 'データ入力一覧入力初期化
        kamokuflag = 1 '科目表示入力フラグを初期化
        kamokuno = 1 '科目表示行位置を初期化
        kamokunyusen(2, 0, 0) '科目表示用入力を初期化
        kamokunyusen(1, 0, 0) '科目表示用入力を初期化
        hojonyusen(0, 0, 0) '補助科目表示用入力を初期化
        shouhino = 1 '消費税区分
        aitesakino = 0 '相手先表示行位置
        tekiyouno = 0 '摘要表示行位置
        datanyusen(5, 0) '　データセットを初期化する
        hyoujiflag = 0 '科目表示フラグ初期化
        denhyoujiflag = 1 '伝票数表示フラグ初期化
        Call dataokikae(0, 0)
        ' Str puts a leading space before a non-negative number, so Trim removes it before
        ' gennentukihi formats the date.
        Dim wkdate As String = Trim(Str(kaidata.kaisihi))
        Dim kaisihi As String = gennentukihi(wkdate)
        wkdate = Trim(Str(kaidata.kimatuhi))
        Dim kimatuhi As String = gennentukihi(wkdate)
        Dim title As String
        ' When kata is 3, the title shows the representative's name under a personal-name label.
        ' Otherwise it shows the trade name under a company-name label. Both forms add the period
        ' from kaisihi to kimatuhi.
        If kata = 3 Then
            title = "・・・ 【個人名：" + "　" + Trim(kaidata.daihyousha) + " 】" + "（事業年度：" + "　" + kaisihi + "～" + kimatuhi + "）"
        Else
            title = "・・・ 【会社名：" + "　" + Trim(kaidata.shogo) + " 】" + "（事業年度：" + "　" + kaisihi + "～" + kimatuhi + "）"
        End If

        Me.Text = Me.Text + title

        tukinyu1.Focus() '初期表示科目

    End Sub
    Private Sub hihyouji_Click(ByVal sender As System.Object, _
 ByVal e As System.EventArgs) Handles hihyouji.Click
        ' datahyooji switches between 0 and 1. The button text names the order it will switch to,
        ' and Label58 names the order now in use. Any other value leaves both unchanged, but focus
        ' still moves to Button2.
        Select Case nennyusen.datahyooji
            Case 0
                nennyusen.datahyooji = 1
                hihyouji.Text = "日付順の表示に変更"
                Label58.Text = "年次入力(入力順）"
            Case 1
                nennyusen.datahyooji = 0
                hihyouji.Text = "入力順の表示に変更"
                Label58.Text = "年次入力(日付順）"
        End Select
        Button2.Focus()

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles Button1.Click
        ' These totals and counters are read and advanced by CsmDocument1_PrintPage across pages,
        ' so each print job must start them from zero.
        karitoutal = 0
        kasitoutal = 0
        '初期設定 
        prngyou = 0
        prndatano = 0
        pageno = 1 '印刷するページ数の初期化 

        CsmDocument1.DefaultPageSettings.Landscape = False
        ' A new PrinterSettings object makes the dialog open with default settings instead of the
        ' last choice.
        PrintDialog1.PrinterSettings = New Drawing.Printing.PrinterSettings
        '-------------- PrintDialogを表示する 

        'OKボタンがクリックされたとき、印刷する 
        Dim result As DialogResult
        result = PrintDialog1.ShowDialog()
        If result = DialogResult.OK Then
            CsmDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Landscape is set again after the dialog's settings are copied over, so printing is
            ' portrait whatever was chosen.
            CsmDocument1.DefaultPageSettings.Landscape = False
            CsmDocument1.Print()
        End If
        tukinyu1.Focus()

    End Sub

    Private Sub karikingaku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles karikingaku6.KeyDown, karikingaku5.KeyDown, karikingaku4.KeyDown, karikingaku3.KeyDown, karikingaku2.KeyDown, karikingaku1.KeyDown
        Dim TT As TextBox = CType(sender, TextBox)
        Dim tukino As String = Trim(TT.Name.Replace("karikingaku", ""))
        Dim wktxt As String
        wktxt = ""

        Select Case e.KeyCode
            Case Keys.PageUp, Keys.Left '上移動キー
                ' Label15 displays the sub-account flag of the credit account. When the flag is 1,
                ' focus goes back to the credit sub-account box; otherwise it goes to the credit
                ' account box of the same row.
                Label15.Text = senkasikamoku.hojoflag
                If senkasikamoku.hojoflag = 1 Then
                    Select Case Val(tukino)
                        Case 1
                            kasihojo1.Focus()
                        Case 2
                            kasihojo2.Focus()
                        Case 3
                            kasihojo3.Focus()
                        Case 4
                            kasihojo4.Focus()
                        Case 5
                            kasihojo5.Focus()
                        Case 6
                            kasihojo6.Focus()
                    End Select
                Else
                    Select Case Val(tukino)
                        Case 1
                            kasikamoku1.Focus()
                        Case 2
                            kasikamoku2.Focus()
                        Case 3
                            kasikamoku3.Focus()
                        Case 4
                            kasikamoku4.Focus()
                        Case 5
                            kasikamoku5.Focus()
                        Case 6
                            kasikamoku6.Focus()
                    End Select
                End If
            Case Keys.Return, Keys.Add
                Select Case Val(tukino)
                    Case 1
                        wktxt = kasikamoku1.Text
                    Case 2
                        wktxt = kasikamoku2.Text
                    Case 3
                        wktxt = kasikamoku3.Text
                    Case 4
                        wktxt = kasikamoku4.Text
                    Case 5
                        wktxt = kasikamoku5.Text
                    Case 6
                        wktxt = kasikamoku6.Text
                End Select
                ' If this row's credit account is zero or blank, okikaekingaku(2, 9, row) runs and
                ' focus skips to the partner box. Otherwise, an empty credit amount first gets
                ' okikaekingaku(2, 1, row) and focus moves to that amount box.
                If Val(wktxt) = 0 Then
                    Call okikaekingaku(2, 9, Val(tukino))

                    Select Case Val(tukino)
                        Case 1
                            aitesakiban1.Focus()
                        Case 2
                            aitesakiban2.Focus()
                        Case 3
                            aitesakiban3.Focus()
                        Case 4
                            aitesakiban4.Focus()
                        Case 5
                            aitesakiban5.Focus()
                        Case 6
                            aitesakiban6.Focus()
                    End Select
                Else
                    Select Case Val(tukino)
                        Case 1
                            wktxt = kasikingaku1.Text
                        Case 2
                            wktxt = kasikingaku2.Text
                        Case 3
                            wktxt = kasikingaku3.Text
                        Case 4
                            wktxt = kasikingaku4.Text
                        Case 5
                            wktxt = kasikingaku5.Text
                        Case 6
                            wktxt = kasikingaku6.Text
                    End Select
                    If Val(wktxt) = 0 Then
                        Call okikaekingaku(2, 1, Val(tukino))
                    End If
                    Select Case Val(tukino)
                        Case 1
                            kasikingaku1.Focus()
                        Case 2
                            kasikingaku2.Focus()
                        Case 3
                            kasikingaku3.Focus()
                        Case 4
                            kasikingaku4.Focus()
                        Case 5
                            kasikingaku5.Focus()
                        Case 6
                            kasikingaku6.Focus()
                    End Select
                End If

        End Select
    End Sub

    Private Sub CsmDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles CsmDocument1.PrintPage
        Dim g As Graphics = e.Graphics
        Dim StringFormat As New StringFormat()
        Dim penscale As Single = 0.25
        Dim Pen As New Pen(Color.Black, penscale)
        Dim Brush As New SolidBrush(Color.Green)
        Dim Font As System.Drawing.Font
        Dim gy, sy As Single
        ' pitch is a local counter, so it starts at 0 on each page. prndatano is not local, so
        ' each page continues from where the last one stopped.
        Dim pitch, prni, prnj As Integer
        Dim wtxt As String
        Dim txtalyn, txtbold, txtukl, txtival As Integer
        txtbold = 10 '"ＭＳ Ｐ明朝"
        Font = New System.Drawing.Font("ＭＳ Ｐ明朝", txtbold, FontStyle.Regular)

        txtalyn = 0
        txtukl = 0
        txtival = 0
        Call CsmDocument1.kihonsettei(gy, sy, g)
        Call CsmDocument1.setfont(Font, txtbold, txtalyn, txtukl, txtival)
        prni = 1
        With CsmDocument1


            '----テスト課題処理追加　－－－－　ここから
            If tukimax >= 1 Then
                wakusiwaprn(pitch, gy, sy, Font, StringFormat, Pen, Brush, g)
                ' Records are read by index until tukimax is reached or 23 rows are filled. Each
                ' row's y position is 36 + pitch * 10, so row 23 prints at 266.
                Do Until prndatano = tukimax
                    prndatano = prndatano + 1
                    siwakenyusen(1, prndatano)
                    ' When the loaded record has flag 1, the counter jumps to that record's
                    ' densort. The loop's end test then uses this value.
                    If siwake.flag = 1 Then prndatano = siwake.densort
                    pitch = pitch + 1
                    hyoujisiwa(pitch, gy, sy, Font, StringFormat, g)
                    ' With tukimax 0, nothing is drawn and HasMorePages stays False, so one blank
                    ' page is printed.
                    If pitch = 23 Or prndatano = tukimax Then
                        Exit Do
                    End If
                Loop
                ' A full page asks for another page. If the last record filled row 23 exactly, the
                ' next page's loop ends at once. That page then holds only the frame and the total
                ' row at row 1.
                If pitch = 23 Then
                    e.HasMorePages = True
                    pageno = pageno + 1
                    pitch = 0
                Else
                    If prndatano = tukimax Then
                        ' The total row goes one row below the last record. For example, five
                        ' records put it at row 6, y = 96, with karitoutal and kasitoutal
                        ' right-aligned in 12-digit fields.
                        pitch = pitch + 1

                        .setfont(Font, 9, 0, 0, 0)
                        .setsuumoji(0, StringFormat)
                        wtxt = "合　計"
                        .hyoujitext(19, 36 + pitch * 10, wtxt, prnj, gy, sy, Font, StringFormat, 0, g)
                        .setsuumoji(1, StringFormat)
                        .hyoujinum(164, 36 + pitch * 10, karitoutal, prnj, 12, gy, sy, Font, StringFormat, 0, g)
                        .hyoujinum(193, 36 + pitch * 10, kasitoutal, prnj, 12, gy, sy, Font, StringFormat, 0, g)

                        e.HasMorePages = False
                    End If
                End If
            End If
        End With
        ' The string format, pen, brush and font are created again for each page, so they are
        ' released here after the page is drawn.
        StringFormat.Dispose()
        Pen.Dispose()
        Brush.Dispose()
        Font.Dispose()
    End Sub
End Class
