' Handles the keyboard and focus events for six rows of kasikamoku, kasishou, kasihojo and
' kasikingaku text boxes, plus Button2, Button3 and aitesakinonyu. Each row handler takes its row
' number from the sender's name and moves focus to another control in the same row, so one handler
' serves all six rows. The handlers share state through DataTeigi: an Enter or Add in kasikamoku
' copies the matched kamoku entry into DataTeigi.senkasikamoku. The kasishou and kasihojo handlers
' then read and update that entry, so they rely on that lookup having run for the current row
' first. The list panel kamokuhyou is shown by the GotFocus handlers and hidden by the LostFocus
' handlers, and Button3 saves through Snyusen and kzankeisan before ending the program.
Partial Public Class frmsiwakenyu
    Inherits System.Windows.Forms.Form

    '[ﾃｷｽﾄ表示選択] 貸方科目
    Private Sub kasikamoku_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles kasikamoku1.KeyDown, kasikamoku2.KeyDown, kasikamoku3.KeyDown, kasikamoku4.KeyDown, kasikamoku5.KeyDown, kasikamoku6.KeyDown
        ' The row comes from the sender's name: removing "kasikamoku" from "kasikamoku3" leaves
        ' "3", and Val makes it 3 for each Select Case below. A row outside 1 to 6 matches no
        ' case, so no focus moves and no text is read.
        Dim text1 As TextBox
        text1 = sender
        Dim datano As String
        Dim aho1 As Integer
        Dim Kamoku As String
        datano = Trim(text1.Name.Replace("kasikamoku", ""))
        Kamoku = ""
        '仮確認番号退避
        DataTeigi.keykakuninflag = e.KeyCode
        'キー判断
        Select Case (e.KeyCode)
            Case Keys.Left
                ' Left goes back to the same row's kari side. The test reads
                ' DataTeigi.senkarikamoku.hojoflag: a value of 1 moves focus to karihojo, and any
                ' other value moves it to karikamoku.
                If DataTeigi.senkarikamoku.hojoflag = 1 Then
                    '補助登録有りの時
                    Select Case Val(datano)
                        Case 1
                            karihojo1.Focus()
                        Case 2
                            karihojo2.Focus()
                        Case 3
                            karihojo3.Focus()
                        Case 4
                            karihojo4.Focus()
                        Case 5
                            karihojo5.Focus()
                        Case 6
                            karihojo6.Focus()
                    End Select
                Else
                    Select Case Val(datano)
                        Case 1
                            karikamoku1.Focus()
                        Case 2
                            karikamoku2.Focus()
                        Case 3
                            karikamoku3.Focus()
                        Case 4
                            karikamoku4.Focus()
                        Case 5
                            karikamoku5.Focus()
                        Case 6
                            karikamoku6.Focus()
                    End Select
                    '補助登録無し
                End If
            Case Keys.F9
                ' F9 switches DataTeigi.kamokuflag between 0 and 1 and sets the label text to
                ' match. A kamokuflag that is neither 0 nor 1 is left as it is, but the reload
                ' calls after the Select still run.
                Select Case DataTeigi.kamokuflag
                    Case 0
                        DataTeigi.kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        DataTeigi.kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                ' After the toggle the list is reloaded, kamokuno is reset to 1 and the list is
                ' redrawn with hyousentaku(3, 0), so it starts again from its first entry.
                Snyusen.kamokunyusen(1, 0, 0)
                DataTeigi.kamokuno = 1
                hyousentaku(3, 0)
            Case Keys.PageUp, Keys.PageDown
                ' PageUp and PageDown pass the key code to hyousentaku with the same first
                ' argument 3 that the F9 redraw uses.
                hyousentaku(3, e.KeyCode)
            Case Keys.Add
                ' Only Add on rows 2 to 6 calls okikaekamoku(2, 1, row) before the text is read.
                ' Row 1 and the Enter branch skip this call.
                If Val(datano) > 1 Then
                    okikaekamoku(2, 1, Val(datano))
                End If
                Select Case Val(datano)
                    Case 1
                        Kamoku = kasikamoku1.Text
                    Case 2
                        Kamoku = kasikamoku2.Text
                    Case 3
                        Kamoku = kasikamoku3.Text
                    Case 4
                        Kamoku = kasikamoku4.Text
                    Case 5
                        Kamoku = kasikamoku5.Text
                    Case 6
                        Kamoku = kasikamoku6.Text
                End Select
                ' DataTeigi.flag works as a found marker here: it is reset to 0 and set to 1 only
                ' when the loop finds a matching code.
                DataTeigi.flag = 0
                ' Linear search of DataTeigi.kamoku entries 1 to 216 for the first kamokucode
                ' equal to Val of the text; for example, text "511" selects the entry whose code
                ' is 511. Empty or non-numeric text gives Val 0, so it matches only an entry coded
                ' 0. Exit For keeps the first match if codes repeat.
                For aho1 = 1 To 216
                    If Val(Kamoku) = DataTeigi.kamoku(aho1).kamokucode Then
                        ' The matched entry is copied into senkasikamoku, which the kasishou and
                        ' kasihojo handlers for this row read afterwards.
                        DataTeigi.senkasikamoku = DataTeigi.kamoku(aho1)
                        okikaekamoku(2, 2, Val(datano))
                        DataTeigi.flag = 1
                        Exit For
                    End If
                Next
                ' With no match, okikaekamoku(2, 9, row) runs and focus jumps to the row's
                ' karikingaku, skipping kasishou. In this Add branch senkasikamoku keeps whatever
                ' entry it held before.
                If DataTeigi.flag = 0 Then
                    '0なら該当する勘定科目無し
                    okikaekamoku(2, 9, Val(datano))
                    '勘定科目メッセジ
                    Select Case Val(datano)
                        Case 1
                            karikingaku1.Focus()
                        Case 2
                            karikingaku2.Focus()
                        Case 3
                            karikingaku3.Focus()
                        Case 4
                            karikingaku4.Focus()
                        Case 5
                            karikingaku5.Focus()
                        Case 6
                            karikingaku6.Focus()
                    End Select
                Else
                    '相手勘定へ移動
                    Select Case Val(datano)
                        Case 1
                            kasishou1.Focus()
                        Case 2
                            kasishou2.Focus()
                        Case 3
                            kasishou3.Focus()
                        Case 4
                            kasishou4.Focus()
                        Case 5
                            kasishou5.Focus()
                        Case 6
                            kasishou6.Focus()
                    End Select
                End If
            ' Enter repeats the Add lookup without the earlier okikaekamoku(2, 1, row) call.
            ' Unlike Add, it also sets senkasikamoku.kakunin to 9 when no code matches.
            Case Keys.Enter
                Select Case Val(datano)
                    Case 1
                        Kamoku = kasikamoku1.Text
                    Case 2
                        Kamoku = kasikamoku2.Text
                    Case 3
                        Kamoku = kasikamoku3.Text
                    Case 4
                        Kamoku = kasikamoku4.Text
                    Case 5
                        Kamoku = kasikamoku5.Text
                    Case 6
                        Kamoku = kasikamoku6.Text
                End Select
                DataTeigi.flag = 0
                For aho1 = 1 To 216
                    If Val(Kamoku) = DataTeigi.kamoku(aho1).kamokucode Then
                        DataTeigi.senkasikamoku = DataTeigi.kamoku(aho1)
                        okikaekamoku(2, 2, Val(datano))
                        DataTeigi.flag = 1
                        Exit For
                    End If
                Next
                If DataTeigi.flag = 0 Then
                    '0なら該当する勘定科目無し
                    DataTeigi.senkasikamoku.kakunin = 9
                    okikaekamoku(2, 9, Val(datano))
                    '勘定科目メッセジ
                    Select Case Val(datano)
                        Case 1
                            karikingaku1.Focus()
                        Case 2
                            karikingaku2.Focus()
                        Case 3
                            karikingaku3.Focus()
                        Case 4
                            karikingaku4.Focus()
                        Case 5
                            karikingaku5.Focus()
                        Case 6
                            karikingaku6.Focus()
                    End Select
                Else
                    '相手勘定へ移動
                    Select Case Val(datano)
                        Case 1
                            kasishou1.Focus()
                        Case 2
                            kasishou2.Focus()
                        Case 3
                            kasishou3.Focus()
                        Case 4
                            kasishou4.Focus()
                        Case 5
                            kasishou5.Focus()
                        Case 6
                            kasishou6.Focus()
                    End Select
                End If
            ' Escape only moves focus to Button3; the program ends only when Button3 is clicked.
            Case Keys.Escape
                Button3.Focus()

        End Select

    End Sub

    ''' <summary>
    ''' Any kasikamoku box losing focus hides kamokuhyou; the kasishou and kasihojo GotFocus
    ''' handlers show it again.
    ''' </summary>
    Private Sub kasikamoku1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kasikamoku1.LostFocus, kasikamoku2.LostFocus, kasikamoku3.LostFocus, kasikamoku4.LostFocus, kasikamoku5.LostFocus, kasikamoku6.LostFocus
        '科目表示なし
        kamokuhyou.Visible = False

    End Sub

    Private Sub kasishou_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kasishou1.GotFocus, kasishou2.GotFocus, kasishou3.GotFocus, kasishou4.GotFocus, kasishou5.GotFocus, kasishou6.GotFocus

        Dim tex As TextBox
        tex = sender
        Dim datano As String
        Dim Shouhi As String
        Dim shouhino As Integer
        Dim bangou As Integer
        datano = Trim(tex.Name.Replace("kasishou", ""))
        Shouhi = tex.Text
        '科目表示あり
        kamokuhyou.Visible = True
        ' Entering kasishou shows the list panel, resets DataTeigi.shouhino to 1 and draws the
        ' list with hyousentaku(4, 0) before the box's value is checked.
        DataTeigi.shouhino = 1
        hyousentaku(4, 0)

        ' An empty box sets kamokuhenmae to 999. The comparison below then fails unless the
        ' selected code is itself 999, which forces the reload from senkasikamoku.
        If Shouhi = "" Then
            '消費税区分なしの場合
            DataTeigi.kamokuhenmae = 999
        End If
        '抽出する消費税区分
        If DataTeigi.kamokuhenmae = DataTeigi.senkasikamoku.kamokucode Then
            '同じい消費税設定
            shouhino = Val(Shouhi)
        Else
            '以前のデータと違う消費税区分
            bangou = DataTeigi.senkasikamoku.shouhino
            Snyusen.shouhikubunsentaku(bangou)
            okikaeshou(2, 1, Val(datano))
        End If
        ' The row is recorded in DataTeigi.genzaidatano after the reload; kasihojo_GotFocus writes
        ' the same field.
        DataTeigi.genzaidatano = Val(datano)
    End Sub


    Private Sub kasishou_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles kasishou1.KeyDown, kasishou2.KeyDown, kasishou3.KeyDown, kasishou4.KeyDown, kasishou5.KeyDown, kasishou6.KeyDown
        Dim text1 As TextBox
        text1 = sender
        Dim datano As String
        Dim Shouhizei As String
        Dim bangou, shouhino, kamokuno As Integer
        datano = Trim(text1.Name.Replace("kasishou", ""))
        Shouhizei = ""

        'キー判断
        Select Case (e.KeyCode)
            ' Left goes back to the same row's kasikamoku.
            Case Keys.Left
                Select Case (Val(datano))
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

            Case Keys.PageUp, Keys.PageDown
                hyousentaku(4, e.KeyCode)

            ' Enter and Add are handled the same way here: both read the row's kasishou text and
            ' check it against the shouhizeikubun range.
            Case Keys.Enter, Keys.Add
                Select Case (Val(datano))
                    Case 1
                        Shouhizei = kasishou1.Text
                    Case 2
                        Shouhizei = kasishou2.Text
                    Case 3
                        Shouhizei = kasishou3.Text
                    Case 4
                        Shouhizei = kasishou4.Text
                    Case 5
                        Shouhizei = kasishou5.Text
                    Case 6
                        Shouhizei = kasishou6.Text
                End Select
                bangou = Val(Shouhizei)
                ' Only 1 to 35 inclusive is accepted. For example, "12" gives bangou 12, and
                ' shouhizeikubun(12).hyoumei is copied into DataTeigi.shouhimei and into
                ' senkasikamoku. "0", "36" or empty text (Val 0) go to the Else branch.
                If bangou >= 1 And bangou <= 35 Then
                    DataTeigi.shouhibangou = bangou
                    DataTeigi.shouhimei = DataTeigi.shouhizeikubun(bangou).hyoumei
                    DataTeigi.senkasikamoku.shouhino = DataTeigi.shouhibangou
                    DataTeigi.senkasikamoku.shouhimei = DataTeigi.shouhimei
                    okikaeshou(2, 1, Val(datano))
                    '補助登録がない時
                    If DataTeigi.senkasikamoku.hojoflag = 0 Then
                        okikaehojo(2, 9, Val(datano))
                        ' This choice reads senkarikamoku.kakunin, not the kasi entry: 9 sends
                        ' focus to kasikingaku, and any other value sends it to karikingaku.
                        Select Case (DataTeigi.senkarikamoku.kakunin)
                            Case 9
                                'カーソル「貸方金額」
                                Select Case (Val(datano))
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
                            Case Else
                                Select Case (Val(datano))
                                    Case 1
                                        karikingaku1.Focus()
                                    Case 2
                                        karikingaku2.Focus()
                                    Case 3
                                        karikingaku3.Focus()
                                    Case 4
                                        karikingaku4.Focus()
                                    Case 5
                                        karikingaku5.Focus()
                                    Case 6
                                        karikingaku6.Focus()
                                End Select
                        End Select

                    Else
                        'カーソル「貸方補助」へ移動
                        Select Case (Val(datano))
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
                    End If
                Else
                    ' An out-of-range value beeps and restores a number without changing
                    ' senkasikamoku.shouhino, and focus stays in the box. A kamokuno of 50 to 57
                    ' inclusive always restores 3; for example, kamokuno 52 gives 3, and kamokuno
                    ' 60 gives the stored shouhino.
                    Call Beep()
                    '以前のデータを設定する
                    bangou = DataTeigi.senkasikamoku.shouhino
                    kamokuno = DataTeigi.senkasikamoku.kamokuno
                    If kamokuno >= 50 AndAlso kamokuno <= 57 Then
                        shouhino = 3
                    Else
                        shouhino = DataTeigi.senkasikamoku.shouhino
                    End If
                    Snyusen.shouhikubunsentaku(shouhino)
                    okikaeshou(2, 1, Val(datano))
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Any kasishou box losing focus hides the list panel.
    ''' </summary>
    Private Sub kasishou1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kasishou1.LostFocus, kasishou2.LostFocus, kasishou3.LostFocus, kasishou4.LostFocus, kasishou5.LostFocus, kasishou6.LostFocus
        kamokuhyou.Visible = False
    End Sub

    Private Sub kasihojo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kasihojo1.GotFocus, kasihojo2.GotFocus, kasihojo3.GotFocus, kasihojo4.GotFocus, kasihojo5.GotFocus, kasihojo6.GotFocus
        Dim text As TextBox
        text = sender
        Dim datano As String
        Dim Hojo As String
        datano = Trim(text.Name.Replace("kasihojo", ""))
        Hojo = ""
        'カーソルが来た時の処理
        If DataTeigi.senkasikamoku.hojoflag = 0 Then
            Select Case (Val(datano))
                Case 1
                    karikingaku1.Focus()
                Case 2
                    karikingaku2.Focus()
                Case 3
                    karikingaku3.Focus()
                Case 4
                    karikingaku4.Focus()
                Case 5
                    karikingaku5.Focus()
                Case 6
                    karikingaku6.Focus()
            End Select
        Else
            ' Otherwise the row is recorded, the panel is shown, and the list is loaded by
            ' hojonyusen for the selected kamokucode. Then hojono is reset to 0 and the list is
            ' drawn with hyousentaku(0, 0).
            DataTeigi.genzaidatano = Val(datano)
            kamokuhyou.Visible = True
            Snyusen.hojonyusen(1, DataTeigi.senkasikamoku.kamokucode, 0)
            DataTeigi.hojono = 0
            hyousentaku(0, 0)
            '補助初期設定との比較
            DataTeigi.siwake = DataTeigi.hyousiwake(Val(datano))
            If DataTeigi.siwake.kasihojono >= 1 Then
                okikaehojo(2, 1, Val(datano))
            End If
        End If
    End Sub

    Private Sub kasihojo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles kasihojo1.KeyDown, kasihojo2.KeyDown, kasihojo3.KeyDown, kasihojo4.KeyDown, kasihojo5.KeyDown, kasihojo6.KeyDown
        Dim text1 As TextBox
        text1 = sender
        Dim datano As String
        Dim Hojo As String
        datano = Trim(text1.Name.Replace("kasihojo", ""))
        Hojo = ""
        'キー判断
        Select Case (e.KeyCode)
            ' Left goes back to the same row's kasishou.
            Case Keys.Left
                Select Case (Val(datano))
                    Case 1
                        kasishou1.Focus()
                    Case 2
                        kasishou2.Focus()
                    Case 3
                        kasishou3.Focus()
                    Case 4
                        kasishou4.Focus()
                    Case 5
                        kasishou5.Focus()
                    Case 6
                        kasishou6.Focus()
                End Select
            Case Keys.PageUp, Keys.PageDown
                ' PageUp and PageDown page the list that kasihojo_GotFocus loaded, using the same
                ' first argument 0.
                hyousentaku(0, e.KeyCode)
            Case Keys.Enter, Keys.Add
                '補助コピー機能追加
                If Val(datano) > 1 And e.KeyCode = Keys.Add Then
                    okikaehojo(1, 4, Val(datano))
                End If
                Select Case (Val(datano))
                    Case 1
                        Hojo = kasihojo1.Text
                    Case 2
                        Hojo = kasihojo2.Text
                    Case 3
                        Hojo = kasihojo3.Text
                    Case 4
                        Hojo = kasihojo4.Text
                    Case 5
                        Hojo = kasihojo5.Text
                    Case 6
                        Hojo = kasihojo6.Text
                End Select
                ' Valid numbers run from 1 to DataTeigi.hojomax. For example, with hojomax 20, "7"
                ' picks hyouhojo(7), while "0", "25" or empty text fall back to entry 1. Both
                ' branches then make the same writes, so an invalid entry is never rejected.
                If Val(Hojo) >= 1 And Val(Hojo) <= DataTeigi.hojomax Then
                    '補助科目コードを記録
                    DataTeigi.AuxiliaryBuffer = DataTeigi.hyouhojo(Val(Hojo))
                    okikaehojo(2, 2, Val(datano))
                    ' The chosen hojo and hojono go into senkasikamoku. hojono is also stored in
                    ' dummykasihojono at this row's index, so each row keeps its own value.
                    DataTeigi.senkasikamoku.hojo = DataTeigi.AuxiliaryBuffer.hojo
                    DataTeigi.senkasikamoku.hojono = DataTeigi.AuxiliaryBuffer.hojono
                    DataTeigi.dummykasihojono(Val(datano)) = DataTeigi.AuxiliaryBuffer.hojono
                Else
                    Hojo = "1"
                    DataTeigi.AuxiliaryBuffer = DataTeigi.hyouhojo(Val(Hojo))
                    okikaehojo(2, 2, Val(datano))
                    DataTeigi.senkasikamoku.hojo = DataTeigi.AuxiliaryBuffer.hojo
                    DataTeigi.senkasikamoku.hojono = DataTeigi.AuxiliaryBuffer.hojono
                    DataTeigi.dummykasihojono(Val(datano)) = DataTeigi.AuxiliaryBuffer.hojono
                End If
                '貸方前残とのカーソル移動を反対にする
                '0510
                Select Case (DataTeigi.senkarikamoku.kakunin)
                    Case 9
                        Select Case (Val(datano))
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
                    Case Else
                        Select Case (Val(datano))
                            Case 1
                                karikingaku1.Focus()
                            Case 2
                                karikingaku2.Focus()
                            Case 3
                                karikingaku3.Focus()
                            Case 4
                                karikingaku4.Focus()
                            Case 5
                                karikingaku5.Focus()
                            Case 6
                                karikingaku6.Focus()
                        End Select
                End Select
        End Select
    End Sub

    Private Sub kasihojo_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kasihojo1.LostFocus, kasihojo2.LostFocus, kasihojo3.LostFocus, kasihojo4.LostFocus, kasihojo5.LostFocus, kasihojo6.LostFocus
        kamokuhyou.Visible = False
    End Sub

    Private Sub kasikingaku_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles kasikingaku1.KeyDown, kasikingaku2.KeyDown, kasikingaku3.KeyDown, kasikingaku4.KeyDown, kasikingaku5.KeyDown, kasikingaku6.KeyDown
        Dim text1 As TextBox
        text1 = sender
        Dim datano As String
        Dim Kingaku As String
        datano = Trim(text1.Name.Replace("kasikingaku", ""))
        Kingaku = ""
        Select Case (e.KeyCode)
            ' PageUp and Left both move focus back to the row's karikingaku.
            Case Keys.PageUp, Keys.Left
                Select Case (Val(datano))
                    Case 1
                        karikingaku1.Focus()
                    Case 2
                        karikingaku2.Focus()
                    Case 3
                        karikingaku3.Focus()
                    Case 4
                        karikingaku4.Focus()
                    Case 5
                        karikingaku5.Focus()
                    Case 6
                        karikingaku6.Focus()
                End Select

            Case Keys.Add, Keys.Enter
                ' The first check reads the row's kasikamoku text. Val 0 (empty, non-numeric or
                ' "0") calls okikaekingaku(2, 9, row).
                Select Case (Val(datano))
                    Case 1
                        Kingaku = kasikamoku1.Text
                    Case 2
                        Kingaku = kasikamoku2.Text
                    Case 3
                        Kingaku = kasikamoku3.Text
                    Case 4
                        Kingaku = kasikamoku4.Text
                    Case 5
                        Kingaku = kasikamoku5.Text
                    Case 6
                        Kingaku = kasikamoku6.Text
                End Select
                If Val(Kingaku) = 0 Then
                    okikaekingaku(2, 9, Val(datano))
                End If
                ' The second check reads the row's kasikingaku text, and Val 0 calls
                ' okikaekingaku(2, 1, row). Both calls can run for one key press.
                Select Case (Val(datano))
                    Case 1
                        Kingaku = kasikingaku1.Text
                    Case 2
                        Kingaku = kasikingaku2.Text
                    Case 3
                        Kingaku = kasikingaku3.Text
                    Case 4
                        Kingaku = kasikingaku4.Text
                    Case 5
                        Kingaku = kasikingaku5.Text
                    Case 6
                        Kingaku = kasikingaku6.Text
                End Select
                If Val(Kingaku) = 0 Then
                    okikaekingaku(2, 1, Val(datano))
                End If
                ' After the checks, focus always moves on to the row's aitesakiban, whatever the
                ' checks found.
                Select Case (Val(datano))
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
        End Select
    End Sub

    Private Sub kasikingaku_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kasikingaku1.LostFocus
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        '入力終了ボタン
        If DataTeigi.tuki >= 1 And DataTeigi.tuki <= 13 Then
            Snyusen.kamokunyusen(3, 0, 0)
            Snyusen.datanyusen(3, 0)
            Snyusen.siwakenyusen(51, 0) '得意先、摘要等の複写用テーブル
        End If
        '科目残高計算
        kzankeisan.kamokuzankousin()
        kzankeisan.hojozankousin()

        ' dataokikae(0, 0) is the last call before End. End stops the program at once without
        ' raising FormClosing or other form events, so any work needed on exit has to be placed
        ' above it.
        dataokikae(0, 0)
        'プロジェクトを終了する
        End
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '仕訳複写
        If DataTeigi.tuki >= 1 And DataTeigi.tuki <= 13 Then
            Snyusen.kamokunyusen(3, 0, 0)
            Snyusen.datanyusen(3, 0)
            Snyusen.siwakenyusen(6, 0)
            dataokikae(0, 0)
        End If
        tukinyu.Focus()
    End Sub
    Private Sub aitesakinonyu_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles aitesakinonyu.GotFocus
        '起動_1/7追加

        kamokuhyou.Visible = True
        '貸方or借方

        If DataTeigi.kouflag = 0 Then
            '相手先入力
            If DataTeigi.hyoujiflag = 0 Then
                lblkamo.text = Mid(DataTeigi.senkarikamoku.hyoukamomei, 1, 4)

                Snyusen.aitesakinyusen(1, DataTeigi.senkarikamoku.kamokucode, 0)
            Else
                lblkamo.Text = Mid(DataTeigi.senkasikamoku.hyoukamomei, 1, 4)

                Snyusen.aitesakinyusen(1, DataTeigi.senkasikamoku.kamokucode, 0)
            End If
            hyousentaku(1, 0)
            ' The proposed new number is one past the current maximum; for example, aitesakimax 14
            ' puts "15" in the box. The tekiyou branch does the same with tekiyoumax.
            aitesakinonyu.Text = (DataTeigi.aitesakimax + 1)
        Else
            '摘要入力
            If DataTeigi.hyoujiflag = 0 Then
                lblkamo.text = Mid(DataTeigi.senkarikamoku.hyoukamomei, 1, 4)
                Snyusen.tekiyounyusen(1, DataTeigi.senkarikamoku.kamokucode, 0)
            Else
                lblkamo.text = Mid(DataTeigi.senkasikamoku.hyoukamomei, 1, 4)
                Snyusen.tekiyounyusen(1, DataTeigi.senkasikamoku.kamokucode, 0)
            End If

            hyousentaku(2, 0)

            aitesakinonyu.Text = (DataTeigi.tekiyoumax + 1)

        End If

        ' Both button captions are always rebuilt, one from the kari entry and one from the kasi
        ' entry, each using up to 7 characters of kamokumei, whatever hyoujiflag is. The name box
        ' is then cleared and the kana box is preset to the character shown.
        aitesakicmd0.Text = "「" & Mid(DataTeigi.senkarikamoku.kamokumei, 1, 7) & "」 に登録する"
        aitesakicmd1.Text = "「" & Mid(DataTeigi.senkasikamoku.kamokumei, 1, 7) & "」 に登録する"
        aitesakimeinyu.Text = ""
        aitesakikananyu.Text = "ｱ"

    End Sub

End Class
