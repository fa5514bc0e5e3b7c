''' <summary>
''' Lets the user pick an account, plus a sub-account when the account needs one, then enter and
''' save 14 rows of debit and credit figures for the period chosen by zenflag. Focusing the account
''' or sub-account box shows a 15-row pick list, which hyousentaku builds into dummyhyouji and
''' hyoujikoumoku draws. Enter in the account box looks the code up in kamoku and copies the match
''' to senkamoku. zenzanteigi then loads rows into hyouzan, and dataokikae(1) copies them to the
''' karinyuN and kasinyuN boxes. Enter in those boxes writes figures back to hyouzan, and Button3
''' saves them through zenzanteigi. The handlers share flag, senkamoku, zenflag and the list
''' offsets.
''' </summary>
Public Class frmzenkizan
    ''' <summary>
    ''' Fills the form from shared state in one of two modes. Mode 0 relabels the month headings and
    ''' blanks every text box in FlowLayoutPanel1. Mode 1 copies the 14 rows of zenzanteigi.hyouzan
    ''' into the karinyuN/kasinyuN boxes, with box N taking index N-1. Any other value changes
    ''' nothing.
    ''' </summary>
    Sub dataokikae(ByVal a As Integer)
        Dim tmKI As Integer
        Dim ctl As Control
        Select Case a
            Case 0
                ' The starting month is the two characters at positions 3-4 of kaisihi's text
                ' form, so Val turns e.g. "04" into 4.
                tmKI = Val(Mid$(kaidata.kaisihi, 3, 2))
                For Each ctl In FlowLayoutPanel1.Controls
                    If TypeOf ctl Is Label Then
                        ' Labels are numbered in the panel's control order, so reordering the
                        ' panel's labels reorders the month headings. Tags 1 and 2 get fixed
                        ' captions and do not advance the month.
                        Select Case ctl.Tag
                            Case 1
                                ctl.Text = "期首"
                            Case 2
                                ctl.Text = "決算"
                            Case Else
                                ctl.Text = Trim(Str(tmKI))
                                ' The month wraps after 12: starting at 10, the untagged labels
                                ' read 10, 11, 12, 1, 2 and so on.
                                Select Case tmKI
                                    Case 12
                                        tmKI = 1
                                    Case Else
                                        tmKI = tmKI + 1
                                End Select
                        End Select
                    End If
                Next

                ' Clears the entry boxes so that no figures from a previously chosen account stay
                ' visible until dataokikae(1) refills them.
                For Each ctl In FlowLayoutPanel1.Controls
                    If TypeOf ctl Is TextBox Then
                        ctl.Text = ""
                    End If
                Next
            Case 1
                ' karinyu1_KeyDown and kasinyu1_KeyDown rely on this same box-to-index mapping,
                ' storing box N's figure into hyouzan(N-1).
                karinyu1.Text = zenzanteigi.hyouzan(0).karitukikei
                kasinyu1.Text = zenzanteigi.hyouzan(0).kasitukikei

                karinyu2.Text = zenzanteigi.hyouzan(1).karitukikei
                kasinyu2.Text = zenzanteigi.hyouzan(1).kasitukikei

                karinyu3.Text = zenzanteigi.hyouzan(2).karitukikei
                kasinyu3.Text = zenzanteigi.hyouzan(2).kasitukikei

                karinyu4.Text = zenzanteigi.hyouzan(3).karitukikei
                kasinyu4.Text = zenzanteigi.hyouzan(3).kasitukikei

                karinyu5.Text = zenzanteigi.hyouzan(4).karitukikei
                kasinyu5.Text = zenzanteigi.hyouzan(4).kasitukikei

                karinyu6.Text = zenzanteigi.hyouzan(5).karitukikei
                kasinyu6.Text = zenzanteigi.hyouzan(5).kasitukikei

                karinyu7.Text = zenzanteigi.hyouzan(6).karitukikei
                kasinyu7.Text = zenzanteigi.hyouzan(6).kasitukikei

                karinyu8.Text = zenzanteigi.hyouzan(7).karitukikei
                kasinyu8.Text = zenzanteigi.hyouzan(7).kasitukikei

                karinyu9.Text = zenzanteigi.hyouzan(8).karitukikei
                kasinyu9.Text = zenzanteigi.hyouzan(8).kasitukikei

                karinyu10.Text = zenzanteigi.hyouzan(9).karitukikei
                kasinyu10.Text = zenzanteigi.hyouzan(9).kasitukikei

                karinyu11.Text = zenzanteigi.hyouzan(10).karitukikei
                kasinyu11.Text = zenzanteigi.hyouzan(10).kasitukikei

                karinyu12.Text = zenzanteigi.hyouzan(11).karitukikei
                kasinyu12.Text = zenzanteigi.hyouzan(11).kasitukikei

                karinyu13.Text = zenzanteigi.hyouzan(12).karitukikei
                kasinyu13.Text = zenzanteigi.hyouzan(12).kasitukikei

                karinyu14.Text = zenzanteigi.hyouzan(13).karitukikei
                kasinyu14.Text = zenzanteigi.hyouzan(13).kasitukikei
        End Select
    End Sub

    ''' <summary>
    ''' Builds one 15-row page of the pick list for list kind a (0 sub-accounts, 3 accounts, 4 the
    ''' fixed 23-entry list, 1 and 2 the lists read through aitesakinyusen and tekiyounyusen) into
    ''' dummyhyouji, then draws it. b is a key code: 39 (Keys.Right) pages forward, 37 (Keys.Left)
    ''' pages back, and anything else, such as 0, redraws the current page.
    ''' </summary>
    Sub hyousentaku(ByVal a As Integer, ByVal b As Integer)
        Dim tanmei As String
        Dim c As Integer
        Select Case a
            Case 0
                lblhyoudai.Text = "補　助"
                Select Case b
                    Case 39
                        ' hojono is a zero-based offset, so the page shows entries hojono+1 to
                        ' hojono+15. With hojomax 40 and hojono 30, Right beeps because 45 is not
                        ' below 40, and rows 11 to 15 come out blank.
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
                For c = 1 To 15
                    ' Rows past the end get ten spaces, which overwrites text left over from a
                    ' fuller page.
                    If hojono + c > hojomax Then
                        dummyhyouji(c).mei = Space(10)
                    Else
                        tanmei = Mid$(hyouhojo(hojono + c).mei, 1, 10)
                        dummyhyouji(c).iro = 1
                        ' Each row shows the number, the senkana in brackets, then at most the
                        ' first 10 characters of the name.
                        dummyhyouji(c).mei = Str(hojono + c) & "(" & hyouhojo(hojono + c).senkana & "):" & tanmei
                    End If
                Next c

                hyoujikoumoku()
            Case 1
                lblhyoudai.Text = "相手先"
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case b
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
                For c = 1 To 15
                    If aitesakino + c > aitesakimax Then
                        dummyhyouji(c).mei = Space(10)
                    Else
                        ' aitesakinyusen fills dummyaitesaki, which the next two lines read, so
                        ' this call has to come first.
                        aitesakinyusen(3, aitesakino + c, 0)
                        tanmei = Mid$(dummyaitesaki.mei, 1, 10)
                        dummyhyouji(c).mei = Str(aitesakino + c) & "(" & dummyaitesaki.senkana & "):" & tanmei
                    End If
                Next c

                hyoujikoumoku()
            Case 2
                lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case b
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
                For c = 1 To 15
                    If tekiyouno + c > tekiyoumax Then
                        dummyhyouji(c).mei = Space(10)
                    Else
                        ' This call loads DescriptionBuffer, so it must run before the name is read on
                        ' the next line.
                        tekiyounyusen(3, tekiyouno + c, 0)
                        tanmei = Mid$(DescriptionBuffer.mei, 1, 10)
                        dummyhyouji(c).mei = Str(tekiyouno + c) & "(" & DescriptionBuffer.senkana & "):" & tanmei
                    End If
                Next c

                hyoujikoumoku()
            Case 3
                lblhyoudai.Text = "勘定科目"
                Select Case b
                    Case 39
                        ' Accounts are paged from a one-based start: the page shows kamokuno to
                        ' kamokuno+14, and Right is allowed while the next start still exists.
                        ' With kamokumax 40 the starts are 1, 16 and 31, and the last page blanks
                        ' rows 11 to 15.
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
                For c = 1 To 15
                    If kamokuno + c - 1 > kamokumax Then
                        dummyhyouji(c).mei = Space(10)
                    Else
                        ' kakunin 1 sets iro 1, which hyoujikoumoku draws in blue; any other value
                        ' is drawn in red.
                        If hyoukamoku(kamokuno + c - 1).kakunin = 1 Then
                            dummyhyouji(c).iro = 1
                        Else
                            dummyhyouji(c).iro = 0
                        End If

                        tanmei = hyoukamoku(kamokuno + c - 1).hyoukamomei
                        dummyhyouji(c).mei = Str(hyoukamoku(kamokuno + c - 1).kamokucode) & ":" & tanmei
                    End If
                Next c

                hyoujikoumoku()
            Case 4
                lblhyoudai.Text = "消費税区分"
                Select Case b
                    Case 39
                        ' The list is fixed at 23 entries, so only two pages exist, starting at 1
                        ' and 16. The second page shows entries 16 to 23 followed by seven blank
                        ' rows.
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

                For c = 1 To 15
                    If shouhino + c - 1 > 23 Then
                        dummyhyouji(c).mei = Space(10)
                    Else
                        tanmei = shouhizeikubun(shouhino + c - 1).shouhimei
                        dummyhyouji(c).mei = Str(shouhizeikubun(shouhino + c - 1).shouhino) & ":" & tanmei
                    End If
                Next c

                hyoujikoumoku()
        End Select
    End Sub

    ''' <summary>
    ''' Copies dummyhyouji rows 1 to 15 onto lblkamoku1 to lblkamoku15, colouring a row blue when
    ''' iro is 1 and red otherwise. The Select maps the loop counter to the matching label.
    ''' </summary>
    Sub hyoujikoumoku()
        Dim ct As Integer
        For ct = 1 To 15
            Select Case ct
                Case 1
                    lblkamoku1.Text = dummyhyouji(ct).mei
                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku1.ForeColor = Color.Blue
                    Else
                        lblkamoku1.ForeColor = Color.Red
                    End If
                Case 2
                    lblkamoku2.Text = dummyhyouji(ct).mei
                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku2.ForeColor = Color.Blue
                    Else
                        lblkamoku2.ForeColor = Color.Red
                    End If
                Case 3
                    lblkamoku3.Text = dummyhyouji(ct).mei
                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku3.ForeColor = Color.Blue
                    Else
                        lblkamoku3.ForeColor = Color.Red
                    End If
                Case 4
                    lblkamoku4.Text = dummyhyouji(ct).mei

                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku4.ForeColor = Color.Blue
                    Else
                        lblkamoku4.ForeColor = Color.Red
                    End If
                Case 5
                    lblkamoku5.Text = dummyhyouji(ct).mei

                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku5.ForeColor = Color.Blue
                    Else
                        lblkamoku5.ForeColor = Color.Red
                    End If
                Case 6
                    lblkamoku6.Text = dummyhyouji(ct).mei

                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku6.ForeColor = Color.Blue
                    Else
                        lblkamoku6.ForeColor = Color.Red
                    End If
                Case 7
                    lblkamoku7.Text = dummyhyouji(ct).mei

                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku7.ForeColor = Color.Blue
                    Else
                        lblkamoku7.ForeColor = Color.Red
                    End If
                Case 8
                    lblkamoku8.Text = dummyhyouji(ct).mei

                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku8.ForeColor = Color.Blue
                    Else
                        lblkamoku8.ForeColor = Color.Red
                    End If
                Case 9
                    lblkamoku9.Text = dummyhyouji(ct).mei
                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku9.ForeColor = Color.Blue
                    Else
                        lblkamoku9.ForeColor = Color.Red
                    End If
                Case 10
                    lblkamoku10.Text = dummyhyouji(ct).mei
                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku10.ForeColor = Color.Blue
                    Else
                        lblkamoku10.ForeColor = Color.Red
                    End If
                Case 11
                    lblkamoku11.Text = dummyhyouji(ct).mei
                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku11.ForeColor = Color.Blue
                    Else
                        lblkamoku11.ForeColor = Color.Red
                    End If
                Case 12
                    lblkamoku12.Text = dummyhyouji(ct).mei
                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku12.ForeColor = Color.Blue
                    Else
                        lblkamoku12.ForeColor = Color.Red
                    End If
                Case 13
                    lblkamoku13.Text = dummyhyouji(ct).mei
                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku13.ForeColor = Color.Blue
                    Else
                        lblkamoku13.ForeColor = Color.Red
                    End If
                Case 14
                    lblkamoku14.Text = dummyhyouji(ct).mei
                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku14.ForeColor = Color.Blue
                    Else
                        lblkamoku14.ForeColor = Color.Red
                    End If
                Case 15
                    lblkamoku15.Text = dummyhyouji(ct).mei
                    If dummyhyouji(ct).iro = 1 Then
                        lblkamoku15.ForeColor = Color.Blue
                    Else
                        lblkamoku15.ForeColor = Color.Red
                    End If
            End Select
        Next ct
    End Sub

    ''' <summary>
    ''' Startup runs in a fixed order: single-instance check, window scaling, data loading, offset
    ''' resets, then the title and the initial focus.
    ''' </summary>
    Private Sub frmzenkizan_Load1(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim processName As String = Process.GetCurrentProcess.ProcessName
        Dim processes() As Process = Process.GetProcessesByName(processName)

        ' GetProcessesByName includes this process, so an upper bound above 0 means another copy
        ' is running. This copy then closes, and End stops it before any data is loaded.
        If UBound(processes) > 0 Then
            Me.Close()
            Me.Dispose()
            End
        End If

        ' The size before maximising is kept so that kakudai receives both the old and the new
        ' client sizes.
        maeheight = ClientSize.Height
        maewidth = ClientSize.Width

        WindowState = FormWindowState.Maximized
        goheight = ClientSize.Height
        gowidth = ClientSize.Width
        Me.Height = goheight
        Me.Width = gowidth

        kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)

        drvkakunin()
        datanyusen(4, 0)

        kamokuflag = 1
        kamokuno = 1

        ' kamokuzankousin and hojozankousin are each called only after the matching
        ' kamokunyusen/hojonyusen and siwakenyusen calls above them, so this order has to be kept.
        kamokunyusen(2, 0, 0)
        kamokunyusen(1, 0, 0)
        hojonyusen(0, 0, 0)
        kamokunyusen(31, 0, 0)
        siwakenyusen(31, 0)
        kamokuzankousin()


        hojonyusen(31, 0, 0)
        siwakenyusen(54, 0)
        hojozankousin()


        ' shouhino and kamokuno are one-based starts, while aitesakino and tekiyouno are
        ' zero-based offsets, matching the bounds checks in hyousentaku.
        shouhino = 1
        aitesakino = 0
        tekiyouno = 0

        datanyusen(5, 0)

        ' zenflag 0 is the period that Button1 selects; Button2 switches it to 1.
        zenflag = 0

        suikamokunyu.Text = ""
        suikamokumei.Text = ""
        Dim tenormaidat As String
        Dim gennengetu As String
        Dim gennengetu1 As String
        Dim gennengetu2 As String

        ' The title gets the business period from kaisihi to kimatuhi, each turned to text by
        ' gennentukihi. When kata is 3 it shows daihyousha in place of shogo.
        tenormaidat = Trim(Str(kaidata.kaisihi))
        gennengetu1 = gennentukihi(tenormaidat)
        tenormaidat = Trim(Str(kaidata.kimatuhi))
        gennengetu2 = gennentukihi(tenormaidat)

        If kata = 3 Then
            gennengetu = "・・・ 【個人名：　" & Trim(kaidata.daihyousha) & " 】（事業年度：　" & gennengetu1 & "～" & gennengetu2 & "）"
        Else
            gennengetu = "・・・ 【会社名：　" & Trim(kaidata.shogo) & " 】（事業年度：　" & gennengetu1 & "～" & gennengetu2 & "）"
        End If
        Me.Text = Me.Text + gennengetu


        ' Focusing the account box fires suikamokunyu_GotFocus, which shows the account list and
        ' clears the entry grid.
        suikamokunyu.Focus()
    End Sub

    ''' <summary>
    ''' Each time the account box gains focus, dataokikae(0) resets the grid and the account list is
    ''' redrawn at the current kamokuno page. The caption follows kamokuflag.
    ''' </summary>
    Private Sub suikamokunyu_GotFocus(sender As Object, e As EventArgs) Handles suikamokunyu.GotFocus
        kamokuhyou.Visible = True
        dataokikae(0)
        Select Case kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        hyousentaku(3, 0)
    End Sub

    ''' <summary>
    ''' F9 toggles kamokuflag between 0 and 1 and reloads the account list from page 1. Left and
    ''' Right page the list, and Enter looks up the typed code.
    ''' </summary>
    Private Sub suikamokunyu_KeyDown(sender As Object, e As KeyEventArgs) Handles suikamokunyu.KeyDown
        Dim Nyury As String = ""
        Dim kensaku As Integer

        Select Case e.KeyCode
            Case Keys.F9
                Select Case kamokuflag
                    Case 0
                        kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                kamokunyusen(1, 0, 0)
                kamokuno = 1
                hyousentaku(3, 0)
            Case Keys.Left, Keys.Right
                hyousentaku(3, e.KeyCode)
            Case Keys.Enter
                flag = 0
                ' Linear search over kamoku(1..216). The first entry with a matching kamokucode
                ' wins, so duplicate codes resolve to the lowest index. flag is shared state that
                ' Button1_Click checks before loading or writing.
                For kensaku = 1 To 216
                    If Val(suikamokunyu.Value) = kamoku(kensaku).kamokucode Then
                        suikamokumei.Text = kamoku(kensaku).kamokumei
                        senkamoku = kamoku(kensaku)
                        flag = 1
                        Exit For
                    End If
                Next
                ' With no match the name is cleared and flag stays 0, so the buttons will neither
                ' load nor write.
                If flag = 0 Then
                    suikamokumei.Text = ""
                    Beep()
                    Exit Select
                End If
                ' Accounts with hojoflag 1 need a sub-account first, so their rows are loaded in
                ' suihojonyu_KeyDown1 instead of here.
                If senkamoku.hojoflag = 1 Then
                    suihojonyu.Focus()
                Else
                    suihojonyu.Text = 0

                    ' flag is always 1 at this point, because the no-match case has already left
                    ' the Select, so the load always runs on this branch.
                    If flag = 1 Then
                        zenzanteigi.zenzanyomikomi(zenflag)
                        dataokikae(1)
                    End If
                    karinyu1.Focus()
                End If
        End Select
    End Sub

    Private Sub suikamokunyu_LostFocus(sender As Object, e As EventArgs) Handles suikamokunyu.LostFocus
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Loads the sub-account list for the selected account's kamokucode and shows its first page
    ''' from offset 0.
    ''' </summary>
    Private Sub suihojonyu_GotFocus1(sender As Object, e As EventArgs) Handles suihojonyu.GotFocus
        kamokuhyou.Visible = True
        hojonyusen(1, senkamoku.kamokucode, 0)
        hojono = 0
        hyousentaku(0, 0)
        Dim mokunyu As String
        mokunyu = suihojonyu.Text
        If Val(mokunyu) >= 1 Then
            hojonyusen(9, dummykarihojono(0), AuxiliaryBuffer.hojo)
        End If

    End Sub

    ''' <summary>
    ''' On Enter, the typed number picks hyouhojo at that index; a number outside 1..hojomax falls
    ''' back to entry 1. Its hojono goes into senkamoku, then hozanyomikomi loads the rows, which
    ''' are shown before focus moves to the first debit box. Unlike the account path, no zenflag is
    ''' passed.
    ''' </summary>
    Private Sub suihojonyu_KeyDown1(sender As Object, e As KeyEventArgs) Handles suihojonyu.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If Val(suihojonyu.Value) >= 1 And Val(suihojonyu.Value) <= hojomax Then
                    suihojomei.Text = Mid$(hyouhojo(Val(suihojonyu.Value)).mei, 1, 10)
                    senkamoku.hojono = hyouhojo(Val(suihojonyu.Value)).hojono
                Else
                    suihojonyu.Value = 1
                    suihojomei.Text = Mid$(hyouhojo(Val(suihojonyu.Value)).mei, 1, 10)
                    senkamoku.hojono = hyouhojo(Val(suihojonyu.Value)).hojono

                End If

                zenzanteigi.hozanyomikomi()

                dataokikae(1)
                karinyu1.Focus()
        End Select

    End Sub

    Private Sub suihojonyu_LostFocus(sender As Object, e As EventArgs) Handles suihojonyu.LostFocus
        kamokuhyou.Visible = False

    End Sub

    ''' <summary>
    ''' Shared by Button1 to Button5: the digits left after removing "Button" from the clicked
    ''' control's name choose the action, e.g. Button3 gives 3. Renaming a button therefore changes
    ''' what it does.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button5.Click, Button4.Click, Button3.Click, Button2.Click, Button1.Click
        Dim studat As String
        Dim bt As Button
        Dim ct As Integer
        bt = sender
        studat = Trim(bt.Name.Replace("Button", ""))
        Dim num As Double
        num = Val(studat)
        Select Case num
            Case 1
                ' Switching the period reloads the grid only when an account has been found (flag
                ' 1); otherwise only the caption changes.
                zenflag = 0
                Label15.Text = "前期　発生額入力"
                If flag = 1 Then
                    zenzanteigi.zenzanyomikomi(zenflag)
                    dataokikae(1)
                End If
                suikamokunyu.Focus()
            Case 2
                zenflag = 1
                Label15.Text = "前々期　発生額入力"
                If flag = 1 Then
                    zenzanteigi.zenzanyomikomi(zenflag)
                    dataokikae(1)
                End If
                suikamokunyu.Focus()
            Case 3
                ' Writing needs a found account; without one, focus just returns to the account
                ' box.
                If flag = 0 Then
                    suikamokunyu.Focus()
                    Exit Select
                End If
                ' All 14 rows are stamped with the selected kamokuno and hojono and have kingaku
                ' set to 0 before the write. The debit and credit figures are whatever the KeyDown
                ' handlers stored.
                For ct = 0 To 13
                    zenzanteigi.hyouzan(ct).kamokuno = senkamoku.kamokuno
                    zenzanteigi.hyouzan(ct).hojono = senkamoku.hojono
                    zenzanteigi.hyouzan(ct).kingaku = 0
                Next ct

                ' A hojono of 1 or more writes through hozankakikomi, which takes no period
                ' argument; otherwise zenzankakikomi writes for the current zenflag.
                If senkamoku.hojono >= 1 Then
                    zenzanteigi.hozankakikomi()
                Else
                    zenzanteigi.zenzankakikomi(zenflag)

                End If
                suikamokunyu.Focus()
            Case 4
                suikamokunyu.Focus()
            Case 5

                ' Runs kamokunyusen(3) and then zenzankousin for the current zenflag, after which
                ' End stops the whole application at once.
                kamokunyusen(3, 0, 0)

                zenzanteigi.zenzankousin(zenflag)
                End


        End Select

    End Sub
    ''' <summary>
    ''' Stores a debit figure into hyouzan only when Enter is pressed, so a box edited and left
    ''' without Enter is not copied. The row comes from the name, with karinyu3 giving index 2.
    ''' Commas are removed before Val, so "1,234" becomes 1234. Val reads up to the first
    ''' non-numeric character and gives 0 for text without a leading number.
    ''' </summary>
    Private Sub karinyu1_KeyDown(sender As Object, e As KeyEventArgs) Handles karinyu14.KeyDown, karinyu13.KeyDown, karinyu12.KeyDown, karinyu11.KeyDown, karinyu10.KeyDown, karinyu9.KeyDown, karinyu8.KeyDown, karinyu7.KeyDown, karinyu6.KeyDown, karinyu5.KeyDown, karinyu4.KeyDown, karinyu3.KeyDown, karinyu2.KeyDown, karinyu1.KeyDown

        Dim tb As TextBox
        tb = sender
        Dim studat As String
        studat = Trim(tb.Name.Replace("karinyu", ""))
        Dim num As Integer
        Dim naiyou As String

        naiyou = tb.Text
        Select Case e.KeyCode
            Case Keys.Enter
                num = Val(studat) - 1

                zenzanteigi.hyouzan(num).karitukikei = Val(naiyou.Replace(",", ""))


        End Select
    End Sub


    ''' <summary>
    ''' Credit counterpart of karinyu1_KeyDown: it stores into kasitukikei with the same
    ''' name-to-index rule, comma removal and Enter-only trigger.
    ''' </summary>
    Private Sub kasinyu1_KeyDown(sender As Object, e As KeyEventArgs) Handles kasinyu14.KeyDown, kasinyu13.KeyDown, kasinyu12.KeyDown, kasinyu11.KeyDown, kasinyu10.KeyDown, kasinyu9.KeyDown, kasinyu8.KeyDown, kasinyu7.KeyDown, kasinyu6.KeyDown, kasinyu5.KeyDown, kasinyu4.KeyDown, kasinyu3.KeyDown, kasinyu2.KeyDown, kasinyu1.KeyDown
        Dim tb As TextBox
        tb = sender
        Dim studat As String
        studat = Trim(tb.Name.Replace("kasinyu", ""))
        Dim num As Integer
        Dim naiyou As String

        naiyou = tb.Text
        Select Case e.KeyCode
            Case Keys.Enter

                num = Val(studat) - 1

                zenzanteigi.hyouzan(num).kasitukikei = Val(naiyou.Replace(",", ""))


        End Select
    End Sub


    ''' <summary>
    ''' The body is empty, so text changes in the account box do nothing; the lookup happens only on
    ''' Enter in suikamokunyu_KeyDown.
    ''' </summary>
    Private Sub suikamokunyu_TextChanged(sender As Object, e As EventArgs) Handles suikamokunyu.TextChanged

    End Sub
End Class
