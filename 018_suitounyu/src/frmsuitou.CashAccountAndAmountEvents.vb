Partial Public Class frmsuitou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles keys in the cash account code box. F9 switches between two list modes and reloads
    ''' the list, PageUp and PageDown page it, Enter looks the typed code up in DataTeigi.kamoku,
    ''' and Escape or a code of 0 moves focus to Button3.
    ''' </summary>
    Private Sub suikamokunyu_KeyDown(sender As Object, e As KeyEventArgs) Handles suikamokunyu.KeyDown
        Dim kensakumoji As String = ""
        Dim i As Integer
        Select Case e.KeyCode
            Case Keys.F9
                '選択表示・全て表示
                Select Case DataTeigi.kamokuflag
                    ' A kamokuflag other than 0 or 1 matches neither case, so the flag and label
                    ' stay as they are, but the list is still reloaded below.
                    Case 0
                        DataTeigi.kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        DataTeigi.kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                Snyusen.kamokunyusen(1, 0, 0)
                ' kamokuno is set back to 1 before hyousentaku(3, 0) redraws the reloaded list,
                ' the same pattern the tax box uses with shouhino.
                DataTeigi.kamokuno = 1
                hyousentaku(3, 0)
            Case Keys.PageDown, Keys.PageUp
                hyousentaku(3, e.KeyCode)
            Case Keys.Enter
                ' Val reads leading digits only, so "105" gives 105, "12ab" gives 12, and empty or
                ' non-numeric text gives 0 and takes the exit below.
                kensakumoji = suikamokunyu.Value
                ' 0は入力終了へ
                If Val(kensakumoji) = 0 Then
                    Button3.Focus()
                    Exit Sub
                End If
                ' flag is cleared first so that a match left over from an earlier lookup cannot
                ' pass the check after the loop.
                DataTeigi.flag = 0
                ' Only entries 1 to 216 are searched, and the first one whose kamokucode equals
                ' the typed number is copied whole into suikamoku; a later duplicate code is never
                ' reached.
                For i = 1 To 216
                    If Val(kensakumoji) = DataTeigi.kamoku(i).kamokucode Then
                        DataTeigi.suikamoku = DataTeigi.kamoku(i)
                        DataTeigi.flag = 1
                        Exit For
                    End If
                Next i
                ' 該当する科目がない
                If DataTeigi.flag = 0 Then
                    Beep()
                    Exit Sub
                End If
                ' 補助は科目ごとに選び直す
                DataTeigi.suikamoku.hojono = 0
                okikaekamoku(0, 0, 0)
                suishounyu.Focus()
            Case Keys.Escape
                Button3.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' The table is hidden whenever the account box loses focus; the tax and sub account boxes show
    ''' it again in their GotFocus handlers.
    ''' </summary>
    Private Sub suikamokunyu_LostFocus(sender As Object, e As EventArgs) Handles suikamokunyu.LostFocus
        kamokuhyou.Visible = False
    End Sub

    Private Sub suishounyu_GotFocus(sender As Object, e As EventArgs) Handles suishounyu.GotFocus
        kamokuhyou.Visible = True
        ' shouhino goes to 1 before hyousentaku(4, 0) draws the tax list, mirroring kamokuno for
        ' the account list; then the account's stored tax number is selected and shown through
        ' okikaeshou.
        DataTeigi.shouhino = 1
        hyousentaku(4, 0)
        '科目の消費税区分を表示
        Snyusen.shouhikubunsentaku(DataTeigi.suikamoku.shouhino)
        okikaeshou(0, 0, 0)
    End Sub

    Private Sub suishounyu_KeyDown(sender As Object, e As KeyEventArgs) Handles suishounyu.KeyDown
        Dim shouhi As Integer
        Select Case e.KeyCode
            Case Keys.Left
                suikamokunyu.Focus()
            Case Keys.PageDown, Keys.PageUp
                hyousentaku(4, e.KeyCode)
            Case Keys.Enter
                ' Assigning Val's result to an Integer rounds it, so "12" gives 12 and "3.6" gives
                ' 4.
                shouhi = Val(suishounyu.Text)
                ' Codes 1 to 35 are accepted. Entering 12 stores 12 and shouhizeikubun(12).hyoumei
                ' both in the shared shouhibangou and shouhimei, which okikaeshou reads, and in
                ' suikamoku, which the error branch below falls back to.
                If shouhi >= 1 And shouhi <= 35 Then
                    DataTeigi.shouhibangou = shouhi
                    DataTeigi.shouhimei = DataTeigi.shouhizeikubun(shouhi).hyoumei
                    DataTeigi.suikamoku.shouhino = DataTeigi.shouhibangou
                    DataTeigi.suikamoku.shouhimei = DataTeigi.shouhimei
                    okikaeshou(0, 0, 0)
                    '補助登録有りの時は補助へ
                    If DataTeigi.suikamoku.hojoflag = 1 Then
                        suihojonyu.Focus()
                    Else
                        ' Without a sub account the sub display is cleared and the month loads at
                        ' once; hojono was set to 0 when the account was chosen, so tukiyomikomi
                        ' takes the balance of the whole account.
                        okikaehojo(0, 9, 0)
                        tukiyomikomi()
                    End If
                Else
                    ' A rejected code leaves suikamoku.shouhino unchanged, so the tax stored for
                    ' the account is selected and shown again in place of the bad entry.
                    Beep()
                    Snyusen.shouhikubunsentaku(DataTeigi.suikamoku.shouhino)
                    okikaeshou(0, 0, 0)
                End If
        End Select
    End Sub

    Private Sub suishounyu_LostFocus(sender As Object, e As EventArgs) Handles suishounyu.LostFocus
        kamokuhyou.Visible = False
    End Sub

    Private Sub suihojonyu_GotFocus(sender As Object, e As EventArgs) Handles suihojonyu.GotFocus
        kamokuhyou.Visible = True
        '科目の補助を表示
        Snyusen.hojonyusen(1, DataTeigi.suikamoku.kamokucode, 0)
        ' hojono is reset to 0 each time the box is entered, after hojonyusen has loaded the sub
        ' accounts of suikamoku.kamokucode and before hyousentaku(0, 0) draws them.
        DataTeigi.hojono = 0
        hyousentaku(0, 0)
    End Sub

    Private Sub suihojonyu_KeyDown(sender As Object, e As KeyEventArgs) Handles suihojonyu.KeyDown
        Dim hojoban As Integer
        Select Case e.KeyCode
            Case Keys.Left
                suishounyu.Focus()
            Case Keys.PageDown, Keys.PageUp
                hyousentaku(0, e.KeyCode)
            Case Keys.Enter
                hojoban = Val(suihojonyu.Text)
                ' Valid numbers run from 1 to hojomax. For 3, sortno, hojono and hyouhomei of
                ' hyouhojo(3) are copied into suikamoku; tukiyomikomi then reads hojono, so these
                ' copies must come before that call.
                If hojoban >= 1 And hojoban <= DataTeigi.hojomax Then
                    okikaehojo(0, 0, hojoban)
                    DataTeigi.suikamoku.hojo = DataTeigi.hyouhojo(hojoban).sortno
                    DataTeigi.suikamoku.hojono = DataTeigi.hyouhojo(hojoban).hojono
                    DataTeigi.suikamoku.hojomei = DataTeigi.hyouhojo(hojoban).hyouhomei
                    kamokuhyou.Visible = False
                    tukiyomikomi()
                Else
                    Beep()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Loads the month of the chosen account: the opening balance, its entries in day order, the
    ''' last entry in row 1 and the focus on the next blank row.
    ''' </summary>
    Private Sub tukiyomikomi()
        '月初残高
        If DataTeigi.suikamoku.hojono >= 1 Then
            ' A hojono of 1 or more loads the opening balance of that sub account for month tuki;
            ' 0, as set when a new account is chosen, loads the balance of the account itself.
            Snyusen.hojonyusen(4, DataTeigi.suikamoku.hojono, DataTeigi.tuki)
        Else
            Snyusen.kamokunyusen(4, DataTeigi.suikamoku.kamokuno, DataTeigi.tuki)
        End If
        ' The opening balance is copied here, before siwakenyusen(3, 0) overwrites maezandata.
        tukishozan.Value = DataTeigi.maezandata
        '科目の仕訳を日付順に（maezandata は月末残高になる）
        Snyusen.siwakenyusen(3, 0)
        dataokikae(0, 0)
        dataokikae(10, 0)
        ' With entries, the last one (number tukimax) goes in row 1 and input continues in row 2,
        ' numbered tukimax + 1; for tukimax = 8, row 1 shows entry 8 and row 2 gets 9. With none,
        ' row 1 takes the new entry, numbered 1 when tukimax is 0.
        If DataTeigi.tukimax >= 1 Then
            Snyusen.siwakenyusen(1, DataTeigi.tukimax)
            dataokikae(5, 1)
            '1行目の前の残高へ戻す
            maezankeisan()
            hyouzankeisan()
            hinyu2.Focus()
            DataTeigi.densortnum(2) = DataTeigi.tukimax + 1
        Else
            hinyu1.Focus()
            DataTeigi.densortnum(1) = DataTeigi.tukimax + 1
        End If
    End Sub

    Private Sub karikingaku1_GotFocus(sender As Object, e As EventArgs) Handles karikingaku1.GotFocus
        Dim tbo As TextBox = CType(sender, TextBox)
        ' The row number comes from the control name: "karikingaku1" loses its prefix to leave
        ' "1", and Val gives 1.
        Dim strname As String = Trim(tbo.Name.Replace("karikingaku", ""))
        rangaihelp(1, 9, Val(strname))
    End Sub

    ''' <summary>
    ''' One handler serves all six debit boxes; Left moves to the description name of the same row,
    ''' found from the name as above, so karikingaku4 goes to tekiyoumei4.
    ''' </summary>
    Private Sub karikingaku1_KeyDown(sender As Object, e As KeyEventArgs) Handles karikingaku1.KeyDown, karikingaku2.KeyDown, karikingaku3.KeyDown, karikingaku4.KeyDown, karikingaku5.KeyDown, karikingaku6.KeyDown
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("karikingaku", ""))
        Select Case e.KeyCode
            Case Keys.Left
                Select Case Val(strname)
                    Case 1
                        tekiyoumei1.Focus()
                    Case 2
                        tekiyoumei2.Focus()
                    Case 3
                        tekiyoumei3.Focus()
                    Case 4
                        tekiyoumei4.Focus()
                    Case 5
                        tekiyoumei5.Focus()
                    Case 6
                        tekiyoumei6.Focus()
                End Select
        End Select
    End Sub

    Private Sub kasikingaku1_GotFocus(sender As Object, e As EventArgs) Handles kasikingaku1.GotFocus
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("kasikingaku", ""))
        ' The second argument is 10 here and 9 in the debit box; the row comes from the name
        ' suffix in the same way.
        rangaihelp(1, 10, Val(strname))
    End Sub

    Private Sub kasikingaku1_KeyDown(sender As Object, e As KeyEventArgs) Handles kasikingaku1.KeyDown, kasikingaku2.KeyDown, kasikingaku3.KeyDown, kasikingaku4.KeyDown, kasikingaku5.KeyDown, kasikingaku6.KeyDown
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("kasikingaku", ""))
        Dim i As Integer
        Select Case e.KeyCode
            Case Keys.Left
                Select Case Val(strname)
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
            ' Enter saves the row through siwakeokikae and calls hyouzankeisan before focus moves
            ' to the next row's date box.
            Case Keys.Enter
                '行の登録　(行, 日, 入金, 出金)
                Select Case Val(strname)
                    Case 1
                        siwakeokikae(1, hinyu1.Value, karikingaku1.Value, kasikingaku1.Value)
                    Case 2
                        siwakeokikae(2, hinyu2.Value, karikingaku2.Value, kasikingaku2.Value)
                    Case 3
                        siwakeokikae(3, hinyu3.Value, karikingaku3.Value, kasikingaku3.Value)
                    Case 4
                        siwakeokikae(4, hinyu4.Value, karikingaku4.Value, kasikingaku4.Value)
                    Case 5
                        siwakeokikae(5, hinyu5.Value, karikingaku5.Value, kasikingaku5.Value)
                    Case 6
                        siwakeokikae(6, hinyu6.Value, karikingaku6.Value, kasikingaku6.Value)
                End Select
                hyouzankeisan()
                '次の行へ
                Select Case Val(strname)
                    Case 1
                        hinyu2.Focus()
                    Case 2
                        hinyu3.Focus()
                    Case 3
                        hinyu4.Focus()
                    Case 4
                        hinyu5.Focus()
                    Case 5
                        hinyu6.Focus()
                    Case 6
                        ' 6行目は1行ずつ上へ送る
                        DataTeigi.maezandata = zannyu1.Value
                        dataokikae(7, 1)
                        For i = 1 To 5
                            DataTeigi.siwake = DataTeigi.hyousiwake(i)
                            dataokikae(5, i)
                        Next
                        ' Row 6 then gets the entry after its old one when that exists: with
                        ' densortnum(6) = 8 and tukimax = 10 entry 9 is loaded, while with tukimax
                        ' = 8 row 6 goes through datashoki(1) and dataokikae(9, 6) instead.
                        If (DataTeigi.densortnum(6) + 1) <= DataTeigi.tukimax Then
                            Snyusen.siwakenyusen(1, DataTeigi.densortnum(6) + 1)
                            dataokikae(5, 6)
                        Else
                            DataTeigi.datashoki(1)
                            dataokikae(9, 6)
                        End If
                        hyouzankeisan()
                        hinyu6.Focus()
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Every credit box calls rangaihelp(9, 0, 0) when it loses focus, whichever row it is in.
    ''' </summary>
    Private Sub kasikingaku1_LostFocus(sender As Object, e As EventArgs) Handles kasikingaku1.LostFocus, kasikingaku2.LostFocus, kasikingaku3.LostFocus, kasikingaku4.LostFocus, kasikingaku5.LostFocus, kasikingaku6.LostFocus
        rangaihelp(9, 0, 0)
    End Sub

    ''' <summary>
    ''' Returns focus to the date of the row held in genzaidatano; a value outside 1 to 6 leaves
    ''' focus where it is.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        '戻る　現在行の日付へ
        Select Case DataTeigi.genzaidatano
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
    End Sub

    ''' <summary>
    ''' Button1 to Button3 share this handler and the LostFocus one below, so the highlight color
    ''' and its reset must be changed together.
    ''' </summary>
    Private Sub Button1_GotFocus(sender As Object, e As EventArgs) Handles Button1.GotFocus, Button2.GotFocus, Button3.GotFocus
        Dim btn As Button = CType(sender, Button)
        ' フォーカスのあるボタンに色を付ける
        btn.BackColor = Color.Red
    End Sub

    Private Sub Button1_LostFocus(sender As Object, e As EventArgs) Handles Button1.LostFocus, Button2.LostFocus, Button3.LostFocus
        Dim btn As Button = CType(sender, Button)
        ' デザイナーの色に戻す
        btn.BackColor = Color.Yellow
    End Sub

End Class
