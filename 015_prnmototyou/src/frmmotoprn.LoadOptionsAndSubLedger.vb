' Runs the ledger-printing form: its buttons pick general or subsidiary ledger, frame printing and
' a 23- or 38-row layout by setting shared flags. hyousentaku pages fifteen entries at a time from
' one of five tables into dummyhyouji, and hyoujikoumoku copies them onto fifteen labels. The Load
' handler quits if another copy of the process is running, rescales the form to full screen, loads
' and recalculates ledger data, and appends the business name and fiscal year to the caption.
' prnhojodata prints subsidiary-ledger rows from a random-access file until the page fills or the
' data ends. It leaves its progress in shared counters and in flag, so the caller can call it
' again for the next page.
Option Strict Off
Imports VB = Microsoft.VisualBasic

Partial Public Class frmmotoprn
    Inherits System.Windows.Forms.Form

#Region "   行数切替     "

    ''' <summary>
    ''' One handler serves three buttons and picks the case from the digits left after "Button" is
    ''' removed from the control name, so Button1 gives 1, Button2 gives 2 and Button6 gives 6;
    ''' renaming a button changes which case runs, and a name with no number gives 0, which matches
    ''' no case.
    ''' </summary>
    Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click, Button2.Click, Button6.Click

        Dim buttonname As Button '抽象的なコントロール名を宣言
        Dim sbuttonname As String '抽象名を含んだコントロール名
        buttonname = CType(eventSender, Button) 'インスタンス生成(抽象名)
        sbuttonname = Trim(buttonname.Name.Replace("Button", "")) '数値部分の切り出し
        Dim vsbn As Double 'Val変換名
        vsbn = Val(sbuttonname) 'Val変換
        ' Case 1 sets hojoflag to 0 (general ledger) and case 2 sets it to 1 (subsidiary),
        ' swapping the two colours so the chosen button is coral; the title reads the row count
        ' from prnmoto.gyousuuflag, and any value other than 0 or 1 leaves the title as it was.
        Select Case vsbn
            Case 1 '総勘定
                Button1.BackColor = System.Drawing.Color.LightCoral
                Button2.BackColor = System.Drawing.Color.Yellow
                hojoflag = 0
                Select Case prnmoto.gyousuuflag
                    Case 0
                        hyoudai.Text = "総勘定元帳の印刷(２３行）"
                    Case 1
                        hyoudai.Text = "総勘定元帳の印刷(３８行）"
                End Select
                ' Focus goes back to the month input after each choice.
                tukinyu1.Focus()
            Case 2 '補助
                Button1.BackColor = System.Drawing.Color.Yellow
                Button2.BackColor = System.Drawing.Color.LightCoral
                hojoflag = 1
                Select Case prnmoto.gyousuuflag
                    Case 0
                        hyoudai.Text = "補助元帳の印刷(２３行）"
                    Case 1
                        hyoudai.Text = "補助元帳の印刷(３８行）"
                End Select
                tukinyu1.Focus()
            ' End stops the whole application at once, without running any further form code.
            Case 6 '終了

                End
        End Select
    End Sub

#End Region

#Region "     枠の印刷"

    ''' <summary>
    ''' Toggles wakuinsatuflag between 0 and 1 and swaps the button colour and caption to match; if
    ''' the flag holds any other value, nothing changes except focus.
    ''' </summary>
    Private Sub Button3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3.Click
        Select Case wakuinsatuflag
            Case 0
                Button3.BackColor = System.Drawing.Color.LightCoral
                wakuinsatuflag = 1
                Button3.Text = "枠の印刷＝なし"
            Case 1
                Button3.BackColor = System.Drawing.Color.Yellow
                wakuinsatuflag = 0
                Button3.Text = "枠の印刷＝あり"
        End Select
        tukinyu1.Focus()
    End Sub

#End Region
#Region "    行数"
    ''' <summary>
    ''' Toggles gyousuuflag, where 0 pairs with the 23-row caption and 1 with the 38-row caption;
    ''' the title is set to the general-ledger wording whatever hojoflag holds.
    ''' </summary>
    Private Sub Button4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button4.Click
        Select Case gyousuuflag
            Case 1
                Button4.BackColor = System.Drawing.Color.Yellow
                gyousuuflag = 0
                Button4.Text = "印刷行数＝23行"
                hyoudai.Text = "総勘定元帳の印刷(２３行）"
            Case 0
                Button4.BackColor = System.Drawing.Color.LightCoral
                gyousuuflag = 1
                Button4.Text = "印刷行数＝38行"
                hyoudai.Text = "総勘定元帳の印刷(３８行）"
        End Select
        tukinyu1.Focus()
    End Sub
#End Region
#Region "    表示項目選択"
    ''' <summary>
    ''' Copies slots 1 to 15 of dummyhyouji onto lblkamoku1 to lblkamoku15 in order, so dummyhyouji
    ''' must reach index 15; iro 1 paints the text blue and any other value paints it red.
    ''' </summary>
    Public Sub hyoujikoumoku()
        Dim ii As Integer
        For ii = 1 To 15
            Select Case ii
                Case 1
                    lblkamoku1.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku1.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku1.ForeColor = System.Drawing.Color.Red
                    End If
                Case 2
                    lblkamoku2.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku2.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku2.ForeColor = System.Drawing.Color.Red
                    End If
                Case 3
                    lblkamoku3.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku3.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku3.ForeColor = System.Drawing.Color.Red
                    End If
                Case 4
                    lblkamoku4.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku4.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku4.ForeColor = System.Drawing.Color.Red
                    End If
                Case 5
                    lblkamoku5.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku5.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku5.ForeColor = System.Drawing.Color.Red
                    End If
                Case 6
                    lblkamoku6.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku6.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku6.ForeColor = System.Drawing.Color.Red
                    End If
                Case 7
                    lblkamoku7.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku7.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku7.ForeColor = System.Drawing.Color.Red
                    End If
                Case 8
                    lblkamoku8.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku8.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku8.ForeColor = System.Drawing.Color.Red
                    End If
                Case 9
                    lblkamoku9.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku9.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku9.ForeColor = System.Drawing.Color.Red
                    End If
                Case 10
                    lblkamoku10.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku10.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku10.ForeColor = System.Drawing.Color.Red
                    End If
                Case 11
                    lblkamoku11.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku11.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku11.ForeColor = System.Drawing.Color.Red
                    End If
                Case 12
                    lblkamoku12.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku12.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku12.ForeColor = System.Drawing.Color.Red
                    End If
                Case 13
                    lblkamoku13.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku13.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku13.ForeColor = System.Drawing.Color.Red
                    End If
                Case 14
                    lblkamoku14.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku14.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku14.ForeColor = System.Drawing.Color.Red
                    End If
                Case 15
                    lblkamoku15.Text = dummyhyouji(ii).mei
                    If dummyhyouji(ii).iro = 1 Then
                        lblkamoku15.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku15.ForeColor = System.Drawing.Color.Red
                    End If
            End Select
        Next ii
    End Sub
    ''' <summary>
    ''' Fills dummyhyouji for the table chosen by csflag (0 to 4), then shows it through
    ''' hyoujikoumoku; kagetu 39 moves the page forward by 15, 37 moves it back by 15, and any other
    ''' value redraws the current page. The page offsets are shared fields, so they persist between
    ''' calls, and a move that would leave the range beeps and keeps the page.
    ''' </summary>
    Public Sub hyousentaku(ByVal csflag As Integer, ByVal kagetu As Integer)
        Dim hyoumei As String
        Dim iii As Integer
        Select Case csflag
            Case 0 ' 補助摘要
                lblhyoudai.Text = "補　助"
                lblkirikae.Text = ""
                Select Case kagetu
                    Case 39
                        ' hojono is a zero-based offset, and a forward move is allowed only while
                        ' the new offset stays below hojomax. Example: with hojomax 20 and hojono
                        ' 0, the page shows entries 1 to 15; moving forward sets hojono to 15, and
                        ' the page shows 16 to 20 with slots 6 to 15 blank.
                        If hojono + 15 < hojomax Then
                            hojono = hojono + 15
                        Else
                            Beep()
                        End If
                    Case 37
                        If hojono - 15 >= 0 Then
                            hojono = hojono - 15
                        Else
                            Beep()
                        End If
                End Select
                For iii = 1 To 15
                    ' A slot past the end gets ten spaces; only mei is cleared, so the slot keeps
                    ' the iro it had before.
                    If hojono + iii > hojomax Then
                        dummyhyouji(iii).mei = Space(10)
                    Else
                        ' Only the first 10 characters of the name are kept, and Str adds a
                        ' leading space to a non-negative number, so an entry reads like "
                        ' 3(kana):name".
                        hyoumei = Mid(hyouhojo(hojono + iii).mei, 1, 10)
                        dummyhyouji(iii).iro = 1
                        dummyhyouji(iii).mei = Str(hojono + iii) + "(" + hyouhojo(hojono + iii).senkana + "):" + hyoumei
                    End If
                Next iii
                hyoujikoumoku()
            ' Paging works as in case 0, but each counterpart record is fetched one at a time by
            ' number.
            Case 1 '相手先
                lblhyoudai.Text = "相手先"
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case kagetu
                    Case 39
                        If aitesakino + 15 < aitesakimax Then
                            aitesakino = aitesakino + 15
                        Else
                            Beep()
                        End If
                    Case 37
                        If aitesakino - 15 >= 0 Then
                            aitesakino = aitesakino - 15
                        Else
                            Beep()
                        End If
                End Select
                For iii = 1 To 15
                    If aitesakino + iii > aitesakimax Then
                        dummyhyouji(iii).mei = Space(10)
                    Else
                        ' Mode 3 with a record number fills dummyaitesaki, which the next two
                        ' lines read; iro is not set in this case, so the colours stay as the
                        ' previous fill left them.
                        aitesakinyusen(3, aitesakino + iii, 0)
                        hyoumei = Mid(dummyaitesaki.mei, 1, 10)
                        dummyhyouji(iii).mei = Str(aitesakino + iii) + "(" + dummyaitesaki.senkana + "):" + hyoumei
                    End If
                Next iii
                hyoujikoumoku()
            ' Works like the counterpart case, reading each entry through tekiyounyusen into
            ' DescriptionBuffer.
            Case 2 '摘要
                lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case kagetu
                    Case 39
                        If tekiyouno + 15 < tekiyoumax Then
                            tekiyouno = tekiyouno + 15
                        Else
                            Beep()
                        End If
                    Case 37
                        If tekiyouno - 15 >= 0 Then
                            tekiyouno = tekiyouno - 15
                        Else
                            Beep()
                        End If
                End Select
                For iii = 1 To 15
                    If tekiyouno + iii > tekiyoumax Then
                        dummyhyouji(iii).mei = Space(10)
                    Else
                        ' The text is read from DescriptionBuffer after this call, so the call must
                        ' come first.
                        tekiyounyusen(3, tekiyouno + iii, 0)
                        hyoumei = Mid(DescriptionBuffer.mei, 1, 10)
                        dummyhyouji(iii).mei = Str(tekiyouno + iii) + "(" + DescriptionBuffer.senkana + "):" + hyoumei
                    End If
                Next iii
                hyoujikoumoku()
            ' Accounts use kamokuno as a one-based first index, so slot iii shows entry kamokuno +
            ' iii - 1. Example: with kamokumax 40, starting at 1, forward moves give 16 and then
            ' 31; from 31 the move to 46 is refused, and the page at 31 shows 31 to 40 with five
            ' blank slots.
            Case 3 '科目
                lblhyoudai.Text = "勘定科目"
                Select Case kagetu
                    Case 39
                        If kamokuno + 15 <= kamokumax Then
                            kamokuno = kamokuno + 15
                        Else
                            Beep()
                        End If
                    Case 37
                        If kamokuno - 15 >= 1 Then
                            kamokuno = kamokuno - 15
                        Else
                            Beep()
                        End If
                End Select
                For iii = 1 To 15
                    If (kamokuno + iii - 1) > kamokumax Then
                        dummyhyouji(iii).mei = Space(10)
                    Else
                        ' Accounts with kakunin 1 show blue and all others show red; this case
                        ' sets iro for every filled slot.
                        If hyoukamoku(kamokuno + iii - 1).kakunin = 1 Then
                            dummyhyouji(iii).iro = 1
                        Else
                            dummyhyouji(iii).iro = 0
                        End If
                        hyoumei = hyoukamoku(kamokuno + iii - 1).hyoukamomei
                        ' The prefix is the account's own code, not its position in hyoukamoku.
                        dummyhyouji(iii).mei = Str(hyoukamoku(kamokuno + iii - 1).kamokucode) + ":" + hyoumei
                    End If
                Next iii
                hyoujikoumoku()
            ' The tax-class list has a fixed upper bound of 23 and one-based indexing. Example:
            ' from 1, a forward move gives 16, which fills slots 1 to 8 with entries 16 to 23 and
            ' blanks slots 9 to 15; a further forward move would give 31, which is past 23, so it
            ' beeps.
            Case 4 '消費税区分
                lblhyoudai.Text = "消費税区分"
                Select Case kagetu
                    Case 39
                        If shouhino + 15 <= 23 Then
                            shouhino = shouhino + 15
                        Else
                            Beep()
                        End If
                    Case 37
                        If shouhino - 15 >= 1 Then
                            shouhino = shouhino - 15
                        Else
                            Beep()
                        End If
                End Select
                For iii = 1 To 15
                    If shouhino + iii - 1 > 23 Then
                        dummyhyouji(iii).mei = Space(10)
                    Else
                        hyoumei = shouhizeikubun(shouhino + iii - 1).shouhimei
                        dummyhyouji(iii).mei = Str(shouhizeikubun(shouhino + iii - 1).shouhino) + ":" + hyoumei
                    End If
                Next iii
                hyoujikoumoku()
        End Select
    End Sub


#End Region

    ''' <summary>
    ''' Runs once at start in this order: a single-instance check, screen scaling, data loading and
    ''' recalculation, default print options, then the caption.
    ''' </summary>
    Private Sub frmmotoprn_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim processName As String = System.Diagnostics.Process.GetCurrentProcess().ProcessName '動作中のプロセス名を取得
        '同じプロセス名のプロセスをすべて取得
        Dim ps() As System.Diagnostics.Process = _
            System.Diagnostics.Process.GetProcessesByName(processName)
        ' GetProcessesByName includes the current process, so an upper bound of 0 means it is the
        ' only one; with more than one, this copy closes and ends.
        If UBound(ps) > 0 Then
            Me.Close()
            Me.Dispose()
            End
        End If
        ' The client size is recorded before and after maximizing, and both pairs go to kakudai so
        ' it can rescale the controls to the new size.
        maeheight = Me.ClientSize.Height
        maewidth = Me.ClientSize.Width
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        goheight = Me.ClientSize.Height
        gowidth = Me.ClientSize.Width
        Me.Height = goheight
        Me.Width = gowidth
        Call kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)
        Call drvkakunin()
        ' The loader calls run with numeric mode codes in this sequence, and kamokuno, kamokuflag
        ' and hojoflag are reset between the account loads.
        Call datanyusen(4, 0)
        Call kamokunyusen(2, 0, 0)
        kamokuno = 0
        kamokuflag = 1
        hojoflag = 0
        Call kamokunyusen(1, 0, 0)
        Call hojonyusen(0, 0, 0)
        '消費税を計算
        '科目単位
        Call kamokunyusen(31, 0, 0)
        ' The account balances are refreshed by kamokuzankousin after the journal pass with mode
        ' 31; the subsidiary accounts follow the same order with mode 54 and hojozankousin.
        Call siwakenyusen(31, 0)
        Call kamokuzankousin()
        '補助科目単位
        Call hojonyusen(31, 0, 0)
        Call siwakenyusen(54, 0)
        Call hojozankousin()
        '初期時に印刷枠なし
        wakuinsatuflag = 0
        '行数＝明細２３行
        gyousuuflag = 0
        ' kaidata is read right after this call to build the caption.
        Call datanyusen(5, 0)
        Dim pwork As String
        Dim kaisiexp As String
        Dim owariexp As String
        Dim shimei As String
        ' Str gives a leading space to a positive number, so Trim removes it before gennentukihi
        ' turns each date into display text.
        pwork = Trim(Str(kaidata.kaisihi))
        kaisiexp = gennentukihi(pwork)
        pwork = Trim(Str(kaidata.kimatuhi))
        owariexp = gennentukihi(pwork)

        ' When kata is 3, the representative's name is shown under the individual-name label;
        ' otherwise the trade name is shown under the company-name label.
        If kata = 3 Then
            shimei = "・・・ 【個人名：　" + Trim(kaidata.daihyousha) + " 】（事業年度：　" + kaisiexp + "～" + owariexp + "）"
        Else
            shimei = "・・・ 【会社名：　" + Trim(kaidata.shogo) + " 】（事業年度：　" + kaisiexp + "～" + owariexp + "）"
        End If
        ' The name and fiscal-year text are added to the end of the designer caption, not in place
        ' of it.
        Me.Text = Me.Text & shimei
        Label15.Text = ""
    End Sub


#Region "     印刷"

    '補助元帳の印刷
    Private Sub prnhojodata(ByVal row As Single, ByVal lm As Single, ByVal tm As Single, ByVal sfont As Font, ByVal sdrawformat As StringFormat, ByVal g As Graphics)
        'g・・・PaintイベントでわたされたGraphicsオブジェクト
        Dim hyoujimode As Integer
        ' Overwrites the shared DriveRoot and Sname on every call, so the data file is always read
        ' from the same folder on drive C.
        DriveRoot = "c:"
        Sname = DriveRoot + "\kosumodum"
        ' Prints rows until the page fills or the data ends. prndatano (last record read), prngyou
        ' (last row printed) and flag carry the position between calls, so a later call resumes
        ' where this one stopped.
        Dim insatu As String
        Dim tukiwk As String
        Dim uraseikyuu As Single
        uraseikyuu = 0
        ' uraseikyuu shifts every x position left by 9 only when the printer is set to vertical
        ' duplex and urainsatuflag is 2; otherwise the offset stays 0.
        If CsmDocument2.PrinterSettings.Duplex = Drawing.Printing.Duplex.Vertical And urainsatuflag = 2 Then
            uraseikyuu = 9
        Else
            uraseikyuu = 0
        End If
        Try
            ' With no records, nothing is printed, no file is opened and insatuflag is left
            ' unchanged.
            If tukimax >= 1 Then
                insatuflag = 1
                '補助元帳を作成する。
                Dim tname As String
                tname = Sname & "\tukidata.dum"
                ' The file is opened as file number 7 with the record length of siwake, so FileGet
                ' by record number reads whole records; the Finally block closes the same number.
                FileOpen(7, tname, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                '年度設定
                If prngyou = 0 Then
                    Select Case dummytuki
                        Case 13
                            nen = Val(Mid(kaidata.kimatuhi, 1, 2))
                        Case Is >= Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
                            nen = Val(Mid(kaidata.kaisihi, 1, 2))
                        Case Else
                            nen = Val(Mid(kaidata.kimatuhi, 1, 2))
                    End Select
                End If
                Do
                    ' At the start of a month's data (prndatano 0, flag not 5), the opening row
                    ' prints the date label, the carried-forward text and maezandata. A one-digit
                    ' month is padded, so month 4 prints " 4. 1".
                    If prndatano = 0 And flag <> 5 Then
                        '印刷1行目
                        CsmDocument2.setfont(sfont, 8, 0, 0, 0) '標準設定
                        If gyousuu = 38 Then
                            CsmDocument2.setfont(sfont, 5, 0, 0, 0)
                        End If
                        '月の表示（一行目）
                        If dummytuki = 13 Then
                            ' Month 13 takes its month number from characters 3 to 4 of kimatuhi.
                            insatu = Trim(Str(Val(Mid(kaidata.kimatuhi, 3, 2))))
                        Else
                            insatu = Trim(Str(dummytuki))
                        End If
                        prngyou = prngyou + 1
                        If Len(insatu) = 1 Then
                            insatu = " " + insatu + ". 1"
                        Else
                            insatu = insatu + ". 1"
                        End If
                        tukiwk = insatu
                        CsmDocument2.hyoujitext(22 - uraseikyuu, wakugyoukan1 + (prngyou * gyoukan), tukiwk, hyoujimode, lm, tm, sfont, sdrawformat, 0, g)

                        If gyousuu = 38 Then
                            CsmDocument2.setfont(sfont, 5, 0, 0, 0)
                        End If
                        tukiwk = "前月繰越"

                        CsmDocument2.hyoujitext(75 - uraseikyuu, wakugyoukan3 + (prngyou * gyoukan), tukiwk, hyoujimode, lm, tm, sfont, sdrawformat, 0, g)
                        CsmDocument2.setsuumoji(1, sdrawformat)
                        CsmDocument2.setfont(sfont, 9, 0, 0, 0) '標準設定
                        If gyousuu = 38 Then
                            CsmDocument2.setfont(sfont, 7, 0, 0, 0)
                        End If
                        CsmDocument2.hyoujinum(192 - uraseikyuu, wakugyoukan1 + (prngyou * gyoukan), maezandata, hyoujimode, 12, lm, tm, sfont, sdrawformat, 0, g)
                        ' After the opening row, flag is 0; if that row filled the page, flag 2
                        ' tells the caller a new page is needed.
                        flag = 0
                        If prngyou >= gyousuu Then
                            flag = 2
                            Exit Do
                        End If
                    End If
                    ' Flag 7 is set below after the last record. In that case the running balance
                    ' goes on the current row, and the month's debit and credit totals go on the
                    ' next row.
                    If flag = 7 Then '月計行単独印刷の場合
                        CsmDocument2.setfont(sfont, 9, 0, 0, 0) '標準設定
                        If gyousuu = 38 Then
                            CsmDocument2.setfont(sfont, 7, 0, 0, 0)
                        End If
                        CsmDocument2.setsuumoji(1, sdrawformat)
                        '印刷１行目
                        If prngyou <> 0 Then
                            CsmDocument2.hyoujinum(192 - uraseikyuu, wakugyoukan1 + (prngyou * gyoukan), maezandata, hyoujimode, 12, lm, tm, sfont, sdrawformat, 0, g)
                        End If
                        prngyou = prngyou + 1
                        CsmDocument2.setsuumoji(0, sdrawformat)
                        If dummytuki = 13 Then
                            tukiwk = "＜ 決算修正・月計 ＞"
                            CsmDocument2.hyoujitext(70 - uraseikyuu, wakugyoukan1 + (prngyou * gyoukan), tukiwk, hyoujimode, lm, tm, sfont, sdrawformat, 0, g)
                        Else
                            tukiwk = "＜ " & Str(dummytuki) & "　月 計 ＞"
                            '行２
                            CsmDocument2.hyoujitext(70 - uraseikyuu, wakugyoukan3 + (prngyou * gyoukan), tukiwk, hyoujimode, lm, tm, sfont, sdrawformat, 0, g)
                        End If
                        CsmDocument2.setsuumoji(1, sdrawformat)
                        If gyousuu = 38 Then
                            CsmDocument2.setfont(sfont, 7, 0, 0, 0)
                        End If
                        '借方月計
                        CsmDocument2.hyoujinum(134 - uraseikyuu, wakugyoukan1 + (prngyou * gyoukan), karitoutal, hyoujimode, 12, lm, tm, sfont, sdrawformat, 0, g)
                        '貸方月計
                        CsmDocument2.hyoujinum(164 - uraseikyuu, wakugyoukan1 + (prngyou * gyoukan), kasitoutal, hyoujimode, 12, lm, tm, sfont, sdrawformat, 0, g)

                        ' The run is finished only when every record is read and the month is
                        ' tuki2 or 13. Otherwise the loop leaves with flag 1, 2 or 7 for the caller
                        ' to act on.
                        If prndatano >= tukimax And (dummytuki = tuki2 Or dummytuki = 13) Then
                            flag = 10
                            Exit Do
                        Else
                            flag = 1
                            ' When all records are read but the month is not the last, a full page
                            ' returns flag 2 if prndatano is past tukimax and flag 7 if it equals
                            ' tukimax; otherwise the loop still exits, with flag 1.
                            If prndatano >= tukimax Then
                                flag = 1
                                If prndatano > tukimax Then
                                    If prngyou >= gyousuu Then
                                        flag = 2
                                        Exit Do
                                    End If
                                ElseIf prndatano = tukimax Then
                                    If prngyou >= gyousuu Then
                                        flag = 7
                                        Exit Do
                                    End If
                                End If
                                Exit Do
                            Else
                            End If
                        End If
                    End If
                    ' maehi keeps the previous record's hi before FileGet overwrites siwake;
                    ' record numbers start at 1, which is why prndatano is increased before the
                    ' read.
                    prndatano = prndatano + 1
                    maehi = siwake.hi
                    FileGet(7, siwake, prndatano)
                    prngyou = prngyou + 1
                    ' hyoujidata prints the record just read on row prngyou.
                    Call hyoujidata(prngyou, lm, tm, sfont, sdrawformat, g)
                    If gyousuu = 38 Then
                        CsmDocument2.setfont(sfont, 7, 0, 0, 0)
                    End If
                    CsmDocument2.setsuumoji(1, sdrawformat)
                    ' After the last record, flag 7 makes the next pass print the month total if
                    ' there is room. If the page is full, the balance is printed at the bottom and
                    ' flag becomes 5.
                    If prndatano >= tukimax Then
                        flag = 7
                        If prngyou >= gyousuu Then
                            CsmDocument2.hyoujinum(192 - uraseikyuu, wakugyoukan1 + (prngyou * gyoukan), maezandata, hyoujimode, 12, lm, tm, sfont, sdrawformat, 0, g)
                            flag = 5
                            Exit Do
                        End If
                    Else
                        ' For any other record, a full page gets the balance at the bottom and
                        ' flag 9. Otherwise flag is unchanged and the loop reads the next record.
                        If prngyou >= gyousuu Then
                            CsmDocument2.hyoujinum(192 - uraseikyuu, wakugyoukan1 + (prngyou * gyoukan), maezandata, hyoujimode, 12, lm, tm, sfont, sdrawformat, 0, g)
                            flag = 9
                            Exit Do
                        End If
                    End If
                Loop

                FileClose(7) '書き込みファイルをクローズする
            End If
        Catch excpt As System.IO.IOException
            MessageBox.Show(excpt.Message, "エラー")
        Finally
            FileClose(7)
        End Try
    End Sub
#End Region

End Class
