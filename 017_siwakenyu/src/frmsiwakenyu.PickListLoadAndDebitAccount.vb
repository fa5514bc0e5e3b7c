' Drives the journal-entry form's pick list and its debit-account entry boxes. hyousentaku pages
' through one of five lists in steps of 15, fills the shared dummyhyouji buffer, and hands it to
' hyoujikoumoku, which copies the 15 rows onto labels. The load handler stops a second running
' copy, sizes the form, loads the master data and sets the starting page offsets that hyousentaku
' depends on. The debit-account box handlers show the list, page it, switch its filter, and look
' up the typed code before moving focus. The tax-box handler reuses the list for tax categories.
Option Strict Off
Option Explicit On

Partial Public Class frmsiwakenyu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the 15 rows of dummyhyouji onto lblkamoku1 to lblkamoku15, so a caller must fill all
    ''' 15 slots first. Slot i goes to the label numbered i.
    ''' </summary>
    Public Sub hyoujikoumoku()
        Dim i As Integer
        For i = 1 To 15
            Select Case i
                Case 1
                    lblkamoku1.Text = dummyhyouji(i).mei

                    ' An iro of 1 shows blue, and any other value shows red. The account list sets
                    ' 0 for rows whose kakunin is not 1, so those rows show red.
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku1.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku1.ForeColor = System.Drawing.Color.Red
                    End If
                Case 2
                    lblkamoku2.Text = dummyhyouji(i).mei

                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku2.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku2.ForeColor = System.Drawing.Color.Red
                    End If
                Case 3
                    lblkamoku3.Text = dummyhyouji(i).mei

                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku3.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku3.ForeColor = System.Drawing.Color.Red
                    End If
                Case 4
                    lblkamoku4.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku4.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku4.ForeColor = System.Drawing.Color.Red
                    End If
                Case 5
                    lblkamoku5.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku5.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku5.ForeColor = System.Drawing.Color.Red
                    End If
                Case 6
                    lblkamoku6.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku6.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku6.ForeColor = System.Drawing.Color.Red
                    End If
                Case 7
                    lblkamoku7.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku7.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku7.ForeColor = System.Drawing.Color.Red
                    End If
                Case 8
                    lblkamoku8.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku8.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku8.ForeColor = System.Drawing.Color.Red
                    End If
                Case 9
                    lblkamoku9.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku9.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku9.ForeColor = System.Drawing.Color.Red
                    End If
                Case 10
                    lblkamoku10.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku10.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku10.ForeColor = System.Drawing.Color.Red
                    End If
                Case 11
                    lblkamoku11.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku11.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku11.ForeColor = System.Drawing.Color.Red
                    End If
                Case 12
                    lblkamoku12.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku12.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku12.ForeColor = System.Drawing.Color.Red
                    End If
                Case 13
                    lblkamoku13.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku13.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku13.ForeColor = System.Drawing.Color.Red
                    End If

                Case 14
                    lblkamoku14.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku14.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku14.ForeColor = System.Drawing.Color.Red
                    End If
                Case 15
                    lblkamoku15.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku15.ForeColor = System.Drawing.Color.Blue
                    Else
                        lblkamoku15.ForeColor = System.Drawing.Color.Red
                    End If
            End Select
        Next
    End Sub
    ''' <summary>
    ''' kbn picks the list: 0 sub-entries, 1 counterparties, 2 descriptions, 3 accounts, 4 tax
    ''' categories. code is a key code, where PageDown (Keys.Next) or PageUp (Keys.Prior) moves the
    ''' page by 15 and any other value, such as 0, redraws the current page. Each list keeps its own
    ''' offset field, so the page is kept when the list is switched.
    ''' </summary>
    Public Sub hyousentaku(ByVal kbn As Integer, ByVal code As Integer)
        Dim hatumei As String
        Dim i As Integer
        Select Case kbn
            Case 0

                ' The sub-entry list has no function-key hints, so the hint label is cleared.
                lblhyoudai.Text = "補" & "　" & "助"
                lblkirikae.Text = ""

                Select Case code
                    Case System.Windows.Forms.Keys.Next
                        ' Lists 0 to 2 use a zero-based offset. With hojomax = 20, PageDown takes
                        ' hojono from 0 to 15. A second PageDown fails the check because 30 is not
                        ' below 20, so the program beeps and keeps the page.
                        If hojono + 15 < hojomax Then
                            hojono = hojono + 15
                        Else
                            Beep()
                        End If

                    Case System.Windows.Forms.Keys.Prior
                        If hojono - 15 >= 0 Then
                            hojono = hojono - 15
                        Else
                            Beep()
                        End If

                End Select
                For i = 1 To 15
                    ' Past the last entry the row text becomes ten spaces. For example, with
                    ' hojono = 15 and hojomax = 20, rows 6 to 15 go blank. iro is not set here, so
                    ' a blank row keeps its earlier colour.
                    If hojono + i > hojomax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' The name is cut to its first 10 characters. Str puts a leading space
                        ' before a positive number, so a row looks like " 16(kana):name".
                        hatumei = Mid(hyouhojo(hojono + i).mei, 1, 10)
                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(hojono + i) & "(" & hyouhojo(hojono + i).senkana & "):" & hatumei
                    End If
                Next i
                Call hyoujikoumoku()

            Case 1

                lblhyoudai.Text = "相手先"
                lblkirikae.Text = "F.1=登録/F.9=切替"
                Select Case code
                    Case System.Windows.Forms.Keys.Next
                        ' Counterparties page the same way as sub-entries, with a zero-based
                        ' aitesakino and a strict upper check against aitesakimax.
                        If aitesakino + 15 < aitesakimax Then
                            aitesakino = aitesakino + 15
                        Else
                            Beep()
                        End If

                    Case System.Windows.Forms.Keys.Prior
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
                        ' Mode 3 is called for each visible entry, and the row is then built from
                        ' dummyaitesaki, so the call is expected to leave that entry there.
                        aitesakinyusen(3, aitesakino + i, 0)
                        hatumei = Mid(dummyaitesaki.mei, 1, 10)

                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(aitesakino + i) & "(" & dummyaitesaki.senkana & "):" & hatumei
                    End If
                Next i
                Call hyoujikoumoku()

            Case 2
                lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = "F.1=登録/F.9=切替"
                Select Case code
                    Case System.Windows.Forms.Keys.Next
                        If tekiyouno + 15 < tekiyoumax Then
                            tekiyouno = tekiyouno + 15
                        Else
                            Beep()
                        End If

                    Case System.Windows.Forms.Keys.Prior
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

                        ' As with counterparties, the row text comes from DescriptionBuffer after
                        ' tekiyounyusen is called with mode 3 for the entry.
                        Call tekiyounyusen(3, tekiyouno + i, 0)
                        hatumei = Mid(DescriptionBuffer.mei, 1, 10)

                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(tekiyouno + i) & "(" & DescriptionBuffer.senkana & "):" & hatumei
                    End If
                Next i
                Call hyoujikoumoku()

            Case 3
                lblhyoudai.Text = "勘定科目"
                lblkirikae.Text = "F.9=切替"

                Select Case code
                    Case System.Windows.Forms.Keys.Next
                        ' Accounts use a one-based offset and a check that allows the last entry.
                        ' With kamokumax = 20, PageDown takes kamokuno from 1 to 16 because 16 <=
                        ' 20. PageUp beeps unless kamokuno is at least 16.
                        If kamokuno + 15 <= kamokumax Then
                            kamokuno = kamokuno + 15
                        Else
                            Beep()
                        End If

                    Case System.Windows.Forms.Keys.Prior
                        If kamokuno - 15 >= 1 Then
                            kamokuno = kamokuno - 15
                        Else
                            Beep()
                        End If

                End Select
                For i = 1 To 15
                    ' Row i shows entry kamokuno + i - 1. With kamokuno = 16 and kamokumax = 20,
                    ' row 6 points at 21 and goes blank.
                    If kamokuno + i - 1 > kamokumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' Entries with kakunin = 1 show blue and all others show red. Rows show
                        ' the account code instead of a running number.
                        If hyoukamoku(kamokuno + i - 1).kakunin = 1 Then
                            dummyhyouji(i).iro = 1
                        Else
                            dummyhyouji(i).iro = 0
                        End If
                        hatumei = hyoukamoku(kamokuno + i - 1).hyoukamomei
                        dummyhyouji(i).mei = Str(hyoukamoku(kamokuno + i - 1).kamokucode) & ":" & hatumei
                    End If
                Next i
                Call hyoujikoumoku()
            Case 4
                lblhyoudai.Text = "消費税区分"
                lblkirikae.Text = ""
                Select Case code
                    Case System.Windows.Forms.Keys.Next
                        ' The tax list has a fixed 35 entries. shouhino moves 1, 16, 31. From 31,
                        ' PageDown beeps because 46 > 35, and rows 1 to 5 show entries 31 to 35.
                        If shouhino + 15 <= 35 Then
                            shouhino = shouhino + 15
                        Else
                            Beep()
                        End If

                    Case System.Windows.Forms.Keys.Prior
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
                        hatumei = shouhizeikubun(shouhino + i - 1).shouhimei
                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(shouhizeikubun(shouhino + i - 1).shouhino) & ":" & hatumei
                    End If
                Next i
                hyoujikoumoku()

        End Select
    End Sub

    ''' <summary>
    ''' Runs once when the form opens. It enforces a single instance, maximizes and rescales the
    ''' form, loads the master data, sets the list offsets, and adds the owner name and fiscal
    ''' period to the title.
    ''' </summary>
    Private Sub frmsiwakenyu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim kikan1 As String
        Dim kikan2 As String
        Dim gennen As String
        Dim sabun As Long

        Dim proc As System.Diagnostics.Process()
        Dim Process1 As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
        Dim ProcessName1 As String = Process1.ProcessName
        proc = System.Diagnostics.Process.GetProcessesByName(ProcessName1)

        ' GetProcessesByName returns every process with this name, including this one. An upper
        ' bound above 0 means another copy is already running, so this copy closes and End stops
        ' the program.
        If UBound(proc) > 0 Then
            Me.Close()
            Me.Dispose()
            End
        End If
        '長さの設定
        maeheight = Me.ClientSize.Height
        maewidth = Me.ClientSize.Width

        ' The client size is read before and after maximizing, and kakudai receives both the old
        ' and the new width and height.
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        goheight = Me.ClientSize.Height
        gowidth = Me.ClientSize.Width
        Me.Height = goheight
        Me.Width = gowidth
        Call kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)
        Call drvkakunin()

        ' The loaders run before any list is shown. The account list starts on page 1 with
        ' kamokuflag = 1, the filtered view.
        Call datanyusen(4, 0)
        kamokuflag = 1
        kamokuno = 1
        Call kamokunyusen(2, 0, 0)
        Call kamokunyusen(1, 0, 0)
        Call hojonyusen(0, 0, 0)
        ' The starting offsets match hyousentaku's indexing: the tax list is one-based from 1,
        ' while counterparties and descriptions are zero-based from 0.
        shouhino = 1
        aitesakino = 0
        tekiyouno = 0

        Call datanyusen(5, 0)
        hyoujiflag = 0

        denhyoujiflag = 1
        Call dataokikae(0, 0)
        ' The start and end dates of the period are formatted by gennentukihi for the title.
        kikan1 = Trim(Str(kaidata.kaisihi))
        kikan1 = gennentukihi(kikan1)

        kikan2 = Trim(Str(kaidata.kimatuhi))
        kikan2 = gennentukihi(kikan2)

        ' When kata is 3, the title uses kaidata.daihyousha under the individual-name label.
        ' Otherwise it uses kaidata.shogo under the company-name label.
        If kata = 3 Then
            gennen = "・・・ 【個人名：　" & Trim(kaidata.daihyousha) & " 】（事業年度：　" & kikan1 & "～" & kikan2 & "）"
        Else
            gennen = "・・・ 【会社名：　" & Trim(kaidata.shogo) & " 】（事業年度：　" & kikan1 & "～" & kikan2 & "）"
        End If

        Me.Text = Me.Text & gennen
        kikan1 = kaidata.kaisihi
        kikan2 = Trim(tuki)

        sabun = Val(kikan1) * 100

        ' Entry starts in the tukinyu box.
        Me.tukinyu.Focus()
    End Sub

    'フォーカスが入った時に呼ばれます
    Private Sub karikamoku_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles karikamoku4.GotFocus, karikamoku5.GotFocus, karikamoku6.GotFocus, karikamoku3.GotFocus, karikamoku2.GotFocus, karikamoku1.GotFocus
        ' One handler serves all six debit-account boxes, so the row is found from the sender.
        Dim Text As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)

        Dim bangou As String
        Dim wk As String = ""
        ' The row number is the control name without its prefix, so karikamoku3 gives "3".
        bangou = Trim(Text.Name.Replace("karikamoku", ""))
        kamokuhyou.Visible = True
        ' The caption shows the current filter state: 1 is the filtered view and 0 shows all.
        Select Case kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        ' Code 0 matches neither paging key, so the account list is redrawn at its current page.
        hyousentaku(3, 0)
        ' genzaidatano records the active row for other handlers. Mode 0 of okikaekamoku is then
        ' applied to that row.
        genzaidatano = Val(bangou)
        Call okikaekamoku(1, 0, Val(bangou))
    End Sub
    'フォーカスがはずれた時に呼ばれます
    Private Sub karikamoku1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles karikamoku4.LostFocus, karikamoku5.LostFocus, karikamoku6.LostFocus, karikamoku3.LostFocus, karikamoku2.LostFocus, karikamoku1.LostFocus
        ' The list is shown only while a box in this group has focus.
        kamokuhyou.Visible = False
    End Sub
    ''' <summary>
    ''' Handles keys in the debit-account boxes: Left, F9, paging, numeric-keypad plus, Enter and
    ''' Escape.
    ''' </summary>
    Private Sub karikamoku_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles karikamoku4.KeyDown, karikamoku5.KeyDown, karikamoku6.KeyDown, karikamoku3.KeyDown, karikamoku2.KeyDown, karikamoku1.KeyDown
        Dim Text As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim bangou As String
        Dim passwd As String = ""
        Dim i As Integer

        bangou = Trim(Text.Name.Replace("karikamoku", ""))
        ' The last key pressed is kept in keykakuninflag for other handlers.
        keykakuninflag = e.KeyCode

        '左カーソル
        Select Case e.KeyCode

            ' Left arrow moves to the hinyu box on the same row.
            Case System.Windows.Forms.Keys.Left
                Select Case Val(bangou)
                    Case 1
                        Me.hinyu1.Focus()
                    Case 2
                        Me.hinyu2.Focus()
                    Case 3
                        Me.hinyu3.Focus()
                    Case 4
                        Me.hinyu4.Focus()
                    Case 5
                        Me.hinyu5.Focus()
                    Case 6
                        Me.hinyu6.Focus()

                End Select
                'F9 切替
            Case System.Windows.Forms.Keys.F9
                ' F9 toggles between the filtered view and all accounts. The list is reloaded and
                ' reset to entry 1, because the old offset may be past the end of the new list.
                Select Case kamokuflag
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
            ' PageUp and PageDown are passed on to page the account list.
            Case System.Windows.Forms.Keys.Next, System.Windows.Forms.Keys.Prior
                Call hyousentaku(3, e.KeyCode)
            Case System.Windows.Forms.Keys.Add
                ' For rows after the first, mode 1 of okikaekamoku runs before the lookup. After
                ' that, plus follows the same path as Enter.
                If Val(bangou) > 1 Then
                    Call okikaekamoku(1, 1, Val(bangou))
                End If

                Select Case Val(bangou)
                    Case 1
                        passwd = Me.karikamoku1.Text
                    Case 2
                        passwd = Me.karikamoku2.Text
                    Case 3
                        passwd = Me.karikamoku3.Text
                    Case 4
                        passwd = Me.karikamoku4.Text
                    Case 5
                        passwd = Me.karikamoku5.Text
                    Case 6
                        passwd = Me.karikamoku6.Text
                End Select

                ' flag is a form-level field, not a local. The loop checks table entries 1 to 216
                ' and stops at the first whose code equals the typed value.
                flag = 0
                For i = 1 To 216
                    ' Val gives 0 for empty or non-numeric text, so that input matches only an
                    ' entry whose code is 0.
                    If Val(passwd) = kamoku(i).kamokucode Then
                        senkarikamoku = kamoku(i)
                        Call okikaekamoku(1, 2, Val(bangou))
                        flag = 1
                        Exit For
                    End If
                Next i

                ' With no match, kakunin is set to 9 and mode 9 is applied. Focus then skips the
                ' tax box and goes to the credit-account box on the same row.
                If flag = 0 Then
                    senkarikamoku.kakunin = 9
                    Call okikaekamoku(1, 9, Val(bangou))
                    Select Case Val(bangou)
                        Case 1
                            Me.kasikamoku1.Focus()
                        Case 2
                            Me.kasikamoku2.Focus()
                        Case 3
                            Me.kasikamoku3.Focus()
                        Case 4
                            Me.kasikamoku4.Focus()
                        Case 5
                            Me.kasikamoku5.Focus()
                        Case 6
                            Me.kasikamoku6.Focus()
                    End Select
                Else
                    ' On a match, senkarikamoku has already been applied with mode 2, and focus
                    ' moves to the debit tax box on the same row.
                    Select Case Val(bangou)
                        Case 1
                            Me.karishou1.Focus()
                        Case 2
                            Me.karishou2.Focus()
                        Case 3
                            Me.karishou3.Focus()
                        Case 4
                            Me.karishou4.Focus()
                        Case 5
                            Me.karishou5.Focus()
                        Case 6
                            Me.karishou6.Focus()

                    End Select

                End If
                'エンターキー
            Case System.Windows.Forms.Keys.Enter
                Select Case Val(bangou)
                    Case 1
                        passwd = Me.karikamoku1.Text
                    Case 2
                        passwd = Me.karikamoku2.Text
                    Case 3
                        passwd = Me.karikamoku3.Text
                    Case 4
                        passwd = Me.karikamoku4.Text
                    Case 5
                        passwd = Me.karikamoku5.Text
                    Case 6
                        passwd = Me.karikamoku6.Text
                End Select

                ' Enter runs the same lookup as plus, without the earlier mode-1 step.
                flag = 0
                For i = 1 To 216
                    If Val(passwd) = kamoku(i).kamokucode Then
                        senkarikamoku = kamoku(i)
                        Call okikaekamoku(1, 2, Val(bangou))
                        flag = 1
                        Exit For
                    End If
                Next i
                If flag = 0 Then
                    senkarikamoku.kakunin = 9
                    Call okikaekamoku(1, 9, Val(bangou))
                    Select Case Val(bangou)
                        Case 1
                            Me.kasikamoku1.Focus()
                        Case 2
                            Me.kasikamoku2.Focus()
                        Case 3
                            Me.kasikamoku3.Focus()
                        Case 4
                            Me.kasikamoku4.Focus()
                        Case 5
                            Me.kasikamoku5.Focus()
                        Case 6
                            Me.kasikamoku6.Focus()
                    End Select
                Else
                    Select Case Val(bangou)
                        Case 1
                            Me.karishou1.Focus()
                        Case 2
                            Me.karishou2.Focus()
                        Case 3
                            Me.karishou3.Focus()
                        Case 4
                            Me.karishou4.Focus()
                        Case 5
                            Me.karishou5.Focus()
                        Case 6
                            Me.karishou6.Focus()

                    End Select

                End If
            ' Escape sends focus to Button3.
            Case System.Windows.Forms.Keys.Escape
                Button3.Focus()

        End Select
    End Sub
    'フォーカスが入った時に呼ばれます
    Private Sub karishou_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles karishou4.GotFocus, karishou5.GotFocus, karishou6.GotFocus, karishou3.GotFocus, karishou2.GotFocus, karishou1.GotFocus
        ' Opens the tax-category list for a debit row. When the chosen account differs from
        ' kamokuhenmae, it applies that account's default tax category.
        Dim Text As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)

        Dim bangou As String
        Dim code As String
        Dim value As Integer
        bangou = Trim(Text.Name.Replace("karishou", ""))
        code = Text.Text
        kamokuhyou.Visible = True
        ' Each entry into the box starts the tax list at its first page.
        shouhino = 1
        Call hyousentaku(4, 0)

        ' An empty box sets kamokuhenmae to 999. The comparison below then fails unless the chosen
        ' account's code is 999, so the default category is filled in.
        If code = "" Then
            kamokuhenmae = 999
        End If
        ' When the account matches kamokuhenmae, the typed category is left as it is.
        If kamokuhenmae = senkarikamoku.kamokucode Then
            value = Val(code)
        Else
            value = senkarikamoku.shouhino

            ' For a different account, its stored shouhino is selected and then applied to the row
            ' with mode 1 of okikaeshou.
            Call shouhikubunsentaku(value)

            Call okikaeshou(1, 1, Val(bangou))

        End If
        ' The row is recorded as current after the list and defaults have been set.
        genzaidatano = Val(bangou)
    End Sub


End Class
