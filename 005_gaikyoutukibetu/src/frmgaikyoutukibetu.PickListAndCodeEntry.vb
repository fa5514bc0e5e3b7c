' Edits two parallel sets of 24 account-code slots (gaitukibetu1 through the karakamokunyu boxes
' and gaitukibetu2 through the madekamokunyu boxes) with help from a 15-row pick list that pages
' through several master lists. Focusing a box shows the list and redraws the current page with
' hyousentaku, which fills the dummyhyouji rows; hyoujikoumoku then copies those rows into the 15
' labels. Pressing Enter looks the typed code up in kamoku, stores the match in the slot whose
' number comes from the box name, and refreshes every slot's code and name through dataokikae. The
' form shares its page offsets, kamokuflag, flag and senkamoku with code outside this class. Load
' must prepare the kamoku data and the saved mapping before the first box takes focus.
Partial Public Class frmgaikyoutukibetu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' a picks the list (0 to 4) and b is a key code: 39 (Keys.Right) moves one page of 15 forward,
    ''' 37 (Keys.Left) moves one page back, and any other value, such as 0, only redraws the current
    ''' page. When a move would leave the range, the offset stays as it is and a beep sounds.
    ''' </summary>
    Sub hyousentaku(ByVal a As Integer, ByVal b As Integer)
        Dim kanji As String

        Select Case a
            ' Cases 0 to 2 use a zero-based offset, so row i shows entry offset+i. With hojono=0
            ' and hojomax=20, Right gives 0+15<20, so hojono=15; rows 1 to 5 show entries 16 to 20
            ' and rows 6 to 15 are blanked. Pressing Right again tests 30<20, which fails, so it
            ' beeps.
            Case 0 '補助科目
                lblhyoudai.Text = "補　助" '表題
                Select Case b
                    Case 39 '右矢印
                        If hojono + 15 < hojomax Then
                            hojono = hojono + 15
                        Else
                            ' The strict "<" means that when the max is an exact multiple of 15,
                            ' the page that would be empty is never reached. For example, with a
                            ' max of 30 and an offset of 15, the test 30<30 fails.
                            Beep()
                        End If
                    Case 37 '左矢印
                        If hojono - 15 >= 0 Then
                            hojono = hojono - 15
                        Else
                            Beep()
                        End If
                    Case Else
                End Select
                ' Rows past the max get ten spaces so that text from the previous page does not
                ' remain. Only mei is reset; iro keeps whatever value the row last held, and
                ' hyoujikoumoku colours the label from it.
                For i = 1 To 15
                    If hojono + i > hojomax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' The row text is built from AuxiliaryBuffer right after this call, so
                        ' this call must fill it for entry hojono+i.
                        Call hojonyusen(3, hojono + i, tuki) '画面表示用にデータ読込み
                        kanji = Mid(AuxiliaryBuffer.mei, 1, 10) '補助科目名抽出
                        ' Str puts a leading space before non-negative numbers, and Mid caps the
                        ' name at 10 characters. Entry 16 gives " 16(" + senkana + "):" + the
                        ' first ten characters of the name.
                        dummyhyouji(i).mei = Str(hojono + i) + "(" + AuxiliaryBuffer.senkana + "):" + kanji '表示用に名前合成
                    End If
                Next
                Call hyoujikoumoku()

            Case 1   '相手先
                lblhyoudai.Text = "相手先"
                ' Only the 相手先 and 摘要 lists set this hint. The other lists leave lblkirikae with
                ' whatever text it already has.
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case b
                    Case 39 '右矢印
                        If aitesakino + 15 < aitesakimax Then
                            aitesakino = aitesakino + 15
                        Else
                            Beep()
                        End If
                    Case 37 '左矢印
                        If aitesakino - 15 >= 0 Then
                            aitesakino = aitesakino - 15
                        Else
                            Beep()
                        End If
                    Case Else
                End Select
                For i = 1 To 15
                    If aitesakino + i > aitesakimax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        Call aitesakinyusen(3, aitesakino + i, 0) '画面表示用にデータ読込み
                        kanji = Mid(dummyaitesaki.mei, 1, 10) '相手先名抽出
                        dummyhyouji(i).mei = Str(aitesakino + i) + "(" + dummyaitesaki.senkana + "):" + kanji '表示用に名前合成
                    End If
                Next
                Call hyoujikoumoku()

            Case 2   '摘要
                lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case b
                    Case 39 '右矢印
                        If tekiyouno + 15 < tekiyoumax Then
                            tekiyouno = tekiyouno + 15
                        Else
                            Beep()
                        End If
                    Case 37 '左矢印
                        If tekiyouno - 15 >= 0 Then
                            tekiyouno = tekiyouno - 15
                        Else
                            Beep()
                        End If
                    Case Else
                End Select
                For i = 1 To 15
                    If tekiyouno + i > tekiyoumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        Call tekiyounyusen(3, tekiyouno + i, 0) '画面表示用にデータ読込み
                        kanji = Mid(DescriptionBuffer.mei, 1, 10) '摘要名抽出
                        dummyhyouji(i).mei = Str(tekiyouno + i) + "(" + DescriptionBuffer.senkana + "):" + kanji '表示用に名前合成
                    End If
                Next
                Call hyoujikoumoku()

            ' The account list uses a one-based start index instead: row i shows
            ' hyoukamoku(kamokuno+i-1). That is why kamokuno is reset to 1, not 0, whenever the
            ' list starts over.
            Case 3 '科目
                lblhyoudai.Text = "勘定科目"
                Select Case b
                    Case 39 '右矢印
                        ' The test is "<=" because kamokuno points at the first row. With
                        ' kamokumax=40, the start moves 1 to 16 to 31, and rows 11 to 15 of that
                        ' last page are blank; the next Right tests 46<=40, which fails, so it
                        ' beeps.
                        If kamokuno + 15 <= kamokumax Then
                            kamokuno = kamokuno + 15
                        Else
                            Beep()
                        End If
                    Case 37 '左矢印
                        ' The lower bound is 1, so from 16 Left returns to 1, and from 1 it beeps.
                        If kamokuno - 15 >= 1 Then
                            kamokuno = kamokuno - 15
                        Else
                            Beep()
                        End If
                    Case Else
                End Select
                For i = 1 To 15
                    If kamokuno + i - 1 > kamokumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        '科目では、登録済または未登録で色分けしたい
                        If hyoukamoku(kamokuno + i - 1).kakunin = 1 Then
                            ' This is the only list that sets iro. A kakunin of 1 gives a blue
                            ' label in hyoujikoumoku, and any other value gives red.
                            dummyhyouji(i).iro = 1
                        Else
                            dummyhyouji(i).iro = 0
                        End If
                        kanji = hyoukamoku(kamokuno + i - 1).hyoukamomei '科目名抽出
                        dummyhyouji(i).mei = Str(hyoukamoku(kamokuno + i - 1).kamokucode) + ":" + kanji '表示用に名前合成
                    End If
                Next
                Call hyoujikoumoku()

            ' The 消費税区分 list has a fixed length of 23 and the same one-based paging as accounts.
            ' Starting at 1, Right gives 16 (16<=23), and that page shows entries 16 to 23 with
            ' rows 9 to 15 blank; another Right tests 31<=23, which fails, so it beeps.
            Case 4 'shouhizei/23
                lblhyoudai.Text = "消費税区分"
                Select Case b
                    Case 39 '右矢印
                        If shouhino + 15 <= 23 Then
                            shouhino = shouhino + 15
                        Else
                            Beep()
                        End If
                    Case 37 '左矢印
                        If shouhino - 15 >= 1 Then
                            shouhino = shouhino - 15
                        Else
                            Beep()
                        End If
                    Case Else
                End Select
                For i = 1 To 15
                    If shouhino + i - 1 > 23 Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        kanji = shouhizeikubun(shouhino + i - 1).shouhimei '科目名抽出
                        dummyhyouji(i).mei = Str(shouhizeikubun(shouhino + i - 1).shouhino) + ":" + kanji '表示用に名前合成
                    End If
                Next
                Call hyoujikoumoku()
        End Select
    End Sub
    ''' <summary>
    ''' Copies the 15 dummyhyouji rows into lblkamoku1 to lblkamoku15 in order. The Select maps the
    ''' loop index to the fixed label names. A row's iro of 1 paints blue and anything else paints
    ''' red.
    ''' </summary>
    Sub hyoujikoumoku()
        '表示
        For i = 1 To 15
            Select Case i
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
    ''' a chooses the action: 0 clears the five names, 1 copies the names into the name boxes, and 3
    ''' redraws all code slots. Any other value does nothing.
    ''' </summary>
    Private Sub dataokikae(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer, ByVal s As String)
        Dim i As Integer
        Select Case a
            Case 0
                gaikyouteigi.gaitukimei(1) = ""
                gaikyouteigi.gaitukimei(2) = ""
                gaikyouteigi.gaitukimei(3) = ""
                gaikyouteigi.gaitukimei(4) = ""
                gaikyouteigi.gaitukimei(5) = ""
            ' The count i runs over text boxes in the order of FlowLayoutPanel2.Controls, so the
            ' k-th text box there receives gaitukimei(k).
            Case 1
                i = 0
                For Each control As Windows.Forms.Control In FlowLayoutPanel2.Controls
                    If TypeOf control Is TextBox Then
                        i = i + 1
                        control.Text = gaikyouteigi.gaitukimei(i)
                    End If
                Next
            Case 3
                ' c is forced to 8 whatever the caller passes, so each side shows at most 8*3 = 24
                ' slots, matching the 24 boxes per side.
                c = 8
                Dim j As Integer
                j = 0
                i = 0
                For Each control As Windows.Forms.Control In FlowLayoutPanel3.Controls
                    If TypeOf control Is TextBox Then
                        ' The Tag splits the panel's text boxes into two sets. Tag 1 boxes take
                        ' gaitukibetu1 and tag 2 boxes take gaitukibetu2, each numbered by its own
                        ' counter in collection order. Slot positions therefore depend on the
                        ' order in which the controls were added to the panel.
                        Select Case control.Tag
                            Case 1
                                i = i + 1
                                Select Case i
                                    Case 1 To c * 3
                                        control.Text = gaikyouteigi.gaitukibetu1(i).kamokucode
                                    Case Else
                                        control.Text = ""
                                End Select
                            Case 2
                                j = j + 1
                                Select Case j
                                    Case 1 To c * 3
                                        control.Text = gaikyouteigi.gaitukibetu2(j).kamokucode
                                    Case Else
                                        control.Text = ""
                                End Select
                            ' Text boxes with any other tag are cleared on every redraw.
                            Case Else
                                control.Text = ""
                        End Select
                    End If
                Next
                ' The counters restart so that labels are numbered separately from the text boxes.
                ' The k-th label tagged 1 shows the name of gaitukibetu1(k). Labels with other
                ' tags are left untouched because there is no Case Else here.
                i = 0
                j = 0
                For Each control As Windows.Forms.Control In FlowLayoutPanel3.Controls
                    If TypeOf control Is Label Then
                        Select Case control.Tag
                            Case 1
                                i = i + 1
                                Select Case i
                                    Case 1 To c * 3 '24
                                        control.Text = gaikyouteigi.gaitukibetu1(i).hyoukamomei
                                    Case Else
                                        control.Text = ""
                                End Select
                            Case 2
                                j = j + 1
                                Select Case j
                                    Case 1 To c * 3 '24
                                        control.Text = gaikyouteigi.gaitukibetu2(j).hyoukamomei
                                    Case Else
                                        control.Text = ""
                                End Select
                        End Select
                    End If
                Next
        End Select
    End Sub


    ''' <summary>
    ''' Load stops a second copy of the program, scales the form to the maximised size, loads the
    ''' account list, restores the saved mapping and fills the screen before focus goes to the first
    ''' code box.
    ''' </summary>
    Private Sub frmgaikyoutukibetu_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim processName As String

        'ClientSize.Heightでもとのフォームの大きさを取得
        processName = Diagnostics.Process.GetCurrentProcess.ProcessName
        Dim processes As System.Diagnostics.Process() = _
        System.Diagnostics.Process.GetProcessesByName(processName)
        ' UBound greater than 0 means at least two processes share this program's name, so this
        ' copy closes and End terminates it.
        If UBound(processes) > 0 Then
            Me.Close()
            Me.Dispose()
            End
        End If

        ' The size before and after maximising is recorded so that kakudai can scale every control
        ' from the old client size to the new one.
        maeheight = Me.ClientSize.Height
        maewidth = Me.ClientSize.Width
        Me.WindowState = FormWindowState.Maximized
        goheight = Me.ClientSize.Height
        gowidth = Me.ClientSize.Width
        Me.Height = goheight
        Me.Width = gowidth
        Call kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)
        Call drvkakunin()

        '全ての科目を表示するよう設定
        Call kamokunyusen(2, 0, 0)
        ' kamokuflag starts at 1, which the focus handlers display as 選択表示. The flag is set
        ' between the two kamokunyusen calls so that the second call runs with it.
        kamokuflag = 1
        Call kamokunyusen(1, 0, 0)
        ' Account paging is one-based, so 1 is the first page.
        kamokuno = 1

        ' The order matters: the defaults are set first, and the saved mapping read next
        ' overwrites them.
        Call gaikyoudatasyoki(2)
        ' The mapping saved last replaces the defaults.
        Call gaikyounyusen(4, 0)
        ' Clearing the names before copying them means the name boxes in FlowLayoutPanel2 come up
        ' empty.
        Call dataokikae(0, 0, 0, "")
        Call dataokikae(1, 0, 0, "")
        ' This fills all 24 slots on each side with the mapping just loaded.
        Call dataokikae(3, 0, 0, "")
        karakamokunyu1.Focus() '最初の入力個所
    End Sub

    ''' <summary>
    ''' Every "from" box shares this handler. Gaining focus shows the pick list, shows the mode that
    ''' matches kamokuflag, and redraws the current account page without moving it (b=0).
    ''' </summary>
    Private Sub karakamokunyu1_GotFocus1(sender As Object, e As System.EventArgs) Handles karakamokunyu1.GotFocus, karakamokunyu2.GotFocus, karakamokunyu3.GotFocus, karakamokunyu4.GotFocus, karakamokunyu5.GotFocus, karakamokunyu6.GotFocus, karakamokunyu7.GotFocus, karakamokunyu8.GotFocus, karakamokunyu9.GotFocus, karakamokunyu10.GotFocus, karakamokunyu11.GotFocus, karakamokunyu12.GotFocus, karakamokunyu13.GotFocus, karakamokunyu14.GotFocus, karakamokunyu15.GotFocus, karakamokunyu16.GotFocus, karakamokunyu17.GotFocus, karakamokunyu18.GotFocus, karakamokunyu19.GotFocus, karakamokunyu20.GotFocus, karakamokunyu21.GotFocus, karakamokunyu22.GotFocus, karakamokunyu23.GotFocus, karakamokunyu24.GotFocus
        kamokuhyou.Visible = True
        Select Case kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        Call hyousentaku(3, 0)
    End Sub

    ''' <summary>
    ''' The slot number comes from the box name: "karakamokunyu12" becomes "12", which indexes
    ''' gaitukibetu1.
    ''' </summary>
    Private Sub karakamokunyu1_KeyDown1(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles karakamokunyu1.KeyDown, karakamokunyu2.KeyDown, karakamokunyu3.KeyDown, karakamokunyu4.KeyDown, karakamokunyu5.KeyDown, karakamokunyu6.KeyDown, karakamokunyu7.KeyDown, karakamokunyu8.KeyDown, karakamokunyu9.KeyDown, karakamokunyu10.KeyDown, karakamokunyu11.KeyDown, karakamokunyu12.KeyDown, karakamokunyu13.KeyDown, karakamokunyu14.KeyDown, karakamokunyu15.KeyDown, karakamokunyu16.KeyDown, karakamokunyu17.KeyDown, karakamokunyu18.KeyDown, karakamokunyu19.KeyDown, karakamokunyu20.KeyDown, karakamokunyu21.KeyDown, karakamokunyu22.KeyDown, karakamokunyu23.KeyDown, karakamokunyu24.KeyDown
        Dim t As TextBox = DirectCast(sender, TextBox)
        Dim m As String = Trim(t.Name.Replace("karakamokunyu", ""))
        Dim kamokukon As String = ""
        Select Case e.KeyCode

            ' F9 flips kamokuflag, has kamokunyusen(1, 0, 0) run with the new flag, and restarts
            ' the list at page 1, because the old offset may not fit the new list.
            Case Keys.F9 '切替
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

            ' Keys.Left and Keys.Right have the codes 37 and 39, which are the values hyousentaku
            ' tests for paging.
            Case Keys.Left, Keys.Right '＃
                Call hyousentaku(3, e.KeyCode) 'キーコードに応じ前後ページ表示

            Case Keys.Enter
                flag = 0
                ' Val reads leading digits only ("12ab" gives 12). An empty or non-numeric entry
                ' gives 0 and does nothing, so the slot keeps its current value.
                If Val(t.Text) = 0 Then

                Else
                    ' This is a linear search over kamoku(1 To 216) that stops at the first entry
                    ' with a matching code. flag records whether a match was found.
                    For i = 1 To 216
                        If Val(t.Text) = kamoku(i).kamokucode Then
                            senkamoku = kamoku(i)
                            flag = 1
                            Exit For
                        End If
                    Next
                    If flag = 1 Then
                        ' Only a matched code is stored, as a whole copy of the kamoku entry. If
                        ' no entry matches, the slot and the screen stay as they were.
                        gaikyouteigi.gaitukibetu1(Val(m)) = senkamoku
                        ' A full redraw of both sides shows the new code in its box and the new
                        ' name in its label.
                        Call dataokikae(3, 0, 0, "")
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Hides the pick list when a "from" box loses focus. The next box's GotFocus shows it again.
    ''' </summary>
    Private Sub karakamokunyu1_LostFocus1(sender As Object, e As System.EventArgs) Handles karakamokunyu1.LostFocus, karakamokunyu2.LostFocus, karakamokunyu3.LostFocus, karakamokunyu4.LostFocus, karakamokunyu5.LostFocus, karakamokunyu6.LostFocus, karakamokunyu7.LostFocus, karakamokunyu8.LostFocus, karakamokunyu9.LostFocus, karakamokunyu10.LostFocus, karakamokunyu11.LostFocus, karakamokunyu12.LostFocus, karakamokunyu13.LostFocus, karakamokunyu14.LostFocus, karakamokunyu15.LostFocus, karakamokunyu16.LostFocus, karakamokunyu17.LostFocus, karakamokunyu18.LostFocus, karakamokunyu19.LostFocus, karakamokunyu20.LostFocus, karakamokunyu21.LostFocus, karakamokunyu22.LostFocus, karakamokunyu23.LostFocus, karakamokunyu24.LostFocus

        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' This mirrors the "from" handler for the "to" boxes: it shows the list, shows the mode label
    ''' and redraws the current page.
    ''' </summary>
    Private Sub madekamokunyu1_GotFocus1(sender As Object, e As System.EventArgs) Handles madekamokunyu1.GotFocus, madekamokunyu2.GotFocus, madekamokunyu3.GotFocus, madekamokunyu4.GotFocus, madekamokunyu5.GotFocus, madekamokunyu6.GotFocus, madekamokunyu7.GotFocus, madekamokunyu8.GotFocus, madekamokunyu9.GotFocus, madekamokunyu11.GotFocus, madekamokunyu10.GotFocus, madekamokunyu12.GotFocus, madekamokunyu13.GotFocus, madekamokunyu14.GotFocus, madekamokunyu15.GotFocus, madekamokunyu16.GotFocus, madekamokunyu17.GotFocus, madekamokunyu18.GotFocus, madekamokunyu19.GotFocus, madekamokunyu20.GotFocus, madekamokunyu21.GotFocus, madekamokunyu22.GotFocus, madekamokunyu23.GotFocus, madekamokunyu24.GotFocus
        kamokuhyou.Visible = True
        Select Case kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        Call hyousentaku(3, 0)
    End Sub

    ''' <summary>
    ''' This works like the "from" handler, but the number taken from "madekamokunyu" indexes
    ''' gaitukibetu2 instead.
    ''' </summary>
    Private Sub madekamokunyu1_KeyDown1(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles madekamokunyu1.KeyDown, madekamokunyu2.KeyDown, madekamokunyu3.KeyDown, madekamokunyu4.KeyDown, madekamokunyu5.KeyDown, madekamokunyu6.KeyDown, madekamokunyu7.KeyDown, madekamokunyu8.KeyDown, madekamokunyu9.KeyDown, madekamokunyu11.KeyDown, madekamokunyu10.KeyDown, madekamokunyu12.KeyDown, madekamokunyu13.KeyDown, madekamokunyu14.KeyDown, madekamokunyu15.KeyDown, madekamokunyu16.KeyDown, madekamokunyu17.KeyDown, madekamokunyu18.KeyDown, madekamokunyu19.KeyDown, madekamokunyu20.KeyDown, madekamokunyu21.KeyDown, madekamokunyu22.KeyDown, madekamokunyu23.KeyDown, madekamokunyu24.KeyDown
        Dim t As TextBox = DirectCast(sender, TextBox)
        Dim m As String = Trim(t.Name.Replace("madekamokunyu", ""))
        Dim kamokukon As String = ""
        Select Case e.KeyCode

            Case Keys.F9 '切替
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

            Case Keys.Left, Keys.Right '＃
                Call hyousentaku(3, e.KeyCode) 'キーコードに応じ前後ページ表示

            Case Keys.Enter
                flag = 0
                If Val(t.Text) = 0 Then

                Else
                    For i = 1 To 216
                        If Val(t.Text) = kamoku(i).kamokucode Then
                            senkamoku = kamoku(i)
                            flag = 1
                            Exit For
                        End If
                    Next
                    If flag = 1 Then
                        ' A matched code goes into the "to" side slot with the same number as the
                        ' box.
                        gaikyouteigi.gaitukibetu2(Val(m)) = senkamoku
                        Call dataokikae(3, 0, 0, "")
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Hides the pick list when a "to" box loses focus.
    ''' </summary>
    Private Sub madekamokunyu1_LostFocus1(sender As Object, e As System.EventArgs) Handles madekamokunyu1.LostFocus, madekamokunyu2.LostFocus, madekamokunyu3.LostFocus, madekamokunyu4.LostFocus, madekamokunyu5.LostFocus, madekamokunyu6.LostFocus, madekamokunyu7.LostFocus, madekamokunyu8.LostFocus, madekamokunyu9.LostFocus, madekamokunyu11.LostFocus, madekamokunyu10.LostFocus, madekamokunyu12.LostFocus, madekamokunyu13.LostFocus, madekamokunyu14.LostFocus, madekamokunyu15.LostFocus, madekamokunyu16.LostFocus, madekamokunyu17.LostFocus, madekamokunyu18.LostFocus, madekamokunyu19.LostFocus, madekamokunyu20.LostFocus, madekamokunyu21.LostFocus, madekamokunyu22.LostFocus, madekamokunyu23.LostFocus, madekamokunyu24.LostFocus

        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Makes two gaikyounyusen calls in a fixed order and then ends the whole program with End, so
    ''' nothing after this handler runs.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Call gaikyounyusen(5, 0)
        Call gaikyounyusen(11, 0)
        End
    End Sub
End Class
