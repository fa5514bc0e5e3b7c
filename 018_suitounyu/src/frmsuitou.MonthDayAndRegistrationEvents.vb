' Handles keyboard and focus events for a month field, six day-entry rows (hinyu1 to hinyu6), a
' registration panel for counterparty or description entries, and three commit buttons. All state
' is shared through DataTeigi fields, and Snyusen reads and writes records, keyed by the numeric
' code passed as each call's first argument. A day row's number comes from the suffix of its
' control name. GotFocus records that number in DataTeigi.genzaidatano, and the registration panel
' later uses it to return focus to the matching row. The up and down keys move between the six
' rows, and at the top or bottom row they scroll a window over the month's records, bounded by
' DataTeigi.densortnum and DataTeigi.tukimax.
Partial Public Class frmsuitou
    Inherits System.Windows.Forms.Form

    Private Sub tukinyu_GotFocus1(sender As Object, e As System.EventArgs) Handles tukinyu.GotFocus

        ' Each time the month box gains focus, it redisplays the saved month and zeroes tukishozan
        ' before the refresh call dataokikae(10, 0).
        tukinyu.Text = DataTeigi.suitoutuki
        tukishozan.Value = 0
        dataokikae(10, 0)

    End Sub

    Private Sub tukinyu_KeyDown1(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles tukinyu.KeyDown


        Select Case e.KeyCode
            ' Delete resets both the Tag and the Value to 0, so a following Enter takes the "zero
            ' or less" branch.
            Case Keys.Delete                'DELキーの場合

                tukinyu.Tag = 0
                tukinyu.Value = 0

            Case Keys.Enter                    'ENTERキーの場合

                ' A month of zero or less moves focus to Button3, whose click commits and then
                ' ends the application.
                If Val(tukinyu.Value) <= 0 Then
                    Button3.Focus()

                Else
                    ' Months above 13 beep, and the text is replaced with the two-digit month
                    ' taken from characters 3 and 4 of kaisihi.
                    If tukinyu.Value > 13 Then
                        Beep()
                        tukinyu.Text = Val(Mid(DataTeigi.kaidata.kaisihi, 3, 2))
                    End If

                    DataTeigi.tuki = Val(tukinyu.Value)
                    DataTeigi.suitoutuki = DataTeigi.tuki

                    ' The year is chosen by month. Month 13 takes the first two characters of
                    ' kimatuhi. Months from the kaisihi month up to 12 take the first two
                    ' characters of kaisihi, and any other month takes kimatuhi's. For example, if
                    ' the kaisihi month is 4, month 10 uses kaisihi's year and month 3 uses
                    ' kimatuhi's.
                    If DataTeigi.tuki = 13 Then
                        DataTeigi.nen = Val(Mid(DataTeigi.kaidata.kimatuhi, 1, 2))
                    Else
                        If (DataTeigi.tuki >= Val(Mid(DataTeigi.kaidata.kaisihi, 3, 2))) And _
                            (DataTeigi.tuki <= 12) Then
                            DataTeigi.nen = Val(Mid(DataTeigi.kaidata.kaisihi, 1, 2))
                        Else
                            DataTeigi.nen = Val(Mid(DataTeigi.kaidata.kimatuhi, 1, 2))
                        End If
                    End If
                    suikamokunyu.Focus()
                End If
                ' Runs on every Enter, including the zero-month branch, where DataTeigi.nen keeps
                ' its previous value.
                Label16.Text = DataTeigi.nen
        End Select
    End Sub

    Private Sub hinyu1_GotFocus1(sender As Object, e As System.EventArgs) Handles hinyu1.GotFocus, _
        hinyu2.GotFocus, hinyu3.GotFocus, hinyu4.GotFocus, hinyu5.GotFocus, hinyu6.GotFocus

        Dim tBox As TextBox
        Dim dataseq As String

        tBox = CType(sender, TextBox)
        ' The row number is the text left after "hinyu" is removed from the control name, so
        ' "hinyu3" gives 3. Renaming these controls would break every handler in this file that
        ' uses this pattern.
        dataseq = Trim(tBox.Name.Replace("hinyu", ""))

        DataTeigi.datashoki(8)
        ' Range help is opened here for the row and is closed again by rangaihelp(9, 0, 0) in the
        ' LostFocus handler.
        rangaihelp(1, 1, Val(dataseq))

        ' Sets the current row before hyouzankeisan runs. aitesakicmd0_Click also reads this value
        ' to decide which aitesakiban or tekiyouban control gets focus.
        DataTeigi.genzaidatano = Val(dataseq)
        hyouzankeisan()

    End Sub

    Private Sub hinyu1_KeyDown1(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles hinyu1.KeyDown, _
        hinyu2.KeyDown, hinyu3.KeyDown, hinyu4.KeyDown, hinyu5.KeyDown, hinyu6.KeyDown

        Dim tBox As TextBox
        Dim dataseq As String
        Dim copyminus As String = ""
        Dim i As Integer

        tBox = CType(sender, TextBox)
        dataseq = Trim(tBox.Name.Replace("hinyu", ""))

        Select Case e.KeyCode

            Case Keys.Up                    '↑キーの場合

                ' Rows 2 to 6 simply move focus up one row. Row 1 instead scrolls the record
                ' window back by one.
                If Val(dataseq) >= 2 Then
                    Select Case Val(dataseq)
                        Case 6
                            hinyu5.Focus()
                        Case 5
                            hinyu4.Focus()
                        Case 4
                            hinyu3.Focus()
                        Case 3
                            hinyu2.Focus()
                        Case 2
                            hinyu1.Focus()
                    End Select

                ElseIf Val(dataseq) = 1 Then

                    ' Scrolling back needs a record before the one shown in row 1. With
                    ' densortnum(1) = 1 there is none, so it only beeps.
                    If DataTeigi.densortnum(Val(dataseq)) >= 2 Then

                        dataokikae(6, 1)                                                        '新規データ追加
                        ' Reads the record one position before row 1's and places it in row 1.
                        ' Both balances are then recomputed, maezankeisan before hyouzankeisan.
                        Snyusen.siwakenyusen(11, DataTeigi.densortnum(Val(dataseq)) - 1)        'データ読込

                        dataokikae(5, 1)                                                                    'データテーブルNO1へ

                        maezankeisan()
                        hyouzankeisan()

                    Else
                        Beep()                                                                              '対応する行がない

                    End If
                End If

            Case Keys.Down                                                                          '↓キー

                ' Moving down is refused while the current row's day is zero. The flag starts at 1
                ' and is cleared only for the row that sent the key.
                DataTeigi.flag = 1
                Select Case Val(dataseq)
                    Case 1
                        If Val(hinyu1.Text) = 0 Then DataTeigi.flag = 0
                    Case 2
                        If Val(hinyu2.Text) = 0 Then DataTeigi.flag = 0
                    Case 3
                        If Val(hinyu3.Text) = 0 Then DataTeigi.flag = 0
                    Case 4
                        If Val(hinyu4.Text) = 0 Then DataTeigi.flag = 0
                    Case 5
                        If Val(hinyu5.Text) = 0 Then DataTeigi.flag = 0
                    Case 6
                        If Val(hinyu6.Text) = 0 Then DataTeigi.flag = 0
                End Select

                If DataTeigi.flag = 0 Then Beep() : Exit Sub

                ' Rows 1 to 5 move focus down one row. Row 6 scrolls the window forward instead.
                If Val(dataseq) < 6 Then

                    Select Case Val(dataseq)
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
                    End Select

                ElseIf Val(dataseq) = 6 Then

                    '新規挿入行のデータそろえ
                    DataTeigi.maezandata = zannyu1.Value
                    ' The balance shown in zannyu1 is saved as DataTeigi.maezandata before the
                    ' rows are rewritten.
                    dataokikae(7, 1)                                                                            'データテーブルへ

                    ' For each of rows 1 to 5, DataTeigi.siwake is set to hyousiwake(i) before
                    ' dataokikae(5, i) is called.
                    For i = 1 To 5
                        DataTeigi.siwake = DataTeigi.hyousiwake(i)
                        dataokikae(5, i)
                    Next

                    '新規挿入行のデータ読込
                    If (DataTeigi.densortnum(Val(dataseq)) + 1) <= DataTeigi.tukimax Then
                        Snyusen.siwakenyusen(1, DataTeigi.densortnum(Val(dataseq)) + 1)            '1枚下に移動

                        dataokikae(5, 6)                                                        'データテーブルへ

                        hyouzankeisan()

                    Else
                        DataTeigi.datashoki(1)                                                  '枚数を超える場合、新規行のデータクリア

                        '画面クリア
                        dataokikae(9, 6)

                        hyouzankeisan()

                    End If

                End If

            ' Copying is allowed only when the row's denshurui is 0 and its flag is 1. In every
            ' other case it just beeps.
            Case Keys.F4            '複写の場合

                If DataTeigi.hyousiwake(Val(dataseq)).denshurui = 0 And _
                            DataTeigi.hyousiwake(Val(dataseq)).flag = 1 Then                   '取り消されているかチェック

                    DataTeigi.siwake = DataTeigi.hyousiwake(Val(dataseq))                   'データヘッダー
                    ' Flag 9 marks the header as a copy before siwakenyusen(2, 0) stores it.
                    DataTeigi.siwake.flag = 9                                               '複写
                    Snyusen.siwakenyusen(2, 0)                                              'データヘッダー入れ込み sub

                    'データを複写する



                    For i = Val(dataseq) To 6
                        '項目が1つでも記録がない場合はデータクリア
                        If (DataTeigi.siwake.densort >= 1) And _
                                ((DataTeigi.siwake.densort + 1) <= DataTeigi.tukimax) Then

                            '下に追加
                            Snyusen.siwakenyusen(1, DataTeigi.siwake.densort + 1)              '対象枚数の読込

                            ' A record read back with a flag other than 1 is treated like a
                            ' missing one, and its row is cleared through codes 11, 1 and 9.
                            If DataTeigi.siwake.flag <> 1 Then

                                dataokikae(11, i)                                            'データテーブルNO1消去

                                dataokikae(1, 0)                                            'データテーブルに0を追加

                                dataokikae(9, i)                                            '画面クリア

                            Else

                                dataokikae(8, i)                                                         '画面クリア

                            End If

                        Else

                            dataokikae(11, i)                                            'データテーブルNO1消去
                            dataokikae(1, 0)                                            'データテーブルに0を追加

                            dataokikae(9, i)                                                         '画面クリア

                        End If

                    Next
                Else
                    Beep()
                End If


                If DataTeigi.hyousiwake(Val(dataseq)).denshurui <> 0 Then

                End If


            Case Keys.F8                                        'データクリア

            ' The plus key repeats a day. If the current row is zero, it takes the day from the
            ' row directly above. For example, when row 3 is blank and row 2 holds 15, row 3
            ' becomes 15. Row 1 has no row above it to borrow from.
            Case Keys.Add                                       '+キー


                copyminus = tBox.Text


                If Val(copyminus) = 0 And Val(dataseq) >= 2 Then

                    Select Case Val(dataseq)
                        Case 2
                            copyminus = hinyu1.Text
                        Case 3
                            copyminus = hinyu2.Text
                        Case 4
                            copyminus = hinyu3.Text
                        Case 5
                            copyminus = hinyu4.Text
                        Case 6
                            copyminus = hinyu5.Text
                    End Select

                End If

                ' When no day can be found, focus goes to Button2, whose click commits and returns
                ' to the month field.
                If Val(copyminus) = 0 Then
                    Button2.Focus()
                    Exit Sub
                End If

                Select Case Val(dataseq)
                    Case 1
                        hinyu1.Text = copyminus
                    Case 2
                        hinyu2.Text = copyminus
                    Case 3
                        hinyu3.Text = copyminus
                    Case 4
                        hinyu4.Text = copyminus
                    Case 5
                        hinyu5.Text = copyminus
                    Case 6
                        hinyu6.Text = copyminus
                End Select

                ' After a day is filled in, focus moves on to the same row's karikamoku field.
                Select Case Val(dataseq)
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

            Case Keys.Enter                                         'Enter

                Select Case Val(dataseq)
                    Case 1
                        copyminus = hinyu1.Text
                    Case 2
                        copyminus = hinyu2.Text
                    Case 3
                        copyminus = hinyu3.Text
                    Case 4
                        copyminus = hinyu4.Text
                    Case 5
                        copyminus = hinyu5.Text
                    Case 6
                        copyminus = hinyu6.Text
                End Select

                ' Enter on a zero day ends entry: Button1 gets focus, and its click commits and
                ' returns to suikamokunyu. A nonzero day goes on to the row's karikamoku field.
                If Val(copyminus) = 0 Then
                    Button1.Focus()
                    Exit Sub
                End If

                Select Case Val(dataseq)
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


        End Select

    End Sub

    Private Sub hinyu1_LostFocus1(sender As Object, e As System.EventArgs) Handles hinyu1.LostFocus, _
        hinyu2.LostFocus, hinyu3.LostFocus, hinyu4.LostFocus, hinyu5.LostFocus, hinyu6.LostFocus

        Dim tBox As TextBox
        Dim dataseq As String
        Dim inputdata As String = ""

        tBox = CType(sender, TextBox)
        dataseq = Trim(tBox.Name.Replace("hinyu", ""))


        Select Case Val(dataseq)
            Case 1
                inputdata = hinyu1.Text
            Case 2
                inputdata = hinyu2.Text
            Case 3
                inputdata = hinyu3.Text
            Case 4
                inputdata = hinyu4.Text
            Case 5
                inputdata = hinyu5.Text
            Case 6
                inputdata = hinyu6.Text
        End Select

        ' Any day above 31 or below zero is replaced with 31. For example, 45 becomes 31 and -2
        ' becomes 31, while 0 is left as it is. Text that does not start with a number evaluates
        ' to 0 and is left as well.
        If (Val(inputdata) >= 1 And Val(inputdata) > 31) Or _
            Val(inputdata) <= -1 Then                                                         'チェック月数を超えている
            Beep()
            inputdata = 31

            Select Case Val(dataseq)
                Case 1
                    hinyu1.Text = inputdata
                Case 2
                    hinyu2.Text = inputdata
                Case 3
                    hinyu3.Text = inputdata
                Case 4
                    hinyu4.Text = inputdata
                Case 5
                    hinyu5.Text = inputdata
                Case 6
                    hinyu6.Text = inputdata
            End Select
        End If

        ' Closes the range help opened by the GotFocus handler, whether or not a correction was
        ' made.
        rangaihelp(9, 0, 0)     '範囲指定ヘルプの終了
    End Sub

    Private Sub aitesakinonyu_GotFocus(sender As Object, e As EventArgs) Handles aitesakinonyu.GotFocus
        '相手先登録ウィンドウを表示
        kamokuhyou.Visible = True

        '項目の表示と、相手先コードの取得
        If DataTeigi.kouflag = 0 Then
            ' kouflag picks the counterparty list (0) or the description list (nonzero).
            ' hyoujiflag picks whether suikamoku (0) or senkarikamoku supplies the account. The
            ' label shows the first four characters of that account's name.
            If DataTeigi.hyoujiflag = 0 Then
                lblkamo.Text = Mid(DataTeigi.suikamoku.hyoukamomei, 1, 4)
                Snyusen.aitesakinyusen(1, DataTeigi.suikamoku.kamokucode, 0)
            Else
                lblkamo.Text = Mid(DataTeigi.senkarikamoku.hyoukamomei, 1, 4)
                Snyusen.aitesakinyusen(1, DataTeigi.senkarikamoku.kamokucode, 0)
            End If

            hyousentaku(1, 0)

            ' The number defaults to one past the current maximum. On Enter, this value is treated
            ' as a new entry.
            aitesakinonyu.Text = DataTeigi.aitesakimax + 1
        Else
            If DataTeigi.hyoujiflag = 0 Then
                lblkamo.Text = Mid(DataTeigi.suikamoku.hyoukamomei, 1, 4)
                Snyusen.tekiyounyusen(1, DataTeigi.suikamoku.kamokucode, 0)
            Else
                lblkamo.Text = Mid(DataTeigi.senkarikamoku.hyoukamomei, 1, 4)
                Snyusen.tekiyounyusen(1, DataTeigi.senkarikamoku.kamokucode, 0)
            End If

            hyousentaku(2, 0)

            aitesakinonyu.Text = DataTeigi.tekiyoumax + 1

            End If

        ' Button 0 registers under senkarikamoku and button 1 under suikamoku. Each caption shows
        ' the first seven characters of that account's name.
        aitesakicmd0.Text = "「" & Mid(DataTeigi.senkarikamoku.kamokumei, 1, 7) & "」 に登録する"
        aitesakicmd1.Text = "「" & Mid(DataTeigi.suikamoku.kamokumei, 1, 7) & "」 に登録する"

        aitesakimeinyu.Text = ""
        ' Every time the number field gains focus, the name is cleared and the kana field is reset
        ' to its default.
        aitesakikananyu.Text = "ｱ"
    End Sub

    Private Sub aitesakinonyu_KeyDown1(sender As Object, e As KeyEventArgs) Handles aitesakinonyu.KeyDown

        Select Case e.KeyCode
            Case Keys.F9        '科目呼び出し

                ' F9 toggles between the two accounts and reloads the list and default number
                ' exactly as the GotFocus handler does.
                If DataTeigi.hyoujiflag = 1 Then
                    DataTeigi.hyoujiflag = 0
                Else
                    DataTeigi.hyoujiflag = 1
                End If

                If DataTeigi.kouflag = 0 Then
                    If DataTeigi.hyoujiflag = 0 Then
                        lblkamo.Text = Mid(DataTeigi.suikamoku.hyoukamomei, 1, 4)
                        Snyusen.aitesakinyusen(1, Val(DataTeigi.suikamoku.kamokucode), 0)
                    Else
                        lblkamo.Text = Mid(DataTeigi.senkarikamoku.hyoukamomei, 1, 4)
                        Snyusen.aitesakinyusen(1, DataTeigi.senkarikamoku.kamokucode, 0)
                    End If

                    hyousentaku(1, 0)

                    aitesakinonyu.Text = DataTeigi.aitesakimax + 1
                Else
                    If DataTeigi.hyoujiflag = 0 Then
                        lblkamo.Text = Mid(DataTeigi.suikamoku.hyoukamomei, 1, 4)
                        Snyusen.tekiyounyusen(1, Val(DataTeigi.suikamoku.kamokucode), 0)
                    Else
                        lblkamo.Text = Mid(DataTeigi.senkarikamoku.hyoukamomei, 1, 4)
                        Snyusen.tekiyounyusen(1, DataTeigi.senkarikamoku.kamokucode, 0)
                    End If

                    hyousentaku(2, 0)

                    aitesakinonyu.Text = DataTeigi.tekiyoumax + 1

                End If

            Case Keys.Enter     'Enterキー

                If DataTeigi.kouflag = 0 Then   '相手先

                    ' The counterparty buffer is reset before the number is checked, so the
                    ' new-entry path starts from cleared data.
                    DataTeigi.datashoki(3)

                    ' A number at or past max + 1 is clamped to max + 1 and marked as new with
                    ' kakunin = 0. A lower number reads that existing entry into the name and kana
                    ' fields.
                    If aitesakinonyu.Value >= (DataTeigi.aitesakimax + 1) Then
                        DataTeigi.dummyaitesaki.kakunin = 0
                        aitesakinonyu.Value = DataTeigi.aitesakimax + 1
                        Exit Sub
                    Else
                        Snyusen.aitesakinyusen(3, aitesakinonyu.Value, 0)
                        aitesakikananyu.Text = DataTeigi.dummyaitesaki.senkana
                        aitesakimeinyu.Text = Trim(DataTeigi.dummyaitesaki.mei)
                    End If

                Else    '摘要

                    ' Same as the counterparty branch, using the description buffer and
                    ' tekiyoumax.
                    DataTeigi.datashoki(4)

                    If aitesakinonyu.Value >= (DataTeigi.tekiyoumax + 1) Then
                        DataTeigi.DescriptionBuffer.kakunin = 0
                        aitesakinonyu.Value = DataTeigi.tekiyoumax + 1
                        Exit Sub
                    Else
                        Snyusen.tekiyounyusen(3, aitesakinonyu.Value, 0)
                        aitesakikananyu.Text = DataTeigi.DescriptionBuffer.senkana
                        aitesakimeinyu.Text = Trim(DataTeigi.DescriptionBuffer.mei)
                    End If

                End If
        End Select
    End Sub

    Private Sub aitesakicmd0_Click(sender As Object, e As EventArgs) Handles aitesakicmd0.Click, _
        aitesakicmd1.Click, aitesakicmd2.Click, aitesakicmd3.Click

        '登録モードで押ボタンの場合の処理
        Dim crntbtn As Button
        Dim dataseq As String

        crntbtn = CType(sender, Button)
        ' The button number is the suffix of its name: 0 and 1 register under the two accounts, 2
        ' does nothing, and 3 sets kakunin to 9 and commits.
        dataseq = Trim(crntbtn.Name.Replace("aitesakicmd", ""))

        Select Case Val(dataseq)
            Case 0

                If DataTeigi.kouflag = 0 Then       '相手先
                    ' Only a new entry (kakunin = 0) takes a number. The stored maximum is raised
                    ' and becomes the entry's number, so for example maxaitesaki 12 yields number
                    ' 13. An existing entry keeps its own number.
                    If DataTeigi.dummyaitesaki.kakunin = 0 Then
                        DataTeigi.kaidata.maxaitesaki = DataTeigi.kaidata.maxaitesaki + 1
                        DataTeigi.dummyaitesaki.kakunin = 1
                        DataTeigi.dummyaitesaki.aitesakino = DataTeigi.kaidata.maxaitesaki
                    End If

                    DataTeigi.dummyaitesaki.kamokuno = DataTeigi.senkarikamoku.kamokuno
                    DataTeigi.dummyaitesaki.kamokucode = DataTeigi.senkarikamoku.kamokucode
                    DataTeigi.dummyaitesaki.senkana = aitesakikananyu.Text
                    DataTeigi.dummyaitesaki.mei = aitesakimeinyu.Text

                    ' The entry is added to memory with datanyusen(3, 0) before aitesakinyusen(2,
                    ' 0, 0) commits it.
                    Snyusen.datanyusen(3, 0)      'メモリーに追加
                    Snyusen.aitesakinyusen(2, 0, 0)   'データコミット

                Else        '摘要

                    ' Numbering works as in the counterparty branch: a new description raises
                    ' DescriptionCount and takes the new value as its number.
                    If DataTeigi.DescriptionBuffer.kakunin = 0 Then
                        DataTeigi.kaidata.DescriptionCount = DataTeigi.kaidata.DescriptionCount + 1
                        DataTeigi.DescriptionBuffer.kakunin = 1
                        DataTeigi.DescriptionBuffer.DescriptionNumber = DataTeigi.kaidata.DescriptionCount

                    End If

                    DataTeigi.DescriptionBuffer.kamokuno = DataTeigi.senkarikamoku.kamokuno
                    DataTeigi.DescriptionBuffer.kamokucode = DataTeigi.senkarikamoku.kamokucode

                    DataTeigi.DescriptionBuffer.senkana = aitesakikananyu.Text
                    DataTeigi.DescriptionBuffer.mei = aitesakimeinyu.Text

                    Snyusen.datanyusen(3, 0)      'メモリーに追加
                    Snyusen.tekiyounyusen(2, 0, 0)   'データコミット

                End If

            Case 1
                If DataTeigi.kouflag = 0 Then       '相手先
                    ' Same as button 0, except that the account number and code come from
                    ' suikamoku.
                    If DataTeigi.dummyaitesaki.kakunin = 0 Then
                        DataTeigi.kaidata.maxaitesaki = DataTeigi.kaidata.maxaitesaki + 1
                        DataTeigi.dummyaitesaki.kakunin = 1
                        DataTeigi.dummyaitesaki.aitesakino = DataTeigi.kaidata.maxaitesaki
                    End If
                    DataTeigi.dummyaitesaki.kamokuno = DataTeigi.suikamoku.kamokuno
                    DataTeigi.dummyaitesaki.kamokucode = DataTeigi.suikamoku.kamokucode

                    DataTeigi.dummyaitesaki.senkana = aitesakikananyu.Text
                    DataTeigi.dummyaitesaki.mei = aitesakimeinyu.Text

                    Snyusen.datanyusen(3, 0)      'メモリーに追加
                    Snyusen.aitesakinyusen(2, 0, 0)   'データコミット


                Else        '摘要

                    If DataTeigi.DescriptionBuffer.kakunin = 0 Then
                        DataTeigi.kaidata.DescriptionCount = DataTeigi.kaidata.DescriptionCount + 1
                        DataTeigi.DescriptionBuffer.kakunin = 1
                        DataTeigi.DescriptionBuffer.DescriptionNumber = DataTeigi.kaidata.DescriptionCount
                    End If

                    DataTeigi.DescriptionBuffer.kamokuno = DataTeigi.suikamoku.kamokuno
                    DataTeigi.DescriptionBuffer.kamokucode = DataTeigi.suikamoku.kamokucode

                    DataTeigi.DescriptionBuffer.senkana = aitesakikananyu.Text
                    DataTeigi.DescriptionBuffer.mei = aitesakimeinyu.Text

                    Snyusen.datanyusen(3, 0)      'メモリーに追加
                    Snyusen.tekiyounyusen(2, 0, 0)   'データコミット

                End If

            Case 2

            Case 3
                If DataTeigi.kouflag = 0 Then   '相手先
                    ' Only an entry that is already registered (kakunin = 1) is changed. It is set
                    ' to 9 and committed. A new, unsaved entry is left untouched.
                    If DataTeigi.dummyaitesaki.kakunin = 1 Then
                        DataTeigi.dummyaitesaki.kakunin = 9
                        Snyusen.aitesakinyusen(2, 0, 0)   'データコミット
                    End If
                Else            '摘要
                    If DataTeigi.DescriptionBuffer.kakunin = 1 Then
                        DataTeigi.DescriptionBuffer.kakunin = 9
                        Snyusen.tekiyounyusen(2, 0, 0)   'データコミット
                    End If
                End If
        End Select

        ' The panel is always hidden, including after button 2. Focus then returns to the
        ' aitesakiban or tekiyouban control for the row stored in genzaidatano.
        koutouroku.Visible = False

        If DataTeigi.kouflag = 0 Then
            Select Case DataTeigi.genzaidatano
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
            Select Case DataTeigi.genzaidatano
                Case 1
                    tekiyouban1.Focus()
                Case 2
                    tekiyouban2.Focus()
                Case 3
                    tekiyouban3.Focus()
                Case 4
                    tekiyouban4.Focus()
                Case 5
                    tekiyouban5.Focus()
                Case 6
                    tekiyouban6.Focus()
            End Select
        End If


    End Sub

    Private Sub koutouroku_GotFocus(sender As Object, e As EventArgs) Handles koutouroku.GotFocus
        ' The panel's captions follow kouflag, so one panel serves both the counterparty and the
        ' description registration.
        If DataTeigi.kouflag = 0 Then
            lblhyou0.Text = "相手先名の登録"
            lblhyou1.Text = "相手先NO"
            lblhyou2.Text = "相手先名"
            lblhyou3.Text = "相手先カナ"
        Else
            lblhyou0.Text = "摘　要の登録"
            lblhyou1.Text = "摘　要NO"
            lblhyou2.Text = "摘　要"
            lblhyou3.Text = "摘要カナ"
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Commits only when the month is between 1 and 13. The order is the siwakenyusen(31)
        ' commit, kamokuzankousin, siwakenyusen(54), hojozankousin and finally dataokikae(0, 0).
        ' Focus goes to suikamokunyu in every case.
        If DataTeigi.tuki >= 1 And DataTeigi.tuki <= 13 Then
            Snyusen.siwakenyusen(31, 0)      'データコミット
            kamokuzankousin()
            Snyusen.siwakenyusen(54, 0)
            hojozankousin()
            dataokikae(0, 0)
        End If
        suikamokunyu.Focus()
    End Sub

    Private Sub Button2_Click1(sender As Object, e As EventArgs) Handles Button2.Click
        ' Same commit sequence as Button1, but focus returns to the month field so a new month can
        ' be entered.
        If DataTeigi.tuki >= 1 And DataTeigi.tuki <= 13 Then
            Snyusen.siwakenyusen(31, 0)      'データコミット
            kamokuzankousin()
            Snyusen.siwakenyusen(54, 0)
            hojozankousin()
            dataokikae(0, 0)
        End If
        tukinyu.Focus()
    End Sub

    Private Sub Button3_Click1(sender As Object, e As EventArgs) Handles Button3.Click

        ' The commits run only for months 1 to 13. The balance updates and the dataokikae(0, 0)
        ' call always run, and then the End statement terminates the application.
        If DataTeigi.tuki >= 1 And DataTeigi.tuki <= 13 Then
            Snyusen.kamokunyusen(3, 0, 0)      'データコミット
            Snyusen.datanyusen(3, 0)      'データコミット
            Snyusen.siwakenyusen(51, 0)      'データコミット
        End If
        kamokuzankousin()
        hojozankousin()
        dataokikae(0, 0)
            End
    End Sub

    Private Sub suikamokunyu_GotFocus(sender As Object, e As EventArgs) Handles suikamokunyu.GotFocus
        kamokuhyou.Visible = True
        ' Restores DataTeigi.tuki from the saved month before the refresh, so the month entered on
        ' the month field applies again here.
        DataTeigi.tuki = DataTeigi.suitoutuki
        dataokikae(10, 0)
        ' kamokuflag 1 labels the list as a selected view and 0 as a full view. No other value
        ' changes the label.
        Select Case DataTeigi.kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        hyousentaku(3, 0)
    End Sub

End Class
