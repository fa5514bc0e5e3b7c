' Lets the user attach account records, by code, to the subject slots of a caption page; it shows
' and edits page 3 of four caption pages. There are two parallel sets of 27 entry boxes,
' karakamokunyu and madekamokunyu, stored in gaikyouteigi.gaikamoku1 and gaikamoku2 respectively.
' Load fills the caption table and then draws the page through dataokikae. Pressing Enter in a box
' looks up the typed code in DataTeigi.kamoku, copies the match into the slot at the page offset
' plus the box number, and calls dataokikae to refresh the paired label. The gaikyouteigi and
' DataTeigi modules hold all the page and record state, which is shared with the other forms.
Partial Public Class frmgaikamoku3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Redraws the page from the shared tables, with mode choosing the work: 0 fills the caption
    ''' table, 1 or 2 relabels one slot in the first or second set, and 3 repaints a whole page.
    ''' itemCount is only used by mode 3, which overwrites it for pages 1 to 4. labelText is only
    ''' used by modes 1 and 2.
    ''' </summary>
    Private Sub dataokikae(ByVal mode As Integer, ByVal itemNo As Integer, ByVal itemCount As Integer, ByVal labelText As String)
        Dim cNo As Integer
        Dim KNo2 As Integer
        Dim p As Integer
        Dim ctrl1 As Control
        Dim ctrl2 As Control
        Dim ctrl3 As Control
        Dim ctrl4 As Control
        Dim ctrl5 As Control

        Select Case mode
            Case 0
                ' Indices 1 to 28 hold every caption for the four pages. Mode 3 reads them by
                ' offset, so this mode must run before any mode 3 call.
                gaikoumoku(1) = "売上（収入）高"
                gaikoumoku(2) = "上記のうち兼業"
                gaikoumoku(3) = "期首棚卸高"
                gaikoumoku(4) = "原材料費"
                gaikoumoku(5) = "労務費"
                gaikoumoku(6) = "外注費"
                gaikoumoku(7) = "期末棚卸高"
                gaikoumoku(8) = "減価償却費"
                gaikoumoku(9) = "地代家賃・租税公課"
                gaikoumoku(10) = "役員報酬"
                gaikoumoku(11) = "従業員給料"
                gaikoumoku(12) = "交際費"
                gaikoumoku(13) = "減価償却費"
                gaikoumoku(14) = "地代家賃・租税公課"
                gaikoumoku(15) = "支払利息割引料"
                gaikoumoku(16) = "現金預金"
                gaikoumoku(17) = "受取手形"
                gaikoumoku(18) = "売掛金"
                gaikoumoku(19) = "棚卸資産（未成工事）"
                gaikoumoku(20) = "貸付金"
                gaikoumoku(21) = "建物"
                gaikoumoku(22) = "機械装置"
                gaikoumoku(23) = "車両・船舶"
                gaikoumoku(24) = "土地"
                gaikoumoku(25) = "支払手形"
                gaikoumoku(26) = "買掛金"
                gaikoumoku(27) = "個人借入金"
                gaikoumoku(28) = "その他借入金"
            ' Counts only the Labels whose Tag is 1, in FlowLayoutPanel3's control order, and sets
            ' the itemNo-th one. The caller relies on that order matching the number in the box
            ' names; if no label has that position, nothing changes.
            Case 1
                cNo = 0
                For Each ctrl1 In Me.FlowLayoutPanel3.Controls
                    If TypeOf ctrl1 Is Label Then
                        Dim tagnnyu = ctrl1.Tag
                        If tagnnyu = 1 Then
                            cNo = cNo + 1
                            If cNo = itemNo Then
                                ctrl1.Text = labelText
                            End If
                        End If

                    End If
                Next
            ' Same walk as mode 1, but over the Labels tagged 2 that pair with the second set of
            ' boxes.
            Case 2
                cNo = 0
                For Each ctrl2 In Me.FlowLayoutPanel3.Controls
                    If TypeOf ctrl2 Is Label Then
                        Dim tag2nnyu = ctrl2.Tag
                        If tag2nnyu = 2 Then
                            cNo = cNo + 1
                            If cNo = itemNo Then
                                ctrl2.Text = labelText
                            End If
                        End If
                    End If
                Next
            Case 3
                ' Gives the page's caption count and its start in gaikoumoku. The counts 9, 6, 9
                ' and 4 add up to 28; for example, page 2 shows captions 10 to 15. For any other
                ' itemNo, p stays 0 and the itemCount passed in is used.
                Select Case itemNo
                    Case 1
                        itemCount = 9
                        p = 0
                    Case 2
                        itemCount = 6
                        p = 9
                    Case 3
                        itemCount = 9
                        p = 15
                    Case 4
                        itemCount = 4
                        p = 24
                End Select
                cNo = 0
                ' Captions go onto FlowLayoutPanel2's Labels in control order. Labels past
                ' itemCount are blanked so that nothing from a longer page stays on screen.
                For Each ctrl3 In Me.FlowLayoutPanel2.Controls
                    If TypeOf ctrl3 Is Label Then
                        cNo = cNo + 1
                        Select Case cNo
                            Case 1 To itemCount
                                ctrl3.Text = gaikoumoku(p + cNo)
                            Case Else
                                ctrl3.Text = ""
                        End Select
                    End If

                Next

                ' Each caption owns three slots, so the slot offset is three times the caption
                ' offset: 0, 27, 45 and 72. Page 3 therefore uses slots 46 to 72.
                Select Case itemNo
                    Case 1
                        p = 0
                    Case 2
                        p = 27
                    Case 3
                        p = 45
                    Case 4
                        p = 72
                End Select

                cNo = 0
                KNo2 = 0
                ' Tag-1 and Tag-2 TextBoxes are numbered separately, so box n of either set reads
                ' slot p + n of its own array. Only the first itemCount × 3 boxes get a code; page
                ' 2 fills 18 and blanks the rest.
                For Each ctrl4 In Me.FlowLayoutPanel3.Controls
                    If TypeOf ctrl4 Is TextBox Then

                        Dim tagnnyukamo = ctrl4.Tag

                        If tagnnyukamo = 1 Then
                            cNo = cNo + 1
                            Select Case cNo
                                Case 1 To itemCount * 3
                                    ctrl4.Text = gaikyouteigi.gaikamoku1(p + cNo).kamokucode
                                Case Else
                                    ctrl4.Text = ""
                            End Select
                        ElseIf tagnnyukamo = 2 Then
                            KNo2 = KNo2 + 1
                            Select Case KNo2
                                Case 1 To itemCount * 3
                                    ctrl4.Text = gaikyouteigi.gaikamoku2(p + KNo2).kamokucode
                                Case Else
                                    ctrl4.Text = ""
                            End Select
                        Else
                            ' TextBoxes with any other Tag are always cleared on a page redraw.
                            ctrl4.Text = ""
                        End If
                    End If
                Next
                cNo = 0
                KNo2 = 0
                ' A second pass puts each slot's display name on the Tag-1 and Tag-2 Labels, using
                ' the same separate counters and the same itemCount × 3 cutoff as the code boxes.
                For Each ctrl5 In Me.FlowLayoutPanel3.Controls
                    If TypeOf ctrl5 Is Label Then
                        Dim tagnnyukamoh = ctrl5.Tag

                        If tagnnyukamoh = 1 Then
                            cNo = cNo + 1
                            Select Case cNo
                                Case 1 To itemCount * 3
                                    gaikyouteigi.gaikamoku1(p + cNo).hyoukamomei = gaikyouteigi.gaikamoku1(p + cNo).hyoukamomei
                                    ctrl5.Text = gaikyouteigi.gaikamoku1(p + cNo).hyoukamomei
                                Case Else
                                    ctrl5.Text = ""
                            End Select
                        ElseIf tagnnyukamoh = 2 Then
                            KNo2 = KNo2 + 1
                            Select Case KNo2
                                Case 1 To itemCount * 3
                                    gaikyouteigi.gaikamoku2(p + KNo2).hyoukamomei = gaikyouteigi.gaikamoku2(p + KNo2).hyoukamomei
                                    ctrl5.Text = gaikyouteigi.gaikamoku2(p + KNo2).hyoukamomei
                                Case Else
                                    ctrl5.Text = ""
                            End Select
                        End If
                    End If
                Next
        End Select

    End Sub
    ''' <summary>
    ''' Startup of the form: it keeps to one running instance, rescales the layout to the maximized
    ''' window, loads the shared record data, and opens on page 3 with focus in the first box.
    ''' </summary>
    Private Sub frmgaikyoukamoku_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Dim currentProcessName As String = Process.GetCurrentProcess().ProcessName
        Dim procArray() As Process
        procArray = Process.GetProcessesByName(currentProcessName)
        ' UBound greater than 0 means at least two processes share this name, so the newer copy
        ' shuts itself down before touching any data.
        If UBound(procArray) > 0 Then
            '自分自身のフォームを閉じる
            Me.Close()
            '自分自身を破棄する
            Me.Dispose()
            '起動しているプロセスを終了する
            End
        End If

        ' The client size is read before and after maximizing. kakudai then scales every control
        ' by the ratio of the new size to the old, so the order of these reads matters.
        DataTeigi.maeheight = Me.ClientSize.Height
        DataTeigi.maewidth = Me.ClientSize.Width
        Me.WindowState = FormWindowState.Maximized
        DataTeigi.goheight = Me.ClientSize.Height
        DataTeigi.gowidth = Me.ClientSize.Width
        Me.Height = DataTeigi.goheight
        Me.Width = DataTeigi.gowidth
        '全コントロールの拡大縮小
        DataTeigi.kakudai(Me, DataTeigi.maewidth, DataTeigi.maeheight, DataTeigi.gowidth, DataTeigi.goheight, 0.0!)


        Snyusen.datanyusen(4, 0)
        Snyusen.kamokunyusen(2, 0, 0)
        'マスコ科目全表示
        DataTeigi.kamokuflag = 1
        Snyusen.kamokunyusen(1, 0, 0)
        DataTeigi.kamokuno = 1
        ' The caption table has to be built before the mode 3 redraw, which reads captions from it
        ' by offset.
        dataokikae(0, 0, 0, "")
        ' gaikoumokuno is shared. Besides choosing the page drawn here, it sets the slot offset
        ' that the Enter handlers use later.
        gaikyouteigi.gaikoumokuno = 3
        dataokikae(3, gaikyouteigi.gaikoumokuno, 0, "")
        karakamokunyu1.Focus()
        Label10.Text = CStr(DataTeigi.kamokumax)
    End Sub

    ''' <summary>
    ''' When any box in the first set gets focus, the picker panel kamokuhyou is shown, and lblkamo
    ''' states which listing mode kamokuflag holds (1 or 0).
    ''' </summary>
    Private Sub karakamokunyu1_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles karakamokunyu1.GotFocus, karakamokunyu2.GotFocus, karakamokunyu13.GotFocus, karakamokunyu14.GotFocus, karakamokunyu15.GotFocus, karakamokunyu16.GotFocus, karakamokunyu17.GotFocus, karakamokunyu18.GotFocus, karakamokunyu19.GotFocus, karakamokunyu20.GotFocus, karakamokunyu21.GotFocus, karakamokunyu22.GotFocus, karakamokunyu23.GotFocus, karakamokunyu24.GotFocus, karakamokunyu25.GotFocus, karakamokunyu26.GotFocus, karakamokunyu27.GotFocus, karakamokunyu3.GotFocus, karakamokunyu4.GotFocus, karakamokunyu5.GotFocus, karakamokunyu6.GotFocus, karakamokunyu7.GotFocus, karakamokunyu8.GotFocus, karakamokunyu9.GotFocus, karakamokunyu10.GotFocus, karakamokunyu11.GotFocus, karakamokunyu12.GotFocus
        kamokuhyou.Visible = True

        Select Case DataTeigi.kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select

        hyousentaku(3, 0)
        Label10.Text = DataTeigi.kamoku(1).hyoukamomei
    End Sub

    ''' <summary>
    ''' Key handling shared by all 27 boxes of the first set: F9 switches the listing mode, Left and
    ''' Right are passed on to hyousentaku, and Enter commits the typed code to a slot.
    ''' </summary>
    Private Sub karakamokunyu1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles karakamokunyu1.KeyDown, karakamokunyu2.KeyDown, karakamokunyu13.KeyDown, karakamokunyu14.KeyDown, karakamokunyu15.KeyDown, karakamokunyu16.KeyDown, karakamokunyu17.KeyDown, karakamokunyu18.KeyDown, karakamokunyu19.KeyDown, karakamokunyu20.KeyDown, karakamokunyu21.KeyDown, karakamokunyu22.KeyDown, karakamokunyu23.KeyDown, karakamokunyu24.KeyDown, karakamokunyu25.KeyDown, karakamokunyu26.KeyDown, karakamokunyu27.KeyDown, karakamokunyu3.KeyDown, karakamokunyu4.KeyDown, karakamokunyu5.KeyDown, karakamokunyu6.KeyDown, karakamokunyu7.KeyDown, karakamokunyu8.KeyDown, karakamokunyu9.KeyDown, karakamokunyu10.KeyDown, karakamokunyu11.KeyDown, karakamokunyu12.KeyDown
        Dim karakamo As Integer
        Dim serch As Integer
        Dim s As String
        Dim nyuk As TextBox
        nyuk = DirectCast(sender, TextBox) 'Object型をTextBox型に変換する
        Dim intStringNum As String
        ' The box number comes from the control name. For example, karakamokunyu12 gives "12", so
        ' renaming a box changes which slot it writes.
        intStringNum = Trim(nyuk.Name.Replace("karakamokunyu", ""))
        s = ""

        ' Label10 shows the numeric key code of every key pressed, for example 13 for Enter.
        Label10.Text = CStr(e.KeyCode)
        Select Case e.KeyCode
            Case Keys.F9
                ' F9 flips kamokuflag between 0 and 1 and matches the lblkamo caption. The record
                ' list is then reloaded and its position reset to 1 before hyousentaku runs again.
                Select Case DataTeigi.kamokuflag
                    Case 0
                        DataTeigi.kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        DataTeigi.kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                Snyusen.kamokunyusen(1, 0, 0)
                DataTeigi.kamokuno = 1
                hyousentaku(3, 0)
            Case Keys.Right, Keys.Left
                hyousentaku(3, e.KeyCode)
            Case Keys.Enter
                ' Same offsets as dataokikae mode 3, so on page 3 box 5 maps to slot 45 + 5 = 50.
                Select Case gaikyouteigi.gaikoumokuno
                    Case 1
                        serch = 0
                    Case 2
                        serch = 27
                    Case 3
                        serch = 45
                    Case 4
                        serch = 72
                End Select
                DataTeigi.flag = 0
                ' Empty text gives a Val of 0, so this test is true exactly when the box has any
                ' text.
                If Val(nyuk.Text) <> 0 Or nyuk.Text <> "" Then
                    ' Linear search over records 1 to 216 that stops at the first code equal to
                    ' the typed number. DataTeigi.flag is shared and marks whether a match was
                    ' found.
                    For karakamo = 1 To 216
                        If Val(nyuk.Text) = DataTeigi.kamoku(karakamo).kamokucode Then
                            DataTeigi.senkamoku = DataTeigi.kamoku(karakamo)
                            DataTeigi.flag = 1
                            Exit For
                        End If
                    Next
                    ' On a match the whole record is copied into the slot. If nothing matches,
                    ' both the slot and its label stay as they were.
                    If DataTeigi.flag = 1 Then
                        gaikyouteigi.gaikamoku1(CInt(Val(intStringNum) + serch)) = DataTeigi.senkamoku
                        dataokikae(1, CInt(Val(intStringNum)), 0, DataTeigi.senkamoku.hyoukamomei)
                    End If
                Else
                    ' Clearing the box resets the slot's fields to 0 or an empty string and blanks
                    ' the paired label.
                    gaikyouteigi.gaikamoku1(CInt(Val(intStringNum) + serch)).kakunin = 0
                    gaikyouteigi.gaikamoku1(CInt(Val(intStringNum) + serch)).kamokuno = 0
                    gaikyouteigi.gaikamoku1(CInt(Val(intStringNum) + serch)).kamokucode = 0
                    gaikyouteigi.gaikamoku1(CInt(Val(intStringNum) + serch)).kamokumei = ""
                    gaikyouteigi.gaikamoku1(CInt(Val(intStringNum) + serch)).hyoukamomei = ""
                    gaikyouteigi.gaikamoku1(CInt(Val(intStringNum) + serch)).kakunin = 0
                    dataokikae(1, CInt(Val(intStringNum)), 0, "")
                End If
        End Select

    End Sub

    ''' <summary>
    ''' The picker panel is only visible while a box of the first set has focus.
    ''' </summary>
    Private Sub karakamokunyu1_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles karakamokunyu1.LostFocus, karakamokunyu2.LostFocus, karakamokunyu13.LostFocus, karakamokunyu14.LostFocus, karakamokunyu15.LostFocus, karakamokunyu16.LostFocus, karakamokunyu17.LostFocus, karakamokunyu18.LostFocus, karakamokunyu19.LostFocus, karakamokunyu20.LostFocus, karakamokunyu21.LostFocus, karakamokunyu22.LostFocus, karakamokunyu23.LostFocus, karakamokunyu24.LostFocus, karakamokunyu25.LostFocus, karakamokunyu26.LostFocus, karakamokunyu27.LostFocus, karakamokunyu3.LostFocus, karakamokunyu4.LostFocus, karakamokunyu5.LostFocus, karakamokunyu6.LostFocus, karakamokunyu7.LostFocus, karakamokunyu8.LostFocus, karakamokunyu9.LostFocus, karakamokunyu10.LostFocus, karakamokunyu11.LostFocus, karakamokunyu12.LostFocus
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Same as the first set's focus handler, except that Label10 is left as it is.
    ''' </summary>
    Private Sub madekamokunyu1_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles madekamokunyu1.GotFocus, madekamokunyu10.GotFocus, madekamokunyu11.GotFocus, madekamokunyu12.GotFocus, madekamokunyu13.GotFocus, madekamokunyu14.GotFocus, madekamokunyu15.GotFocus, madekamokunyu16.GotFocus, madekamokunyu17.GotFocus, madekamokunyu18.GotFocus, madekamokunyu19.GotFocus, madekamokunyu2.GotFocus, madekamokunyu20.GotFocus, madekamokunyu21.GotFocus, madekamokunyu22.GotFocus, madekamokunyu23.GotFocus, madekamokunyu24.GotFocus, madekamokunyu25.GotFocus, madekamokunyu26.GotFocus, madekamokunyu27.GotFocus, madekamokunyu3.GotFocus, madekamokunyu4.GotFocus, madekamokunyu5.GotFocus, madekamokunyu6.GotFocus, madekamokunyu7.GotFocus, madekamokunyu8.GotFocus, madekamokunyu9.GotFocus
        kamokuhyou.Visible = True

        Select Case DataTeigi.kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select

        hyousentaku(3, 0)
    End Sub

    ''' <summary>
    ''' Mirror of the first set's key handler for the second set, with "madekamokunyu" removed from
    ''' the name. Results go to gaikamoku2 and are shown through dataokikae mode 2.
    ''' </summary>
    Private Sub madekamokunyu1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles madekamokunyu1.KeyDown, madekamokunyu10.KeyDown, madekamokunyu11.KeyDown, madekamokunyu12.KeyDown, madekamokunyu13.KeyDown, madekamokunyu14.KeyDown, madekamokunyu15.KeyDown, madekamokunyu16.KeyDown, madekamokunyu17.KeyDown, madekamokunyu18.KeyDown, madekamokunyu19.KeyDown, madekamokunyu2.KeyDown, madekamokunyu20.KeyDown, madekamokunyu21.KeyDown, madekamokunyu22.KeyDown, madekamokunyu23.KeyDown, madekamokunyu24.KeyDown, madekamokunyu25.KeyDown, madekamokunyu26.KeyDown, madekamokunyu27.KeyDown, madekamokunyu3.KeyDown, madekamokunyu4.KeyDown, madekamokunyu5.KeyDown, madekamokunyu6.KeyDown, madekamokunyu7.KeyDown, madekamokunyu8.KeyDown, madekamokunyu9.KeyDown

        Dim karakamo As Integer
        Dim serch As Integer
        Dim s As String
        Dim nyuk As TextBox
        nyuk = DirectCast(sender, TextBox) 'Object型をTextBox型に変換する
        Dim intStringNum As String
        intStringNum = Trim(nyuk.Name.Replace("madekamokunyu", ""))
        s = ""

        Label10.Text = CStr(e.KeyCode)
        Select Case e.KeyCode
            Case Keys.F9
                Select Case DataTeigi.kamokuflag
                    Case 0
                        DataTeigi.kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        DataTeigi.kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                Snyusen.kamokunyusen(1, 0, 0)
                DataTeigi.kamokuno = 1
                hyousentaku(3, 0)
            Case Keys.Right, Keys.Left
                hyousentaku(3, e.KeyCode)
            Case Keys.Enter
                Select Case gaikyouteigi.gaikoumokuno
                    Case 1
                        serch = 0
                    Case 2
                        serch = 27
                    Case 3
                        serch = 45
                    Case 4
                        serch = 72
                End Select

                DataTeigi.flag = 0
                If Val(nyuk.Text) <> 0 Or nyuk.Text <> "" Then
                    For karakamo = 1 To 216
                        If Val(nyuk.Text) = DataTeigi.kamoku(karakamo).kamokucode Then
                            DataTeigi.senkamoku = DataTeigi.kamoku(karakamo)
                            DataTeigi.flag = 1
                            Exit For
                        End If
                    Next
                    If DataTeigi.flag = 1 Then
                        ' The found record is stored at the same page offset plus box number, but
                        ' in the second set's array.
                        gaikyouteigi.gaikamoku2(CInt(Val(intStringNum) + serch)) = DataTeigi.senkamoku
                        dataokikae(2, CInt(Val(intStringNum)), 0, DataTeigi.senkamoku.hyoukamomei)
                    End If
                Else
                    gaikyouteigi.gaikamoku2(CInt(Val(intStringNum) + serch)).kakunin = 0
                    gaikyouteigi.gaikamoku2(CInt(Val(intStringNum) + serch)).kamokuno = 0
                    gaikyouteigi.gaikamoku2(CInt(Val(intStringNum) + serch)).kamokucode = 0
                    gaikyouteigi.gaikamoku2(CInt(Val(intStringNum) + serch)).kamokumei = ""
                    gaikyouteigi.gaikamoku2(CInt(Val(intStringNum) + serch)).hyoukamomei = ""
                    gaikyouteigi.gaikamoku2(CInt(Val(intStringNum) + serch)).kakunin = 0
                    dataokikae(2, CInt(Val(intStringNum)), 0, "")
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Hides the picker panel when a box of the second set loses focus.
    ''' </summary>
    Private Sub madekamokunyu1_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles madekamokunyu1.LostFocus, madekamokunyu10.LostFocus, madekamokunyu11.LostFocus, madekamokunyu12.LostFocus, madekamokunyu13.LostFocus, madekamokunyu14.LostFocus, madekamokunyu15.LostFocus, madekamokunyu16.LostFocus, madekamokunyu17.LostFocus, madekamokunyu18.LostFocus, madekamokunyu19.LostFocus, madekamokunyu2.LostFocus, madekamokunyu20.LostFocus, madekamokunyu21.LostFocus, madekamokunyu22.LostFocus, madekamokunyu23.LostFocus, madekamokunyu24.LostFocus, madekamokunyu25.LostFocus, madekamokunyu26.LostFocus, madekamokunyu27.LostFocus, madekamokunyu3.LostFocus, madekamokunyu4.LostFocus, madekamokunyu5.LostFocus, madekamokunyu6.LostFocus, madekamokunyu7.LostFocus, madekamokunyu8.LostFocus, madekamokunyu9.LostFocus
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' After the gaikyounyusen call, End stops the whole process at once instead of closing just
    ''' this form.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        gaikyouteigi.gaikyounyusen(3, 0)
        End
    End Sub

    ''' <summary>
    ''' Goes to the next page's form, frmgaikamoku4. Button1 goes back to frmgaikamoku2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Me.Close()
        frmgaikamoku4.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Me.Close()
        frmgaikamoku2.Show()
    End Sub
End Class
