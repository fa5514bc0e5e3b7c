' Handles keys and focus for a six-row entry grid, one row each of tekiyoumei, hinyu, kasikamoku
' and kasishou boxes. Most handlers get the row number 1 to 6 by stripping the control-name prefix
' and applying Val, then use that number to pick the same-row control to read, write or focus.
' Enter, and in the hinyu, kasikamoku and kasishou boxes also the numeric-pad Add key, checks the
' entry and moves focus along the row or down the grid. Work on the row data goes to form-level
' routines (siwakeokikae, dataokikae, okikaekamoku, okikaeshou, okikaehojo, hyousentaku) and to
' Snyusen. Shared fields such as tuki, flag, senkasikamoku, kamokuflag, genzaidatano and
' kamokuhenmae carry state between these handlers. The kasikamoku and kasishou boxes show the
' kamokuhyou list while focused and hide it when they lose focus.
Partial Public Class frmnensiwa
    Inherits Form

    Private Sub tekiyoumei_KeyDown(sender As Object, e As KeyEventArgs) Handles tekiyoumei1.KeyDown, tekiyoumei2.KeyDown, tekiyoumei3.KeyDown, tekiyoumei4.KeyDown, tekiyoumei5.KeyDown, tekiyoumei6.KeyDown
        Dim obj As TextBox = CType(sender, TextBox)
        ' The row comes from the sender's name: "tekiyoumei4" becomes "4" and Val gives 4, so one
        ' handler serves all six boxes. The same trick is used in the other handlers with their
        ' own prefixes.
        Dim name As String = Trim(obj.Name.Replace("tekiyoumei", ""))
        Dim i As Integer
        Select Case e.KeyCode
            ' PageUp jumps to the tekiyouban box of the same row.
            Case Keys.PageUp
                Select Case Val(name)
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
            Case Keys.F9
                ' Row 1 is left out, so F9 in the first row does nothing.
                If Val(name) > 1 Then
                    okikaetekiyou(3, Val(name))
                End If
            ' Enter acts only when the same row's tukinyu value is 1 to 13. tuki and flag are not
            ' locals, so other code can still read their values after this handler returns.
            Case Keys.Enter
                Select Case Val(name)
                    Case 1
                        tuki = tukinyu1.Value
                    Case 2
                        tuki = tukinyu2.Value
                    Case 3
                        tuki = tukinyu3.Value
                    Case 4
                        tuki = tukinyu4.Value
                    Case 5
                        tuki = tukinyu5.Value
                    Case 6
                        tuki = tukinyu6.Value
                End Select
                ' flag is cleared before the test so that a 1 left by earlier code cannot let a
                ' bad value through. For example, 14 or 0 leaves flag at 0, nothing is stored and
                ' focus stays in this box.
                flag = 0
                If tuki >= 1 And tuki <= 13 Then
                    flag = 1
                End If
                If flag = 1 Then
                    ' siwakeokikae gets the row before any reload, so it works on the values as
                    ' they were entered.
                    siwakeokikae(Val(name))
                    ' Row 6 is the last row, so focus does not move down. The grid is refilled
                    ' instead: after dataokikae(7, 1), rows 1 to 5 are loaded from hyousiwake(1)
                    ' to hyousiwake(5). Each entry is copied into the shared siwake just before
                    ' dataokikae(5, i) runs.
                    If Val(name) = 6 Then
                        dataokikae(7, 1)
                        For i = 1 To 5
                            siwake = hyousiwake(i)
                            dataokikae(5, i)
                        Next
                        ' Row 6 loads entry densortnum(6) + 1 only while that index does not pass
                        ' tukimax. For example, densortnum(6) = 10 with tukimax = 12 loads entry
                        ' 11. With densortnum(6) = 12 the index 13 is past 12, so datashoki(1) and
                        ' dataokikae(9, 6) run instead.
                        If densortnum(Val(name)) + 1 <= tukimax Then
                            Snyusen.siwakenyusen(1, densortnum(Val(name)) + 1)
                            dataokikae(5, 6)
                        Else
                            datashoki(1)
                            dataokikae(9, 6)
                        End If
                        ' Focus goes back to row 6's tukinyu box in both cases.
                        tukinyu6.Focus()
                    Else
                        ' Rows 1 to 5 move focus down to the next row's tukinyu box.
                        Select Case Val(name)
                            Case 1
                                tukinyu2.Focus()
                            Case 2
                                tukinyu3.Focus()
                            Case 3
                                tukinyu4.Focus()
                            Case 4
                                tukinyu5.Focus()
                            Case 5
                                tukinyu6.Focus()
                        End Select
                    End If
                End If
        End Select
    End Sub
    Private Sub tekiyoumei_LostFocus(sender As Object, e As EventArgs) Handles tekiyoumei1.LostFocus

    End Sub

    Private Sub hinyu1_GotFocus(sender As Object, e As EventArgs) Handles hinyu1.GotFocus, hinyu2.GotFocus, hinyu3.GotFocus, hinyu4.GotFocus, hinyu5.GotFocus, hinyu6.GotFocus

    End Sub

    ''' <summary>
    ''' Day box of each row. Left goes back to the row's tukinyu box; Add and Enter move on to
    ''' karikamoku, or to Button2 when the day is 0.
    ''' </summary>
    Private Sub hinyu1_KeyDown(sender As Object, e As KeyEventArgs) Handles hinyu1.KeyDown, hinyu2.KeyDown, hinyu3.KeyDown, hinyu4.KeyDown, hinyu5.KeyDown, hinyu6.KeyDown
        Dim obj As TextBox = CType(sender, TextBox)
        Dim name As String = Trim(obj.Name.Replace("hinyu", ""))
        Dim hituyo As String = ""
        Select Case e.KeyCode
            Case Keys.Left
                Select Case Val(name)
                    Case 1
                        tukinyu1.Focus()
                    Case 2
                        tukinyu2.Focus()
                    Case 3
                        tukinyu3.Focus()
                    Case 4
                        tukinyu4.Focus()
                    Case 5
                        tukinyu5.Focus()
                    Case 6
                        tukinyu6.Focus()
                End Select
            ' F8 has its own empty Case. VB Select Case does not fall through, so F8 does nothing
            ' here and never reaches the Add branch.
            Case Keys.F8
            Case Keys.Add
                Select Case Val(name)
                    Case 1
                        hituyo = hinyu1.Text
                    Case 2
                        hituyo = hinyu2.Text
                    Case 3
                        hituyo = hinyu3.Text
                    Case 4
                        hituyo = hinyu4.Text
                    Case 5
                        hituyo = hinyu5.Text
                    Case 6
                        hituyo = hinyu6.Text
                End Select
                ' For Add, a day of 0 or blank (Val("") is 0) is taken from the row above. Row 1
                ' has no row above, so its own day is used as entered.
                If Val(hituyo) = 0 And Val(name) >= 2 Then
                    ' Only the row directly above is read. If that row is blank as well, the day
                    ' stays 0.
                    Select Case Val(name)
                        Case 2
                            hituyo = hinyu1.Text
                        Case 3
                            hituyo = hinyu2.Text
                        Case 4
                            hituyo = hinyu3.Text
                        Case 5
                            hituyo = hinyu4.Text
                        Case 6
                            hituyo = hinyu5.Text
                    End Select
                End If
                ' A day that is still 0 after the fallback goes to Button2 instead of karikamoku.
                ' For example, Add on row 3 when rows 2 and 3 are both blank.
                If Val(hituyo) = 0 Then
                    Button2.Focus()
                Else
                    ' The copied day is written back so the row keeps it. For example, row 4 blank
                    ' and row 3 holding "15" leaves row 4 showing "15" when focus reaches
                    ' karikamoku4.
                    Select Case Val(name)
                        Case 1
                            hinyu1.Text = hituyo
                        Case 2
                            hinyu2.Text = hituyo
                        Case 3
                            hinyu3.Text = hituyo
                        Case 4
                            hinyu4.Text = hituyo
                        Case 5
                            hinyu5.Text = hituyo
                        Case 6
                            hinyu6.Text = hituyo
                    End Select
                    Select Case Val(name)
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
                End If
            ' Enter uses the same zero test but copies nothing from the row above, so a blank day
            ' always sends focus to Button2.
            Case Keys.Enter
                Select Case Val(name)
                    Case 1
                        hituyo = hinyu1.Text
                    Case 2
                        hituyo = hinyu2.Text
                    Case 3
                        hituyo = hinyu3.Text
                    Case 4
                        hituyo = hinyu4.Text
                    Case 5
                        hituyo = hinyu5.Text
                    Case 6
                        hituyo = hinyu6.Text
                End Select
                If Val(hituyo) = 0 Then
                    Button2.Focus()
                Else
                    Select Case Val(name)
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
                End If
        End Select
    End Sub

    Private Sub hinyu_LostFocus(sender As Object, e As EventArgs) Handles hinyu1.LostFocus, hinyu2.LostFocus, hinyu3.LostFocus, hinyu4.LostFocus, hinyu5.LostFocus, hinyu6.LostFocus
        Dim obj As TextBox = CType(sender, TextBox)
        Dim name As String = Trim(obj.Name.Replace("hinyu", ""))
        Dim hituyo As String = ""
        ' The text is read again here because other code may have changed it since the last key.
        Select Case Val(name)
            Case 1
                hituyo = hinyu1.Text
            Case 2
                hituyo = hinyu2.Text
            Case 3
                hituyo = hinyu3.Text
            Case 4
                hituyo = hinyu4.Text
            Case 5
                hituyo = hinyu5.Text
            Case 6
                hituyo = hinyu6.Text
        End Select
        ' And binds tighter than Or, so this reads (Val >= 1 And Val > 31) Or Val <= -1. That
        ' reduces to above 31 or at most -1. "45" and "-3" both beep and become "31". A blank or
        ' "0" is left alone for the zero check in KeyDown.
        If Val(hituyo) >= 1 And Val(hituyo) > 31 Or Val(hituyo) <= -1 Then
            Beep()
            ' The Integer 31 is turned into the string "31" here. That string is then copied into
            ' the box.
            hituyo = 31
            Select Case Val(name)
                Case 1
                    hinyu1.Text = hituyo
                Case 2
                    hinyu2.Text = hituyo
                Case 3
                    hinyu3.Text = hituyo
                Case 4
                    hinyu4.Text = hituyo
                Case 5
                    hinyu5.Text = hituyo
                Case 6
                    hinyu6.Text = hituyo
            End Select
        End If
        ' kamokuhelp is hidden whenever a day box loses focus, whatever its value.
        kamokuhelp.Visible = False
    End Sub

    Private Sub kasikamoku_GotFocus(sender As Object, e As EventArgs) Handles kasikamoku1.GotFocus, kasikamoku2.GotFocus, kasikamoku3.GotFocus, kasikamoku4.GotFocus, kasikamoku5.GotFocus, kasikamoku6.GotFocus
        Dim obj As TextBox = CType(sender, TextBox)
        Dim name As String = Trim(obj.Name.Replace("kasikamoku", ""))
        Dim hituyo As String = ""
        ' Opening the list also sets lblkamo from kamokuflag. A kamokuflag other than 0 or 1
        ' leaves the label as it was.
        kamokuhyou.Visible = True
        Select Case kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        hyousentaku(3, 0)
        ' genzaidatano records which row is active before okikaekamoku(2, 0, row) runs for this
        ' row.
        genzaidatano = Val(name)
        okikaekamoku(2, 0, Val(name))
    End Sub

    Private Sub kasikamoku_KeyDown1(sender As Object, e As KeyEventArgs) Handles kasikamoku1.KeyDown, kasikamoku2.KeyDown, kasikamoku3.KeyDown, kasikamoku4.KeyDown, kasikamoku5.KeyDown, kasikamoku6.KeyDown
        Dim obj As TextBox = CType(sender, TextBox)
        Dim name As String = Trim(obj.Name.Replace("kasikamoku", ""))
        Dim i As Integer
        Dim hituyo As String = ""
        ' The key is stored before any branch, so other code can see the last key pressed here,
        ' including keys that no Case handles.
        keykakuninflag = e.KeyCode
        Select Case e.KeyCode
            Case Keys.Left
                ' Left goes to the row's karihojo box when senkarikamoku.hojoflag is 1, otherwise
                ' to karikamoku. The test reads senkarikamoku, so the target follows that record
                ' whatever is typed in this box.
                If senkarikamoku.hojoflag = 1 Then
                    Select Case Val(name)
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
                    Select Case Val(name)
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
                End If
            ' F9 switches kamokuflag between 0 and 1 and relabels lblkamo. The list is then
            ' rebuilt through Snyusen.kamokunyusen(1, 0, 0), kamokuno = 1 and hyousentaku(3, 0). A
            ' kamokuflag outside 0 and 1 is not changed, but the rebuild still runs.
            Case Keys.F9
                Select Case kamokuflag
                    Case 0
                        kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                Snyusen.kamokunyusen(1, 0, 0)
                kamokuno = 1
                hyousentaku(3, 0)
            Case Keys.PageDown, Keys.PageUp
                ' The key code is passed straight to hyousentaku, which tells the two page keys
                ' apart.
                hyousentaku(3, e.KeyCode)
            Case Keys.Add
                ' On rows 2 to 6, Add first calls okikaekamoku(2, 1, row). It then reads the box
                ' and looks up the code the same way Enter does.
                If Val(name) > 1 Then
                    okikaekamoku(2, 1, Val(name))
                End If
                Select Case Val(name)
                    Case 1
                        hituyo = kasikamoku1.Text
                    Case 2
                        hituyo = kasikamoku2.Text
                    Case 3
                        hituyo = kasikamoku3.Text
                    Case 4
                        hituyo = kasikamoku4.Text
                    Case 5
                        hituyo = kasikamoku5.Text
                    Case 6
                        hituyo = kasikamoku6.Text
                End Select
                flag = 0
                ' Linear search over kamoku(1) to kamoku(216) for the first entry whose kamokucode
                ' equals Val of the text. Exit For keeps the first match if codes repeat. A blank
                ' box gives 0, so it can only match an entry whose code is 0.
                For i = 1 To 216
                    If Val(hituyo) = kamoku(i).kamokucode Then
                        ' The matched entry becomes senkasikamoku, which the kasishou handlers
                        ' below read for the default class, hojoflag and kamokuno.
                        senkasikamoku = kamoku(i)
                        okikaekamoku(2, 2, Val(name))
                        flag = 1
                        Exit For
                    End If
                Next
                ' No match runs okikaekamoku(2, 9, row) and skips ahead to the row's karikingaku
                ' box. A match goes on to the kasishou box.
                If flag = 0 Then
                    okikaekamoku(2, 9, Val(name))
                    Select Case Val(name)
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
                    Select Case Val(name)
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
            Case Keys.Enter
                ' Enter is the Add path without the okikaekamoku(2, 1, row) step. The search and
                ' focus rules are the same.
                Select Case Val(name)
                    Case 1
                        hituyo = kasikamoku1.Text
                    Case 2
                        hituyo = kasikamoku2.Text
                    Case 3
                        hituyo = kasikamoku3.Text
                    Case 4
                        hituyo = kasikamoku4.Text
                    Case 5
                        hituyo = kasikamoku5.Text
                    Case 6
                        hituyo = kasikamoku6.Text
                End Select
                flag = 0
                For i = 1 To 216
                    If Val(hituyo) = kamoku(i).kamokucode Then
                        senkasikamoku = kamoku(i)
                        okikaekamoku(2, 2, Val(name))
                        flag = 1
                        Exit For
                    End If
                Next
                If flag = 0 Then
                    okikaekamoku(2, 9, Val(name))
                    Select Case Val(name)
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
                    Select Case Val(name)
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
            Case Keys.PageUp
                If senkarikamoku.hojoflag = 1 Then
                    Select Case Val(name)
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
                    Select Case Val(name)
                        Case 1
                            karishou1.Focus()
                        Case 2
                            karishou2.Focus()
                        Case 3
                            karishou3.Focus()
                        Case 4
                            karishou4.Focus()
                        Case 5
                            karishou5.Focus()
                        Case 6
                            karishou6.Focus()
                    End Select
                End If
            Case Keys.Escape
                ' Escape sends focus to Button3 from any row.
                Button3.Focus()
        End Select
    End Sub

    Private Sub kasikamoku1_LostFocus(sender As Object, e As EventArgs) Handles kasikamoku1.LostFocus, kasikamoku2.LostFocus, kasikamoku3.LostFocus, kasikamoku4.LostFocus, kasikamoku5.LostFocus, kasikamoku6.LostFocus
        ' Hides the list shown on GotFocus, whichever key or click moved focus away.
        kamokuhyou.Visible = False
    End Sub
    Private Sub kasishou_GotFocus(sender As Object, e As EventArgs) Handles kasishou1.GotFocus, kasishou2.GotFocus, kasishou3.GotFocus, kasishou4.GotFocus, kasishou5.GotFocus, kasishou6.GotFocus
        Dim obj As TextBox = CType(sender, TextBox)
        Dim name As String = Trim(obj.Name.Replace("kasishou", ""))
        Dim hituyo As String
        Dim i As Integer
        ' The text is read before the list refresh, so the blank test below sees what the box held
        ' on entry.
        hituyo = obj.Text
        kamokuhyou.Visible = True
        ' shouhino is set to 1 before hyousentaku(4, 0) refreshes the list.
        shouhino = 1
        hyousentaku(4, 0)
        ' A blank box sets kamokuhenmae to 999. The next test then fails unless the account's code
        ' is itself 999, so the account's default class is loaded.
        If hituyo = "" Then
            kamokuhenmae = 999
        End If
        ' When kamokuhenmae equals senkasikamoku.kamokucode, the box keeps its text. Otherwise the
        ' class stored in senkasikamoku.shouhino is selected through Snyusen.shouhikubunsentaku
        ' and written into the row by okikaeshou(2, 1, row). For example, 999 from a blank box
        ' against code 101 loads the default.
        If kamokuhenmae = senkasikamoku.kamokucode Then
            i = Val(hituyo)
        Else
            i = senkasikamoku.shouhino
            Snyusen.shouhikubunsentaku(i)
            okikaeshou(2, 1, Val(name))
        End If
        ' genzaidatano is set last; okikaeshou has already been given the row directly.
        genzaidatano = Val(name)
    End Sub

    Private Sub kasishou_KeyDown(sender As Object, e As KeyEventArgs) Handles kasishou1.KeyDown, kasishou2.KeyDown, kasishou3.KeyDown, kasishou4.KeyDown, kasishou5.KeyDown, kasishou6.KeyDown
        Dim obj As TextBox = CType(sender, TextBox)
        Dim name As String = Trim(obj.Name.Replace("kasishou", ""))
        Dim hituyo As String
        Dim i As Integer
        hituyo = ""
        Select Case e.KeyCode
            Case Keys.Left
                Select Case Val(name)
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
            Case Keys.PageDown, Keys.PageUp
                ' Page keys pass the key code to hyousentaku with 4, the same first argument used
                ' on GotFocus.
                hyousentaku(4, e.KeyCode)
            Case Keys.Enter, Keys.Add
                Select Case Val(name)
                    Case 1
                        hituyo = kasishou1.Text
                    Case 2
                        hituyo = kasishou2.Text
                    Case 3
                        hituyo = kasishou3.Text
                    Case 4
                        hituyo = kasishou4.Text
                    Case 5
                        hituyo = kasishou5.Text
                    Case 6
                        hituyo = kasishou6.Text
                End Select
                ' Val returns a Double, and assigning it to Integer rounds half to even. "7" gives
                ' 7, "2.5" gives 2 and "3.5" gives 4.
                i = Val(hituyo)
                ' Only 1 to 35 are accepted as indexes into shouhizeikubun. The number and its
                ' hyoumei are kept in shouhibangou and shouhimei and also on senkasikamoku before
                ' okikaeshou(2, 1, row) runs.
                If i >= 1 And i <= 35 Then
                    shouhibangou = i
                    shouhimei = shouhizeikubun(i).hyoumei
                    senkasikamoku.shouhino = shouhibangou
                    senkasikamoku.shouhimei = shouhimei
                    okikaeshou(2, 1, Val(name))
                    ' With hojoflag 0, okikaehojo(2, 9, row) runs and focus goes to kasikingaku
                    ' when senkarikamoku.kakunin is 9, otherwise to karikingaku. Any other
                    ' hojoflag goes to the row's kasihojo box.
                    If senkasikamoku.hojoflag = 0 Then
                        okikaehojo(2, 9, Val(name))
                        Select Case senkarikamoku.kakunin
                            Case 9
                                Select Case Val(name)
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
                                Select Case Val(name)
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
                        Select Case Val(name)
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
                    ' Input outside 1 to 35, such as blank (0) or 36, beeps and restores a class
                    ' instead of moving on. Accounts with kamokuno 50 to 57 get class 3; others
                    ' get their own shouhino. For example, kamokuno 52 with "40" typed reselects
                    ' 3, and focus stays in the box.
                    Beep()
                    i = senkasikamoku.shouhino
                    Select Case senkasikamoku.kamokuno
                        Case 50 To 57
                            i = 3
                        Case Else
                            i = senkasikamoku.shouhino
                    End Select
                    ' The restored class is written back into this row, which replaces the
                    ' rejected text.
                    Snyusen.shouhikubunsentaku(i)
                    okikaeshou(2, 1, Val(name))
                End If
        End Select
    End Sub

    Private Sub kasishou1_LostFocus(sender As Object, e As EventArgs) Handles kasishou1.LostFocus, kasishou2.LostFocus, kasishou3.LostFocus, kasishou4.LostFocus, kasishou5.LostFocus, kasishou6.LostFocus
        ' Hides the list shown on GotFocus when any kasishou box loses focus.
        kamokuhyou.Visible = False
    End Sub

End Class
