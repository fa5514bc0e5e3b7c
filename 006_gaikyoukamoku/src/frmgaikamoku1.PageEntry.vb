' Drives a four-page input screen that pairs fixed item names with account entries typed by code.
' Load sets the form up, fills the gaikoumoku name table, loads shared account data and draws page
' 1 through dataokikae mode 3. That mode puts item names into the FlowLayoutPanel2 labels and
' fills the FlowLayoutPanel3 boxes and labels from gaikamoku1 (Tag 1) and gaikamoku2 (Tag 2) at a
' per-page offset. The kara and made boxes show the account list while focused. On Enter they look
' the typed code up in kamoku, store the match at the same page offset and refresh one label
' through mode 1 or 2. gaikoumokuno holds the current page and is shared by drawing, storing and
' Button1.
Imports System.Math
Partial Public Class frmgaikamoku1
    Inherits System.Windows.Forms.Form

    '全ての科目名の配列
    ''' <summary>
    ''' Mode a: 0 loads the item names, 1 and 2 write s into the b-th Tag 1 or Tag 2 name label, and
    ''' 3 redraws page b. c matters only in mode 3, where it is overwritten.
    ''' </summary>
    Private Sub dataokikae(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer, ByVal s As String)


        ' kazu first holds how many item names come before page b, then is reused as the page's
        ' starting offset into gaikamoku1 and gaikamoku2; no and no2 count controls of the kind
        ' being filled, in panel order.
        Dim kazu As Integer
        Dim no As Integer
        Dim p As System.Windows.Forms.Control
        Dim tmpctl0 As System.Windows.Forms.Control
        Dim tmpctl1 As System.Windows.Forms.Control
        Dim tmpctl2 As System.Windows.Forms.Control

        Select Case a

            ' This must run before any mode 3 call, because page drawing reads these entries.
            ' Items are numbered 1 to 28 and index 0 is never set here. Entries 8 and 13 carry the
            ' same text, as do entries 9 and 14.
            Case 0
                '全ての科目名の設定
                gaikoumoku(1) = "売上（収入）高"
                gaikoumoku(2) = "上記のうち兼業"
                gaikoumoku(3) = "期首棚卸高"
                gaikoumoku(4) = "原材料費"
                gaikoumoku(5) = "労務費"
                gaikoumoku(6) = "外注費"
                gaikoumoku(7) = "期末棚卸高"
                gaikoumoku(8) = "減価償却費"
                gaikoumoku(9) = "地代家賃"
                gaikoumoku(10) = "役員報酬"
                gaikoumoku(11) = "従業員給料"
                gaikoumoku(12) = "交際費"
                gaikoumoku(13) = "減価償却費"
                gaikoumoku(14) = "地代家賃"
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


            Case 1
                'メインフォーム登記簿データ科目名の表示
                no = 0
                ' Only labels whose Tag is 1 are counted, so b picks the b-th such label in panel
                ' order. If b is 0 or larger than that count, no label changes.
                For Each p In Me.FlowLayoutPanel3.Controls
                    If TypeOf p Is Label Then
                        tmpctl0 = p
                        Select Case tmpctl0.Tag
                            Case 1 '借方データの位置

                                no = no + 1
                                If no = b Then
                                    p.Text = s
                                End If
                        End Select
                    End If
                Next

            ' Works like mode 1 but counts Tag 2 labels. The kara KeyDown handler calls mode 1 and
            ' the made handler calls mode 2, so kara boxes pair with Tag 1 labels and made boxes
            ' with Tag 2 labels.
            Case 2
                '借入金
                no = 0
                For Each p In Me.FlowLayoutPanel3.Controls
                    If TypeOf p Is Label Then
                        tmpctl0 = p
                        Select Case tmpctl0.Tag
                            Case 2 '借方データの位置

                                no = no + 1
                                If no = b Then
                                    p.Text = s
                                End If
                        End Select
                    End If
                Next


            ' c is the number of item names on page b and kazu is how many items earlier pages
            ' hold. Page 2 shows items 10 to 15 because 9 come before it, page 3 shows items 16 to
            ' 24, and page 4 shows items 25 to 28. For b outside 1 to 4, kazu stays 0 and the
            ' caller's c is used.
            Case 3
                Select Case b
                    Case 1
                        c = 9
                        kazu = 0
                    Case 2
                        c = 6
                        kazu = 9
                    Case 3
                        c = 9
                        kazu = 15
                    Case 4
                        c = 4
                        kazu = 24
                End Select
                no = 0
                '科目データ
                For Each p In Me.FlowLayoutPanel2.Controls
                    If TypeOf p Is Label Then
                        no = no + 1
                        Select Case no
                            Case 1 To c
                                p.Text = gaikoumoku(kazu + no)
                            Case Else
                                p.Text = ""
                        End Select
                    End If
                Next

                '登記簿科目を表示
                Select Case b
                    ' Each item name has three entry slots per Tag, so these offsets are running
                    ' totals of c*3. Page 1 uses 27 slots, so page 2 starts at 27; adding 18 gives
                    ' 45, adding 27 gives 72, and page 4 then covers slots 73 to 84. The Enter
                    ' handlers repeat this table, so the two must change together.
                    Case 1
                        kazu = 0
                    Case 2
                        kazu = 27
                    Case 3
                        kazu = 45
                    Case 4
                        kazu = 72
                End Select

                no = 0
                Dim no2 As Integer
                no2 = 0

                ' Tag 1 and Tag 2 boxes are numbered separately, by no and no2, in panel order,
                ' and box k of a Tag shows the code in slot kazu + k. Boxes past c*3, and boxes
                ' with any other Tag, are cleared.
                For Each p In Me.FlowLayoutPanel3.Controls
                    If TypeOf p Is System.Windows.Forms.TextBox Then

                        tmpctl1 = p
                        Select Case tmpctl1.Tag
                            Case 1
                                no = no + 1
                                Select Case no
                                    Case 1 To c * 3
                                        p.Text = gaikyouteigi.gaikamoku1(kazu + no).kamokucode
                                    Case Else
                                        p.Text = ""
                                End Select
                            Case 2
                                no2 = no2 + 1
                                Select Case no2
                                    Case 1 To c * 3
                                        p.Text = gaikyouteigi.gaikamoku2(kazu + no2).kamokucode
                                    Case Else
                                        p.Text = ""
                                End Select
                            Case Else
                                p.Text = ""
                        End Select

                    End If
                Next

                no = 0
                no2 = 0

                ' A second pass fills the name labels the same way, so label k of a Tag shows the
                ' name for the code in box k of that Tag. Labels with other Tags keep their text
                ' here, unlike boxes.
                For Each p In Me.FlowLayoutPanel3.Controls
                    If TypeOf p Is Label Then
                        tmpctl2 = p
                        Select Case tmpctl2.Tag
                            Case 1
                                no = no + 1
                                Select Case no
                                    Case 1 To c * 3
                                        gaikyouteigi.gaikamoku1(kazu + no).hyoukamomei = gaikyouteigi.gaikamoku1(kazu + no).hyoukamomei
                                        p.Text = gaikyouteigi.gaikamoku1(kazu + no).hyoukamomei
                                    Case Else
                                        p.Text = ""
                                End Select
                            Case 2
                                no2 = no2 + 1
                                Select Case no2
                                    Case 1 To c * 3
                                        gaikyouteigi.gaikamoku2(kazu + no2).hyoukamomei = gaikyouteigi.gaikamoku2(kazu + no2).hyoukamomei
                                        p.Text = gaikyouteigi.gaikamoku2(kazu + no2).hyoukamomei
                                    Case Else
                                        p.Text = ""
                                End Select
                        End Select

                    End If
                Next

        End Select

    End Sub


    '入力前処理
    Private Sub frmgaikyoukamoku_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'プロセス名の取得
        Dim myProcessName As String = Process.GetCurrentProcess.ProcessName
        '同名のプロセス番号を取得する
        Dim myProcs() As Process = Process.GetProcessesByName(myProcessName)
        '同名のプロセスが１つでも起動されているかを調べる
        If 0 < UBound(myProcs) Then
            'Close()メソッドでは、OnLoadイベントの処理中に呼び出すと効きません
            'Close()メソッド及びDispose()メソッドを使用し、フォームを閉じます
            Me.Close()
            'このフォームが閉じられてからClose/Disposeセクション以降がコールされます
            Me.Dispose()
            End
        End If

        '各コントロールに関するデータを格納する変数に、リサイズ前のクライアント座標（入力画面）を格納する
        maeheight = Me.ClientSize.Height
        ' Both the size before maximizing and the size after are kept so kakudai receives the old
        ' and the new client sizes. The maximize call must stay between the two reads.
        maewidth = Me.ClientSize.Width
        Me.WindowState = FormWindowState.Maximized '（入力画面）を最大化する
        'リサイズ後の各コントロールの座標と幅と高さを、リサイズ後のクライアント座標から取得する
        goheight = Me.ClientSize.Height
        gowidth = Me.ClientSize.Width
        ' The outer size is set to the maximized client size before kakudai lays the controls out.
        Me.Height = goheight
        Me.Width = gowidth

        '入力フォーム作成
        Call kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)


        ' Account data is set up and kamokuflag set to 1 before kamokunyusen(1, 0, 0) builds the
        ' list, so the first list follows flag 1, the state the focus handlers label as selected
        ' only.
        Call datanyusen(4, 0) '科目名称の設定
        Call kamokunyusen(2, 0, 0) '科目のデータ取り込み
        kamokuflag = 1 '科目表示は選択済みのみ

        Call kamokunyusen(1, 0, 0) '科目名称の表示
        kamokuno = 1

        ' The item names have to exist before page 1 is drawn, because mode 3 reads them.
        ' gaikyounyusen(2, 0) also runs before that draw.
        Call dataokikae(0, 0, 0, "") '科目名の表示
        gaikyounyusen(2, 0)
        ' Page 1 is the starting page. Button1 and both Enter handlers read gaikoumokuno to pick
        ' the slot offset.
        gaikoumokuno = 1
        Call dataokikae(3, gaikoumokuno, 0, "") '科目表示

        Label10.Text = kaidata.kfile
        Me.karakamokunyu1.Focus()



        Label10.Text = gaikamoku1(7).kamokucode

    End Sub

    ''' <summary>
    ''' Shared by all 27 kara boxes. The list is visible only while one of them has focus, because
    ''' LostFocus hides it again. Its label is set from kamokuflag before hyousentaku(3, 0) redraws
    ''' it.
    ''' </summary>
    Private Sub karakamokunyu1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles karakamokunyu1.GotFocus, karakamokunyu2.GotFocus, karakamokunyu3.GotFocus, karakamokunyu4.GotFocus, karakamokunyu5.GotFocus, karakamokunyu6.GotFocus, karakamokunyu7.GotFocus, karakamokunyu8.GotFocus, karakamokunyu9.GotFocus, karakamokunyu10.GotFocus, karakamokunyu11.GotFocus, karakamokunyu12.GotFocus, karakamokunyu14.GotFocus, karakamokunyu13.GotFocus, karakamokunyu15.GotFocus, karakamokunyu16.GotFocus, karakamokunyu17.GotFocus, karakamokunyu18.GotFocus, karakamokunyu19.GotFocus, karakamokunyu20.GotFocus, karakamokunyu21.GotFocus, karakamokunyu22.GotFocus, karakamokunyu23.GotFocus, karakamokunyu24.GotFocus, karakamokunyu25.GotFocus, karakamokunyu26.GotFocus, karakamokunyu27.GotFocus

        Me.kamokuhyou.Visible = True
        Select Case kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        Call hyousentaku(3, 0)


    End Sub

    Private Sub karakamokunyu1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles karakamokunyu1.KeyDown, karakamokunyu2.KeyDown, karakamokunyu3.KeyDown, karakamokunyu4.KeyDown, karakamokunyu5.KeyDown, karakamokunyu6.KeyDown, karakamokunyu7.KeyDown, karakamokunyu8.KeyDown, karakamokunyu9.KeyDown, karakamokunyu10.KeyDown, karakamokunyu11.KeyDown, karakamokunyu12.KeyDown, karakamokunyu14.KeyDown, karakamokunyu13.KeyDown, karakamokunyu15.KeyDown, karakamokunyu16.KeyDown, karakamokunyu17.KeyDown, karakamokunyu18.KeyDown, karakamokunyu19.KeyDown, karakamokunyu20.KeyDown, karakamokunyu21.KeyDown, karakamokunyu22.KeyDown, karakamokunyu23.KeyDown, karakamokunyu24.KeyDown, karakamokunyu25.KeyDown, karakamokunyu26.KeyDown, karakamokunyu27.KeyDown

        ' The box number comes from the control name, so karakamokunyu12 gives "12". It selects
        ' both the slot within the page and which Tag 1 label gets refreshed.
        Dim txt As TextBox = CType(sender, TextBox)
        Dim cNoStr As String = Trim(txt.Name.Replace("karakamokunyu", ""))
        Dim tmptxt As String
        Dim no As Integer
        Dim tmpno As Integer

        tmptxt = ""


        Select Case e.KeyCode

            ' F9 flips kamokuflag between 0 and 1 and rebuilds the list through kamokunyusen(1, 0,
            ' 0). kamokuno is reset to 1 before hyousentaku redraws the list.
            Case Keys.F9
                '科目表示
                '全ての科目表示か、選択済みのみかの切り替え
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

            ' Left and Right pass their key code on to hyousentaku. Keys other than F9, Left,
            ' Right and Enter do nothing here.
            Case Keys.Left, Keys.Right
                Call hyousentaku(3, e.KeyCode)

            Case Keys.Enter
                ' tmpno must match the page offsets in dataokikae mode 3, so an entry lands in the
                ' slot that page displays. For example, box 5 on page 2 writes gaikamoku1(32),
                ' which page 2 shows in its fifth Tag 1 box as 27 + 5.
                Select Case gaikoumokuno
                    Case 1
                        tmpno = 0
                    Case 2
                        tmpno = 27
                    Case 3
                        tmpno = 45
                    Case 4
                        tmpno = 72

                End Select
                flag = 0
                ' This test is true for any non-empty text, so only an empty box reaches the
                ' clearing branch.
                If Val(txt.Text) <> 0 Or txt.Text <> "" Then
                    ' The first kamoku entry from 1 to 216 whose code equals the typed value is
                    ' used. With no match, flag stays 0 and both the slot and the label keep their
                    ' old values.
                    For no = 1 To 216
                        If Val(txt.Text) = kamoku(no).kamokucode Then
                            senkamoku = kamoku(no)
                            flag = 1
                            Exit For
                        End If
                    Next


                    If flag = 1 Then
                        ' The whole matched record is copied into the slot, then its display name
                        ' goes to the label paired with this box.
                        gaikamoku1(Val(cNoStr) + tmpno) = senkamoku
                        Call dataokikae(1, Val(cNoStr), 0, senkamoku.hyoukamomei)
                    End If
                Else '何も選択しない場合入力は全てクリアされる

                    ' Clearing zeroes the code and numbers and blanks the names of this slot, then
                    ' blanks its label. A later redraw of the page shows a 0 code and an empty
                    ' name for it.
                    gaikamoku1(Val(cNoStr) + tmpno).kakunin = 0
                    gaikamoku1(Val(cNoStr) + tmpno).kamokuno = 0
                    gaikamoku1(Val(cNoStr) + tmpno).kamokucode = 0
                    gaikamoku1(Val(cNoStr) + tmpno).kamokumei = ""
                    gaikamoku1(Val(cNoStr) + tmpno).hyoukamomei = ""
                    gaikamoku1(Val(cNoStr) + tmpno).kakunin = 0
                    Call dataokikae(1, Val(cNoStr), 0, "")
                End If

        End Select

    End Sub

    ''' <summary>
    ''' When focus moves from one kara box to another, GotFocus on the new box shows the list again
    ''' straight after this hides it.
    ''' </summary>
    Private Sub karakamokunyu1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles karakamokunyu1.LostFocus, karakamokunyu2.LostFocus, karakamokunyu3.LostFocus, karakamokunyu4.LostFocus, karakamokunyu5.LostFocus, karakamokunyu6.LostFocus, karakamokunyu7.LostFocus, karakamokunyu8.LostFocus, karakamokunyu9.LostFocus, karakamokunyu10.LostFocus, karakamokunyu11.LostFocus, karakamokunyu12.LostFocus, karakamokunyu14.LostFocus, karakamokunyu13.LostFocus, karakamokunyu15.LostFocus, karakamokunyu16.LostFocus, karakamokunyu17.LostFocus, karakamokunyu18.LostFocus, karakamokunyu19.LostFocus, karakamokunyu20.LostFocus, karakamokunyu21.LostFocus, karakamokunyu22.LostFocus, karakamokunyu23.LostFocus, karakamokunyu24.LostFocus, karakamokunyu25.LostFocus, karakamokunyu26.LostFocus, karakamokunyu27.LostFocus

        Me.kamokuhyou.Visible = False

    End Sub

    ''' <summary>
    ''' Same as the kara GotFocus handler, for the 27 made boxes, with the same list label rule.
    ''' </summary>
    Private Sub madekamokunyu1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles madekamokunyu1.GotFocus, madekamokunyu2.GotFocus, madekamokunyu3.GotFocus, madekamokunyu4.GotFocus, madekamokunyu5.GotFocus, madekamokunyu6.GotFocus, madekamokunyu7.GotFocus, madekamokunyu8.GotFocus, madekamokunyu9.GotFocus, madekamokunyu10.GotFocus, madekamokunyu11.GotFocus, madekamokunyu12.GotFocus, madekamokunyu13.GotFocus, madekamokunyu14.GotFocus, madekamokunyu15.GotFocus, madekamokunyu16.GotFocus, madekamokunyu17.GotFocus, madekamokunyu18.GotFocus, madekamokunyu19.GotFocus, madekamokunyu20.GotFocus, madekamokunyu21.GotFocus, madekamokunyu22.GotFocus, madekamokunyu23.GotFocus, madekamokunyu24.GotFocus, madekamokunyu25.GotFocus, madekamokunyu26.GotFocus, madekamokunyu27.GotFocus

        Me.kamokuhyou.Visible = True
        Select Case kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        Call hyousentaku(3, 0)

    End Sub

    ''' <summary>
    ''' Mirrors the kara handler but stores into gaikamoku2 and refreshes Tag 2 labels through
    ''' dataokikae mode 2. The offset table, lookup range and clearing rules are the same in both
    ''' handlers.
    ''' </summary>
    Private Sub madekamokunyu1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles madekamokunyu1.KeyDown, madekamokunyu2.KeyDown, madekamokunyu3.KeyDown, madekamokunyu4.KeyDown, madekamokunyu5.KeyDown, madekamokunyu6.KeyDown, madekamokunyu7.KeyDown, madekamokunyu8.KeyDown, madekamokunyu9.KeyDown, madekamokunyu10.KeyDown, madekamokunyu11.KeyDown, madekamokunyu12.KeyDown, madekamokunyu13.KeyDown, madekamokunyu14.KeyDown, madekamokunyu15.KeyDown, madekamokunyu16.KeyDown, madekamokunyu17.KeyDown, madekamokunyu18.KeyDown, madekamokunyu19.KeyDown, madekamokunyu20.KeyDown, madekamokunyu21.KeyDown, madekamokunyu22.KeyDown, madekamokunyu23.KeyDown, madekamokunyu24.KeyDown, madekamokunyu25.KeyDown, madekamokunyu26.KeyDown, madekamokunyu27.KeyDown

        Dim txt As TextBox = CType(sender, TextBox)
        Dim cNoStr As String = Trim(txt.Name.Replace("madekamokunyu", ""))
        Dim tmptxt As String
        Dim no As Integer
        Dim tmpno As Integer

        tmptxt = ""

        Select Case e.KeyCode
            Case Keys.F9
                '科目表示
                '全ての科目表示か、選択済みのみかの切り替え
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

            Case Keys.Left, Keys.Right
                Call hyousentaku(3, e.KeyCode)

            Case Keys.Enter
                Select Case gaikoumokuno
                    Case 1
                        tmpno = 0
                    Case 2
                        tmpno = 27
                    Case 3
                        tmpno = 45
                    Case 4
                        tmpno = 72

                End Select

                flag = 0
                If Val(txt.Text) <> 0 Or txt.Text <> "" Then
                    For no = 1 To 216
                        If Val(txt.Text) = kamoku(no).kamokucode Then
                            senkamoku = kamoku(no)
                            flag = 1
                            Exit For
                        End If
                    Next


                    If flag = 1 Then
                        ' For example, a matching code typed in madekamokunyu2 on page 3 is stored
                        ' in gaikamoku2(47), which is 45 + 2.
                        gaikamoku2(Val(cNoStr) + tmpno) = senkamoku

                        Call dataokikae(2, Val(cNoStr), 0, senkamoku.hyoukamomei)
                    End If
                Else
                    gaikamoku2(Val(cNoStr) + tmpno).kakunin = 0
                    gaikamoku2(Val(cNoStr) + tmpno).kamokuno = 0
                    gaikamoku2(Val(cNoStr) + tmpno).kamokucode = 0
                    gaikamoku2(Val(cNoStr) + tmpno).kamokumei = ""
                    gaikamoku2(Val(cNoStr) + tmpno).hyoukamomei = ""
                    gaikamoku2(Val(cNoStr) + tmpno).kakunin = 0
                    Call dataokikae(2, Val(cNoStr), 0, "")
                End If
        End Select

    End Sub

    Private Sub madekamokunyu1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles madekamokunyu1.LostFocus, madekamokunyu2.LostFocus, madekamokunyu3.LostFocus, madekamokunyu4.LostFocus, madekamokunyu5.LostFocus, madekamokunyu6.LostFocus, madekamokunyu7.LostFocus, madekamokunyu8.LostFocus, madekamokunyu9.LostFocus, madekamokunyu10.LostFocus, madekamokunyu11.LostFocus, madekamokunyu12.LostFocus, madekamokunyu13.LostFocus, madekamokunyu14.LostFocus, madekamokunyu15.LostFocus, madekamokunyu16.LostFocus, madekamokunyu17.LostFocus, madekamokunyu18.LostFocus, madekamokunyu19.LostFocus, madekamokunyu20.LostFocus, madekamokunyu21.LostFocus, madekamokunyu22.LostFocus, madekamokunyu23.LostFocus, madekamokunyu24.LostFocus, madekamokunyu25.LostFocus, madekamokunyu26.LostFocus, madekamokunyu27.LostFocus

        Me.kamokuhyou.Visible = False

    End Sub

    ''' <summary>
    ''' gaikyounyusen(3, 0) runs first, then End stops the whole program at once, with no further
    ''' form events.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Call gaikyounyusen(3, 0)
        End
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' The form is hidden, not closed, so its fields and the current page keep their values
        ' while frmgaikamoku2 is shown.
        Me.Visible = False
        frmgaikamoku2.Show()

    End Sub

    ''' <summary>
    ''' Steps back one page and redraws it. Reaching page 1 hides Button1, which is what keeps this
    ''' button from taking the page below 1. Reaching page 2 shows Button1 again, and reaching page
    ''' 3 shows Button2.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click

        '科目名表示位置の変更
        gaikoumokuno = gaikoumokuno - 1


        Select Case gaikoumokuno
            Case 1
                Button1.Visible = False
            Case 2
                Button1.Visible = True
            Case 3
                Button2.Visible = True
        End Select

        ' The redraw replaces the item names and every Tag 1 and Tag 2 box and label with the new
        ' page's entries, so nothing shown on the old page stays.
        Call dataokikae(3, gaikoumokuno, 0, "")

    End Sub


    Private Sub karakamokunyu26_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles karakamokunyu26.TextChanged

    End Sub

End Class
