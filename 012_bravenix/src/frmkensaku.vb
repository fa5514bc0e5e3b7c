''' <summary>
''' Runs a journal-entry search form: the user steps through month, day, debit and credit account
''' with tax class and sub-account, amounts, counterparty and description, then presses Enter on the
''' last field to run the search. One shared pop-up list panel (kamokuhyou with lblkamoku1..15) is
''' shown on focus and hidden on LostFocus; hyousentaku fills it for the current field and
''' hyoujikoumoku paints it. Enter and Left (or PageUp) move focus forward and back. The
''' debit/credit picks are held in senkarikamoku and senkasikamoku, whose kakunin and hojoflag
''' values decide which fields are skipped. kesakuokikae(13) copies the picks into kssiwake just
''' before the search runs.
''' </summary>
Public Class frmkensaku
    ''' <summary>
    ''' kubun selects the action: 12 resets every search field to "0" for numbers or "" for text; 13
    ''' copies the entered values into kssiwake. Other values do nothing. hikisu is not read.
    ''' </summary>
    Private Sub kesakuokikae(ByVal kubun As Integer, ByVal hikisu As Integer)
        Select Case (kubun)
            Case 12
                kstukinyu.Text = "0"
                kshinyu.Text = "0"
                kskarikamoku.Text = "0"
                kskarihojo.Text = "0"
                kskarikamomei.Text = ""
                kskarishou.Text = ""
                kskarishoumei.Text = ""
                kskarihojomei.Text = ""
                kskasikamoku.Text = "0"
                kskasihojo.Text = "0"
                kskasikamomei.Text = ""
                kskasishou.Text = ""
                kskasishoumei.Text = ""
                kskasihojomei.Text = ""
                kskarikingaku.Text = "0"
                kskasikingaku.Text = "0"
                ksaitesakiban.Text = ""
                ksaitesakimei.Text = ""
                kstekiyouban.Text = ""
                kstekiyoumei.Text = ""
            Case 13
                ' Only month and day come from the form; the year is taken from nen.
                kssiwake.nen = nen
                kssiwake.tuki = kstukinyu.Value
                kssiwake.hi = kshinyu.Value
                ' Account fields are copied only when Enter in the account box found a match
                ' (kakunin = 1), so an unmatched or blank account leaves kssiwake's account fields
                ' unchanged.
                If senkarikamoku.kakunin = 1 Then
                    kssiwake.karicode = senkarikamoku.kamokucode
                    kssiwake.karicodeno = senkarikamoku.kamokuno
                    kssiwake.karimei = senkarikamoku.kamokumei
                    kssiwake.karihojono = senkarikamoku.hojono
                End If
                kssiwake.karikingaku = kskarikingaku.Value
                If senkasikamoku.kakunin = 1 Then
                    kssiwake.kasicode = senkasikamoku.kamokucode
                    kssiwake.kasicodeno = senkasikamoku.kamokuno
                    kssiwake.kasimei = senkasikamoku.kamokumei
                    kssiwake.kasihojono = senkasikamoku.hojono
                End If
                kssiwake.kasikingaku = kskasikingaku.Value

                kssiwake.aitesakino = ksaitesakiban.Value
                ' The counterparty and description names go into ksaitesaki and kstekiyou, not
                ' into kssiwake; only their numbers are stored in the record.
                ksaitesaki = ksaitesakimei.Text
                kssiwake.tekiyouno = kstekiyouban.Value
                kstekiyou = kstekiyoumei.Text
        End Select
    End Sub

    ''' <summary>
    ''' Copies the 15 rows staged in dummyhyouji(1..15) into the matching list labels. Rows with iro
    ''' = 1 show in blue and all others in red. In hyousentaku, only the account list sets iro to 0,
    ''' so only accounts can show red.
    ''' </summary>
    Public Sub hyoujikoumoku()
      Dim i As Integer
        ' Labels are separate controls, not an array, so the loop index picks the label through
        ' the Select Case.
        For i = 1 To 15
            Select Case (i)
                Case 1
                    lblkamoku1.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku1.ForeColor = Color.Blue
                    Else
                        lblkamoku1.ForeColor = Color.Red
                    End If
                Case 2
                    lblkamoku2.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku2.ForeColor = Color.Blue
                    Else
                        lblkamoku2.ForeColor = Color.Red
                    End If
                Case 3
                    lblkamoku3.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku3.ForeColor = Color.Blue
                    Else
                        lblkamoku3.ForeColor = Color.Red
                    End If
                Case 4
                    lblkamoku4.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku4.ForeColor = Color.Blue
                    Else
                        lblkamoku4.ForeColor = Color.Red
                    End If
                Case 5
                    lblkamoku5.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku5.ForeColor = Color.Blue
                    Else
                        lblkamoku5.ForeColor = Color.Red
                    End If
                Case 6
                    lblkamoku6.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku6.ForeColor = Color.Blue
                    Else
                        lblkamoku6.ForeColor = Color.Red
                    End If
                Case 7
                    lblkamoku7.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku7.ForeColor = Color.Blue
                    Else
                        lblkamoku7.ForeColor = Color.Red
                    End If
                Case 8
                    lblkamoku8.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku8.ForeColor = Color.Blue
                    Else
                        lblkamoku8.ForeColor = Color.Red
                    End If
                Case 9
                    lblkamoku9.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku9.ForeColor = Color.Blue
                    Else
                        lblkamoku9.ForeColor = Color.Red
                    End If
                Case 10
                    lblkamoku10.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku10.ForeColor = Color.Blue
                    Else
                        lblkamoku10.ForeColor = Color.Red
                    End If
                Case 11
                    lblkamoku11.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku11.ForeColor = Color.Blue
                    Else
                        lblkamoku11.ForeColor = Color.Red
                    End If
                Case 12
                    lblkamoku12.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku12.ForeColor = Color.Blue
                    Else
                        lblkamoku12.ForeColor = Color.Red
                    End If
                Case 13
                    lblkamoku13.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku13.ForeColor = Color.Blue
                    Else
                        lblkamoku13.ForeColor = Color.Red
                    End If
                Case 14
                    lblkamoku14.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku14.ForeColor = Color.Blue
                    Else
                        lblkamoku14.ForeColor = Color.Red
                    End If
                Case 15
                    lblkamoku15.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku15.ForeColor = Color.Blue
                    Else
                        lblkamoku15.ForeColor = Color.Red
                    End If
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Exits when another process of the same name is running. Otherwise it maximizes the form,
    ''' rescales it, clears the fields, and adds the owner name and fiscal year to the title bar.
    ''' </summary>
    Private Sub frmkensaku_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
      Dim hyoujishigatsu, hyoujidaigacho, hyoujisigacho As String


        Dim targetProcess() As Process 'プロセス処理
        Dim strProcess As String
        ' プロセス名を得る 
        strProcess = Process.GetCurrentProcess.ProcessName
        ' 同じプロセス名のプロセスがいくつ起動しているか調べる 
        targetProcess = Process.GetProcessesByName(strProcess)
        ' ２つ以上起動していればアプリケーションを終了する 
        If UBound(targetProcess) > 0 Then
            Me.Close()
            Me.Dispose()

            End
        End If


        ' The client size is read before and after maximizing so that kakudai gets both the old
        ' and the new width and height.
        maeheight = Me.ClientSize.Height
        maewidth = Me.ClientSize.Width
        WindowState = FormWindowState.Maximized


        goheight = Me.ClientSize.Height
        gowidth = Me.ClientSize.Width
        Me.Height = goheight
        Me.Width = gowidth

        kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)



        kesakuokikae(12, 0)
        ' kaisihi and kimatuhi are read as six digits: year, month and day, two characters each.
        ' For example "300401" becomes 平成30年04月01日.
        hyoujishigatsu = "平成" & Mid(kaidata.kaisihi, 1, 2) & "年" & Mid(kaidata.kaisihi, 3, 2) & "月" & Mid(kaidata.kaisihi, 5, 2) & "日"
        hyoujidaigacho = "平成" & Mid(kaidata.kimatuhi, 1, 2) & "年" & Mid(kaidata.kimatuhi, 3, 2) & "月" & Mid(kaidata.kimatuhi, 5, 2) & "日"
        ' With kata = 3 the title shows the representative's name under an individual-name label;
        ' otherwise it shows the trade name under a company-name label.
        If kata = 3 Then
            hyoujisigacho = "・・・ 【個人名：　" & Trim(kaidata.daihyousha) & " 】（事業年度：　" & hyoujishigatsu & "～" & hyoujidaigacho & "）"
        Else
            hyoujisigacho = "・・・ 【会社名：　" & Trim(kaidata.shogo) & " 】（事業年度：　" & hyoujishigatsu & "～" & hyoujidaigacho & "）"
        End If

        Me.Text = Me.Text & hyoujisigacho

        ' Putting focus on the month box runs kstukinyu_GotFocus, which resets the working record
        ' before the first entry.
        kstukinyu.Focus()

    End Sub
    ''' <summary>
    ''' Fills dummyhyouji with one 15-row page of the list for hyoukubun (0 sub-account, 1
    ''' counterparty, 2 description, 3 account, 4 tax class), then calls hyoujikoumoku. keycode 34
    ''' is Keys.PageDown and 33 is Keys.PageUp, and each moves the page by 15. Callers pass 0 to
    ''' redraw without scrolling. A scroll past either end beeps and keeps the page.
    ''' </summary>
    Public Sub hyousentaku(ByVal hyoukubun As Integer, ByVal keycode As Integer)
      Dim i As Integer, mojiretu As String

        Select Case (hyoukubun)
            Case 0 '補助
                lblhyoudai.Text = "補　助"
                lblkirikae.Text = ""
                Select Case (keycode)
                    Case 34 '15行さげる
                        ' In lists 0 to 2 the position counter is a zero-based offset, so the page
                        ' shows entries offset+1 to offset+15. Example with hojomax = 40: 0 goes
                        ' to 15, then 30; from 30, 45 is not below 40, so it beeps. Page 30 shows
                        ' 31 to 40 and blanks rows 11 to 15.
                        If hojono + 15 < hojomax Then
                            hojono = hojono + 15
                        Else
                            Beep()

                        End If
                    Case 33 '15行あげる
                        If hojono - 15 >= 0 Then
                            hojono = hojono - 15
                        Else
                            Beep()

                        End If

                End Select
                For i = 1 To 15
                    If hojono + i > hojomax Then
                        ' A blank row only clears its text; iro keeps its value from the previous
                        ' fill.
                        dummyhyouji(i).mei = Space(10)
                    Else
                        mojiretu = Mid(hyouhojo(hojono + i).mei, 1, 10)
                        dummyhyouji(i).iro = 1
                        ' Each row reads as "number(kana):name", with the name cut to 10
                        ' characters.
                        dummyhyouji(i).mei = Str(hojono + i) & "(" & hyouhojo(hojono + i).senkana & "):" & mojiretu
                    End If

                Next
                hyoujikoumoku()
            Case 1 '相手先
                lblhyoudai.Text = "相手先"
                lblkirikae.Text = "F.1=登録/F.9=切替"
                Select Case (keycode)
                    Case 34 '15行さげる
                        If aitesakino + 15 < aitesakimax Then
                            aitesakino = aitesakino + 15
                        Else
                            Beep()

                        End If
                    Case 33 '15行あげる
                        If aitesakino - 15 >= 0 Then
                            aitesakino = aitesakino - 15
                        Else
                            Beep()

                        End If

                End Select
                For i = 1 To 15
                    If aitesakino + i > aitesakimax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' Each visible row is looked up one at a time with mode 3 and read back
                        ' from dummyaitesaki. The list itself must already be loaded by the caller
                        ' with mode 1, as ksaitesakiban does on focus and on F9.
                        Call aitesakinyusen(3, aitesakino + i, 0)
                        mojiretu = Mid(dummyaitesaki.mei, 1, 10)
                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(aitesakino + i) & "(" & dummyaitesaki.senkana & "):" & mojiretu
                    End If

                Next
                hyoujikoumoku()
            Case 2 '摘要
                lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = "F.1=登録/F.9=切替"
                Select Case (keycode)
                    Case 34 '15行さげる
                        If tekiyouno + 15 < tekiyoumax Then
                            tekiyouno = tekiyouno + 15
                        Else
                            Beep()

                        End If
                    Case 33 '15行あげる
                        If tekiyouno - 15 >= 0 Then
                            tekiyouno = tekiyouno - 15
                        Else
                            Beep()

                        End If

                End Select
                For i = 1 To 15
                    If tekiyouno + i > tekiyoumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' Same per-row load as the counterparty list, into DescriptionBuffer.
                        Call tekiyounyusen(3, tekiyouno + i, 0)
                        mojiretu = Mid(DescriptionBuffer.mei, 1, 10)
                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(tekiyouno + i) & "(" & DescriptionBuffer.senkana & "):" & mojiretu
                    End If

                Next
                hyoujikoumoku()
            Case 3 '勘定科目
                lblhyoudai.Text = "勘定科目"
                lblkirikae.Text = "F.9=切替"
                Select Case (keycode)
                    Case 34 '15行さげる
                        ' The account list uses a one-based start index instead of an offset, so
                        ' the page shows kamokuno to kamokuno+14. Example with kamokumax = 40: 1
                        ' goes to 16, then 31; from 31, 46 is over 40, so it beeps. Page 31 shows
                        ' 31 to 40.
                        If kamokuno + 15 <= kamokumax Then
                            kamokuno = kamokuno + 15

                        Else
                            Beep()

                        End If
                    Case 33 '15行あげる
                        If kamokuno - 15 >= 1 Then
                            kamokuno = kamokuno - 15

                        Else
                            Beep()

                        End If

                End Select
                For i = 1 To 15
                    If kamokuno + i - 1 > kamokumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' Accounts whose kakunin is not 1 are drawn in red; every other list
                        ' always draws blue.
                        If hyoukamoku(kamokuno + i - 1).kakunin = 1 Then
                            dummyhyouji(i).iro = 1
                        Else
                            dummyhyouji(i).iro = 0
                        End If

                        mojiretu = hyoukamoku(kamokuno + i - 1).hyoukamomei
                        ' Account rows show the account code, not the list position, before the
                        ' name.
                        dummyhyouji(i).mei = Str(hyoukamoku(kamokuno + i - 1).kamokucode) & ":" & mojiretu
                    End If

                Next
                hyoujikoumoku()
            Case 4 '消費税区分
                lblhyoudai.Text = "消費税区分"
                lblkirikae.Text = ""
                Select Case (keycode)
                    Case 34 '15行さげる
                        ' The tax-class table has a fixed size of 35, so start positions run 1, 16
                        ' and 31. The last page shows 31 to 35 and five blank rows.
                        If shouhino + 15 <= 35 Then
                            shouhino = shouhino + 15
                        Else
                            Beep()

                        End If
                    Case 33 '15行あげる
                        If shouhino - 15 >= 1 Then
                            shouhino = shouhino - 15
                        Else
                            Beep()

                        End If

                End Select
                For i = 1 To 15
                    If shouhino + i - 1 > 35 Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        mojiretu = shouhizeikubun(shouhino + i - 1).shouhimei
                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(shouhizeikubun(shouhino + i - 1).shouhino) & ":" & mojiretu
                    End If

                Next
                hyoujikoumoku()

        End Select
    End Sub

    ''' <summary>
    ''' Shows the shared list on the account page it last showed; kamokuno is reset only by F9.
    ''' </summary>
    Private Sub kskarikamoku_GotFocus(sender As Object, e As System.EventArgs) Handles kskarikamoku.GotFocus
        kamokuhyou.Visible = True
        Select Case (kamokuflag)
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select

        Call hyousentaku(3, 0)
    End Sub

    Private Sub kskarikamoku_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles kskarikamoku.KeyDown
        Dim mojiretu As String = ""
        Dim i As Integer

        ' Keys.Left goes back to the day box.
        Select Case e.KeyCode
            Case Keys.Left
                kshinyu.Focus()
            ' F9 switches kamokuflag between 0 (all accounts) and 1 (selected accounts). It
            ' reloads the account table with kamokunyusen and returns to page 1.
            Case Keys.F9 '表示切替
                Select Case (kamokuflag)
                    Case 0
                        kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                Call kamokunyusen(1, 0, 0)
                kamokuno = 1
                Call hyousentaku(3, 0)
            Case Keys.PageUp, Keys.PageDown
                Call hyousentaku(3, e.KeyCode)
            ' Enter looks up the typed code in kamoku(1..216). The first match becomes
            ' senkarikamoku with kakunin = 1. Val turns non-numeric text into 0, so text such as
            ' "abc" finds only a code-0 entry, if there is one.
            Case Keys.Enter
                mojiretu = kskarikamoku.Text
                ' datashoki(8) runs before the search, and senkarikamoku is then either
                ' overwritten by a match or has kakunin cleared.
                Call datashoki(8)
                flag = 0
                For i = 1 To 216
                    If Val(mojiretu) = kamoku(i).kamokucode Then
                        senkarikamoku = kamoku(i)
                        senkarikamoku.kakunin = 1
                        kskarikamomei.Text = senkarikamoku.hyoukamomei
                        flag = 1
                        Exit For
                    End If
                Next
                ' With no match, the box and name are cleared and kakunin is set to 0.
                ' kesakuokikae then leaves the debit account out of kssiwake.
                If flag = 0 Then
                    kskarikamoku.Text = ""
                    kskarikamomei.Text = ""
                    senkarikamoku.kakunin = 0
                End If
                ' A matched account goes on to its tax class and then its sub-account. With no
                ' match, focus jumps straight to the credit account.
                If senkarikamoku.kakunin = 1 Then
                    kskarishou.Focus()
                Else
                    kskasikamoku.Focus()
                End If
        End Select
    End Sub

    Private Sub kskarikamoku_LostFocus(sender As Object, e As System.EventArgs) Handles kskarikamoku.LostFocus
        kamokuhyou.Visible = False
    End Sub
    ''' <summary>
    ''' Shows the sub-account list only when the debit account has sub-accounts (hojoflag not 0). It
    ''' loads that account's list with hojonyusen, which sets hojomax and hyouhojo, then shows the
    ''' first page. Otherwise focus passes on to the credit account.
    ''' </summary>
    Private Sub kskarihojo_GotFocus(sender As Object, e As System.EventArgs) Handles kskarihojo.GotFocus
        ' moji and mojihojo are set but not read.
        Dim moji, mojihojo As String

        moji = ""
        mojihojo = ""
        If senkarikamoku.hojoflag = 0 Then
            kskasikamoku.Focus()
            Exit Sub
        Else
            kamokuhyou.Visible = True
            Call hojonyusen(1, senkarikamoku.kamokucode, 0)
            hojono = 0
            Call hyousentaku(0, 0)
        End If

    End Sub

    Private Sub kskarihojo_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles kskarihojo.KeyDown
        Dim moji As String = ""

        Select Case e.KeyCode
            Case Keys.Left
                kskarishou.Focus()
            Case Keys.PageUp, Keys.PageDown
                Call hyousentaku(0, e.KeyCode)
            Case Keys.Enter
                moji = kskarihojo.Text
                ' Only numbers from 1 to hojomax pick an entry. For example, with hojomax = 12,
                ' "13" or "" clears the name and keeps the earlier sub-account on senkarikamoku.
                If Val(moji) >= 1 And Val(moji) <= hojomax Then
                    AuxiliaryBuffer = hyouhojo(Val(moji))
                    kskarihojomei.Text = AuxiliaryBuffer.hyouhomei
                    ' The box value goes into hojo and the table's own hojono goes into hojono, so
                    ' both identifiers are kept on the account.
                    senkarikamoku.hojo = kskarihojo.Value
                    senkarikamoku.hojono = AuxiliaryBuffer.hojono
                Else
                    kskarihojomei.Text = ""
                End If
                ' Focus moves to the credit account whether or not the number was valid.
                kskasikamoku.Focus()
        End Select
    End Sub

    Private Sub kskarihojo_LostFocus(sender As Object, e As System.EventArgs) Handles kskarihojo.LostFocus
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' hyoujiflag picks the side: 0 loads the counterparties of the debit account and 1 those of
    ''' the credit account. The list heading shows the first four characters of that account's name.
    ''' aitesakino is reset to 0, and since it is also passed as keycode, the list opens on its
    ''' first page without scrolling.
    ''' </summary>
    Private Sub ksaitesakiban_GotFocus(sender As Object, e As System.EventArgs) Handles ksaitesakiban.GotFocus
        kamokuhyou.Visible = True

        If hyoujiflag = 0 Then
            lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
            Call aitesakinyusen(1, Val(senkarikamoku.kamokucode), 0)
        Else
            lblkamo.Text = Mid(senkasikamoku.hyoukamomei, 1, 4)
            Call aitesakinyusen(1, Val(senkasikamoku.kamokucode), 0)
        End If

        aitesakino = 0
        Call hyousentaku(1, aitesakino)
    End Sub

    Private Sub ksaitesakiban_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ksaitesakiban.KeyDown
        Select Case e.KeyCode
            Case Keys.Left
                kskasikingaku.Focus()
            Case Keys.PageUp, Keys.PageDown
                Call hyousentaku(1, e.KeyCode)
            ' F9 switches to the other side's account, reloads that counterparty list and returns
            ' to the first page. The side chosen stays in hyoujiflag, so the description list
            ' opens on the same side.
            Case Keys.F9
                If hyoujiflag = 1 Then
                    hyoujiflag = 0
                Else
                    hyoujiflag = 1
                End If
                If hyoujiflag = 0 Then
                    lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
                    Call aitesakinyusen(1, Val(senkarikamoku.kamokucode), 0)
                Else
                    lblkamo.Text = Mid(senkasikamoku.hyoukamomei, 1, 4)
                    Call aitesakinyusen(1, Val(senkasikamoku.kamokucode), 0)
                End If


                aitesakino = 0
                Call hyousentaku(1, aitesakino)
            Case Keys.Enter
                ' Enter looks up the typed number with mode 3 and copies the trimmed name into the
                ' name box, where it can be edited before it is stored in ksaitesaki.
                Call aitesakinyusen(3, ksaitesakiban.Value, 0)
                ksaitesakimei.Text = Trim(dummyaitesaki.mei)
                ksaitesakimei.Focus()
        End Select
    End Sub

    Private Sub ksaitesakiban_LostFocus(sender As Object, e As System.EventArgs) Handles ksaitesakiban.LostFocus
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Works like the counterparty field, but the heading is taken from the account name text boxes
    ''' instead of the account records. Label5 shows the debit tax class stored so far.
    ''' </summary>
    Private Sub kstekiyouban_GotFocus(sender As Object, e As System.EventArgs) Handles kstekiyouban.GotFocus
        Label5.Text = kssiwake.karishouhino
        kamokuhyou.Visible = True

        If hyoujiflag = 0 Then
            lblkamo.Text = Mid(kskarikamomei.Text, 1, 4)
            Call tekiyounyusen(1, Val(senkarikamoku.kamokucode), 0)
        Else
            lblkamo.Text = Mid(kskasikamomei.Text, 1, 4)
            Call tekiyounyusen(1, Val(senkasikamoku.kamokucode), 0)
        End If

        tekiyouno = 0

        Call hyousentaku(2, 0)
    End Sub

    Private Sub kstekiyouban_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles kstekiyouban.KeyDown
        Select Case e.KeyCode
            Case Keys.Left
                ksaitesakimei.Focus()
            Case Keys.PageUp, Keys.PageDown
                Call hyousentaku(2, e.KeyCode)
            Case Keys.F9
                If hyoujiflag = 1 Then
                    hyoujiflag = 0
                Else
                    hyoujiflag = 1
                End If
                If hyoujiflag = 0 Then
                    lblkamo.Text = Mid(kskarikamomei.Text, 1, 4)
                    Call tekiyounyusen(1, Val(senkarikamoku.kamokucode), 0)
                Else
                    lblkamo.Text = Mid(kskasikamomei.Text, 1, 4)
                    Call tekiyounyusen(1, Val(senkasikamoku.kamokucode), 0)
                End If
                tekiyouno = 0
                Call hyousentaku(2, 0)
            ' The name looked up here can be edited in kstekiyoumei before Enter there runs the
            ' search.
            Case Keys.Enter
                Call tekiyounyusen(3, kstekiyouban.Value, 0)
                kstekiyoumei.Text = Trim(DescriptionBuffer.mei)
                kstekiyoumei.Focus()
        End Select
    End Sub

    Private Sub kstekiyouban_LostFocus(sender As Object, e As System.EventArgs) Handles kstekiyouban.LostFocus
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' The credit account box uses the same shared account list page and F9 display mode as the
    ''' debit box.
    ''' </summary>
    Private Sub kskasikamoku_GotFocus(sender As Object, e As System.EventArgs) Handles kskasikamoku.GotFocus
        kamokuhyou.Visible = True
        Select Case (kamokuflag)
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        Call hyousentaku(3, 0)
    End Sub

    Private Sub kskasikamoku_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles kskasikamoku.KeyDown
        Dim mojiretu As String = ""
        Dim i As Integer
        ' The key code is also kept in keykakuninflag for code outside this handler.
        keykakuninflag = e.KeyCode

        Select Case e.KeyCode
            ' Going back from the credit account lands on the debit sub-account only if the debit
            ' account has sub-accounts; otherwise it lands on the debit account.
            Case Keys.Left
                If senkarikamoku.hojoflag = 1 Then
                    kskarihojo.Focus()
                Else
                    kskarikamoku.Focus()
                End If
            Case Keys.F9 '表示切替
                Select Case (kamokuflag)
                    Case 0
                        kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                Call kamokunyusen(1, 0, 0)
                kamokuno = 1
                Call hyousentaku(3, 0)

            Case Keys.PageUp, Keys.PageDown
                Call hyousentaku(3, e.KeyCode)
            ' Same lookup as the debit account, filling senkasikamoku. With no match, focus skips
            ' the credit tax class and goes to the debit amount.
            Case Keys.Enter
                mojiretu = kskasikamoku.Text
                Call datashoki(9)
                flag = 0
                For i = 1 To 216
                    If Val(mojiretu) = kamoku(i).kamokucode Then
                        senkasikamoku = kamoku(i)
                        senkasikamoku.kakunin = 1
                        kskasikamomei.Text = senkasikamoku.hyoukamomei
                        flag = 1
                        Exit For
                    End If
                Next
                If flag = 0 Then
                    kskasikamoku.Text = ""
                    kskasikamomei.Text = ""
                    senkasikamoku.kakunin = 0
                End If
                If senkasikamoku.kakunin = 1 Then
                    kskasishou.Focus()
                Else
                    kskarikingaku.Focus()
                End If

        End Select
    End Sub

    Private Sub kskasikamoku_LostFocus(sender As Object, e As System.EventArgs) Handles kskasikamoku.LostFocus
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Same as the debit sub-account box, but it reads senkasikamoku, and with no sub-accounts
    ''' focus moves on to the debit amount.
    ''' </summary>
    Private Sub kskasihojo_GotFocus(sender As Object, e As System.EventArgs) Handles kskasihojo.GotFocus
        Dim moji, mojihojo As String
        moji = ""
        mojihojo = ""

        kamokuhyou.Visible = True
        If senkasikamoku.hojoflag = 0 Then
            kskarikingaku.Focus()
            Exit Sub
        Else
            kamokuhyou.Visible = True
            Call hojonyusen(1, senkasikamoku.kamokucode, 0)
            hojono = 0
            Call hyousentaku(0, 0)
        End If

    End Sub

    Private Sub kskasihojo_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles kskasihojo.KeyDown
        Dim moji As String = ""

        Select Case e.KeyCode
            Case Keys.Left
                kskasishou.Focus()
            Case Keys.PageUp, Keys.PageDown
                Call hyousentaku(0, e.KeyCode)
            Case Keys.Enter
                moji = kskasihojo.Text
                ' Same 1 to hojomax check as the debit side; either way, focus moves on to the
                ' debit amount.
                If Val(moji) >= 1 And Val(moji) <= hojomax Then
                    AuxiliaryBuffer = hyouhojo(Val(moji))
                    kskasihojomei.Text = AuxiliaryBuffer.hyouhomei
                    senkasikamoku.hojo = kskasihojo.Value
                    senkasikamoku.hojono = AuxiliaryBuffer.hojono
                Else
                    kskasihojomei.Text = ""
                End If
                kskarikingaku.Focus()
        End Select

    End Sub

    Private Sub kskasihojo_LostFocus(sender As Object, e As System.EventArgs) Handles kskasihojo.LostFocus
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Coming back to the month box starts a new search. kssiwake is reset from siwake, the side
    ''' goes back to debit, and both account picks are cleared, so no earlier picks leak into
    ''' kesakuokikae.
    ''' </summary>
    Private Sub kstukinyu_GotFocus(sender As Object, e As System.EventArgs) Handles kstukinyu.GotFocus
        Call datashoki(1)

        kssiwake = siwake
        hyoujiflag = 0

        senkarikamoku.kakunin = 0
        senkasikamoku.kakunin = 0

    End Sub


    ''' <summary>
    ''' Enter in the description name is the last step. It copies the form into kssiwake, runs the
    ''' search over temporary data (datahyooji = 0) or formal data (any other value), closes this
    ''' form, and shows frmnensiwa with the debit and credit totals.
    ''' </summary>
    Private Sub kstekiyoumei_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles kstekiyoumei.KeyDown
        Dim keyritan As String
        Select Case e.KeyCode
            Case Keys.PageUp
                kstekiyouban.Focus()
            Case Keys.Enter
                Label5.Text = kssiwake.karishouhino
                keyritan = ""
                ' kesakuokikae(13) must come before nensiwakenyusen so the search reads the values
                ' entered here, not the ones from the last reset.
                Call kesakuokikae(13, 0)
                Label5.Text = kssiwake.karishouhino
                Select Case (datahyooji)

                    Case 0 '一時データ
                        Call nensiwakenyusen(0, 0)
                    Case Else '正式データ
                        Call nensiwakenyusen(1, 0)


                End Select

                ' kensakuflag = 1 is set before the form closes, so code run from here on can tell
                ' that a search was made.
                kensakuflag = 1
                Label5.Text = kssiwake.karishouhino
                Me.Close()
                frmnensiwa.Visible = True
                frmnensiwa.tukinyu1.Focus()
                ' The totals karitoutal and kasitoutal are shown after siwakenyusen(0, 1) runs.
                Call siwakenyusen(0, 1)
                frmnensiwa.Textex1.Text = karitoutal
                frmnensiwa.Textex2.Text = kasitoutal

        End Select
    End Sub
    Private Sub kstekiyoumei_TextChanged(sender As System.Object, e As System.EventArgs) Handles kstekiyoumei.TextChanged

    End Sub

    Private Sub kstukinyu_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles kstukinyu.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                kshinyu.Focus()
        End Select
    End Sub

    Private Sub kshinyu_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles kshinyu.KeyDown
        Select Case e.KeyCode
            Case Keys.Left
                kstukinyu.Focus()

            Case Keys.Enter
                kskarikamoku.Focus()

        End Select
    End Sub

    ''' <summary>
    ''' The amount boxes keep the order debit then credit. Back from the credit amount goes to the
    ''' debit amount, and forward goes to the counterparty number.
    ''' </summary>
    Private Sub kskasikingaku_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles kskasikingaku.KeyDown
        Select Case e.KeyCode
            Case Keys.PageUp, Keys.Left
                kskarikingaku.Focus()
            Case Keys.Enter
                ksaitesakiban.Focus()
        End Select
    End Sub

    Private Sub ksaitesakimei_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ksaitesakimei.KeyDown
        Select Case e.KeyCode
            Case Keys.PageUp
                ksaitesakiban.Focus()
            Case Keys.Enter
                kstekiyouban.Focus()
        End Select

    End Sub

    ''' <summary>
    ''' Back from the debit amount lands on the credit sub-account if the credit account has one, or
    ''' else on the credit account. This matches the forward order account, tax class, sub-account.
    ''' </summary>
    Private Sub kskarikingaku_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles kskarikingaku.KeyDown
        Select Case e.KeyCode
            Case Keys.PageUp, Keys.Left
                If senkasikamoku.hojoflag = 1 Then
                    kskasihojo.Focus()
                Else
                    kskasikamoku.Focus()
                End If
            Case Keys.Enter
                kskasikingaku.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Skipped when no debit account was matched, so a tax class is only picked for a known
    ''' account. Otherwise it opens the tax list at start position 1 and shows the account's current
    ''' tax class through shouhikubunsentaku and the shouhibangou and shouhimei it leaves.
    ''' </summary>
    Private Sub kskarishou_GotFocus(sender As Object, e As System.EventArgs) Handles kskarishou.GotFocus

        Dim i As Integer
        If senkarikamoku.kakunin = 0 Then
            kskasikamoku.Focus()
            Exit Sub
        Else
            kamokuhyou.Visible = True
            shouhino = 1 'データ切り替え
            Call hyousentaku(4, 0)
            i = senkarikamoku.shouhino
            Call shouhikubunsentaku(i)

            kskarishou.Text = shouhibangou
            kskarishoumei.Text = shouhimei

        End If

    End Sub

    Private Sub kskarishou_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles kskarishou.KeyDown
        Dim moji As String, ganten As Integer

        moji = ""
        Select Case e.KeyCode
            Case Keys.Left
                kskarikamoku.Focus()
            Case Keys.PageUp, Keys.PageDown
                Call hyousentaku(4, e.KeyCode)
            Case Keys.Enter
                moji = kskarishou.Text
                ganten = Val(moji)
                ' Only numbers from 1 to 35 update the account's tax class and name. The record's
                ' karishouhino is still set from the raw text, so typing "40" stores 40 in
                ' kssiwake while the account keeps its old class.
                If ganten >= 1 And ganten <= 35 Then
                    shouhibangou = ganten

                    kskarishoumei.Text = shouhizeikubun(ganten).hyoumei

                    senkarikamoku.shouhino = shouhibangou
                    senkarikamoku.shouhimei = shouhizeikubun(ganten).hyoumei
                    ganten = senkarikamoku.shouhino
                End If
                moji = kskarishou.Text

                kssiwake.karishouhino = Val(Trim(moji))
                Label5.Text = kssiwake.karishouhino
                ' The tax class comes before the sub-account. Focus goes to the sub-account only
                ' when the account has them, and otherwise to the credit account.
                If senkarikamoku.hojoflag = 1 Then
                    kskarihojo.Focus()
                Else
                    kskasikamoku.Focus()
                End If
        End Select

    End Sub

    ''' <summary>
    ''' The credit tax class works like the debit one but uses senkasikamoku, and when no credit
    ''' account was matched it skips to the debit amount.
    ''' </summary>
    Private Sub kskasishou_GotFocus(sender As Object, e As System.EventArgs) Handles kskasishou.GotFocus

        Dim i As Integer
        ' Without a confirmed credit account, focus moves on to the debit amount.
        If senkasikamoku.kakunin = 0 Then
            kskarikingaku.Focus()
            Exit Sub
        Else
            kamokuhyou.Visible = True
            shouhino = 1 'データ切り替え
            Call hyousentaku(4, 0)
            i = senkasikamoku.shouhino
            Call shouhikubunsentaku(i)
            kskasishou.Text = shouhibangou
            kskasishoumei.Text = shouhimei

        End If

    End Sub

    Private Sub kskasishou_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles kskasishou.KeyDown
        Dim moji As String = "", ganten As Integer

        Select Case e.KeyCode
            Case Keys.Left
                kskasikamoku.Focus()
            Case Keys.PageUp, Keys.PageDown
                Call hyousentaku(4, e.KeyCode)
            Case Keys.Enter

                moji = kskasishou.Text
                ganten = Val(moji)
                ' Same 1 to 35 check as the debit side. kasishouhino is taken from the raw text
                ' after LTrim, whether or not the number was in range.
                If ganten >= 1 And ganten <= 35 Then
                    shouhibangou = ganten
                    kskasishoumei.Text = shouhizeikubun(ganten).hyoumei
                    senkasikamoku.shouhino = shouhibangou
                    senkasikamoku.shouhimei = shouhizeikubun(ganten).hyoumei
                End If
                moji = kskasishou.Text
                kssiwake.kasishouhino = Val(LTrim(moji))
                Label5.Text = kssiwake.karishouhino
                ' After the credit tax class comes the credit sub-account if there is one, or else
                ' the debit amount.
                If senkasikamoku.hojoflag = 1 Then
                    kskasihojo.Focus()
                Else
                    kskarikingaku.Focus()
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Both tax-class boxes hide the shared list when they lose focus, as every list field does.
    ''' </summary>
    Private Sub kskarishou_LostFocus(sender As Object, e As System.EventArgs) Handles kskarishou.LostFocus
        kamokuhyou.Visible = False
    End Sub

    Private Sub kskasishou_LostFocus(sender As Object, e As System.EventArgs) Handles kskasishou.LostFocus
        kamokuhyou.Visible = False
    End Sub
End Class
