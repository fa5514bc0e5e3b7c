' Handles focus and key events for six parallel input rows on the form. Each row is a set of
' numbered controls, and every handler gets the row number from the digit at the end of the
' sending control's name. Within a row, Enter moves from the hinyu box to karikamoku and from
' tekiyouban to tekiyoumei, then on to the next row's hinyu. From row 6, Enter or Down reloads
' rows 1–5 from hyousiwake and fills row 6 with the entry after densortnum(6), or clears it once
' that would pass tukimax. The handlers share form state: hyoujiflag picks the kari or kasi side,
' genzaidatano holds the current row, hyousiwake holds per-row entries, and siwake carries one
' entry into the data helpers.
Partial Public Class frmsiwakenyu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows kamokuhyou, which tekiyouban_LostFocus hides again. It then prepares the list through
    ''' okikaetekiyou, tekiyounyusen and hyousentaku for the row that gained focus.
    ''' </summary>
    Private Sub tekiyouban_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tekiyouban1.GotFocus, tekiyouban2.GotFocus, tekiyouban3.GotFocus, tekiyouban4.GotFocus, tekiyouban5.GotFocus, tekiyouban6.GotFocus
        Dim t As TextBox = DirectCast(sender, TextBox)
        ' Removing the prefix leaves the row suffix, so "tekiyouban3" gives "3". A name without a
        ' digit suffix gives Val 0, which matches no Case below.
        Dim tnum As String = Trim(t.Name.Replace("tekiyouban", ""))
        Dim tukistr As String = ""
        kamokuhyou.Visible = True

        ' A hyoujiflag of 0 reads the karikamoku box of this row. Any other value reads the
        ' kasikamoku box.
        If hyoujiflag = 0 Then
            Select Case Val(tnum)
                Case 1
                    tukistr = karikamoku1.Text
                Case 2
                    tukistr = karikamoku2.Text
                Case 3
                    tukistr = karikamoku3.Text
                Case 4
                    tukistr = karikamoku4.Text
                Case 5
                    tukistr = karikamoku5.Text
                Case 6
                    tukistr = karikamoku6.Text
            End Select
            ' Val returns 0 for empty or non-numeric text, so a blank account box selects
            ' okikaetekiyou mode 1 and any nonzero code selects mode 2.
            If Val(tukistr) = 0 Then
                okikaetekiyou(1, Val(tnum))
            Else
                okikaetekiyou(2, Val(tnum))
            End If
        Else
            Select Case Val(tnum)
                Case 1
                    tukistr = kasikamoku1.Text
                Case 2
                    tukistr = kasikamoku2.Text
                Case 3
                    tukistr = kasikamoku3.Text
                Case 4
                    tukistr = kasikamoku4.Text
                Case 5
                    tukistr = kasikamoku5.Text
                Case 6
                    tukistr = kasikamoku6.Text
            End Select
            If Val(tukistr) = 0 Then
                okikaetekiyou(1, Val(tnum))
            Else
                okikaetekiyou(2, Val(tnum))
            End If
        End If

        If hyoujiflag = 0 Then
            ' Mid keeps at most the first four characters of the chosen account's name.
            lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
            ' The code is passed through Val, so a non-numeric kamokucode reaches tekiyounyusen as
            ' 0.
            tekiyounyusen(1, Val(senkarikamoku.kamokucode), 0)
        Else
            lblkamo.Text = Mid(senkasikamoku.hyoukamomei, 1, 4)
            tekiyounyusen(1, Val(senkasikamoku.kamokucode), 0)
        End If


        ' tekiyouno is reset before hyousentaku(2, 0), the same pair the F9 branch of
        ' tekiyouban_KeyDown runs after a toggle.
        tekiyouno = 0
        hyousentaku(2, 0)

        ' Mode 9 runs last, after the mode 1/2 call, the label, tekiyounyusen and hyousentaku have
        ' all run for this row.
        okikaetekiyou(9, Val(tnum))
    End Sub
    ''' <summary>
    ''' Keyboard handling for the tekiyouban boxes. Left goes back to the row's aitesakimei box,
    ''' PageUp and PageDown pass the key code on to hyousentaku, and Add and Enter move to
    ''' tekiyoumei.
    ''' </summary>
    Private Sub tekiyouban_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tekiyouban1.KeyDown, tekiyouban2.KeyDown, tekiyouban3.KeyDown, tekiyouban4.KeyDown, tekiyouban5.KeyDown, tekiyouban6.KeyDown
        Dim p As TextBox = DirectCast(sender, TextBox)
        Dim num As String = Trim(p.Name.Replace("tekiyouban", ""))
        Dim tukistr As String = ""
        Select Case e.KeyCode
            Case Keys.Left
                Select Case Val(num)
                    Case 1
                        aitesakimei1.Focus()
                    Case 2
                        aitesakimei2.Focus()
                    Case 3
                        aitesakimei3.Focus()
                    Case 4
                        aitesakimei4.Focus()
                    Case 5
                        aitesakimei5.Focus()
                    Case 6
                        aitesakimei6.Focus()
                End Select
            ' F1 sets kouflag to 1, shows the koutouroku panel and moves focus into it, and leaves
            ' this row's data untouched.
            Case Keys.F1
                kouflag = 1
                lblhyou0.Text = "摘要の登録"
                koutouroku.Visible = True
                aitesakinonyu.Focus()
            Case Keys.PageDown, Keys.PageUp
                hyousentaku(2, e.KeyCode)
            ' Only a value of 1 flips to 0; 0 or any other value becomes 1. Unlike GotFocus, the
            ' okikaetekiyou mode here follows the new flag, not the account box text.
            Case Keys.F9
                If hyoujiflag = 1 Then
                    hyoujiflag = 0
                Else
                    hyoujiflag = 1
                End If

                If hyoujiflag = 0 Then
                    okikaetekiyou(1, Val(num))
                Else
                    okikaetekiyou(2, Val(num))
                End If
                tekiyouno = 0
                hyousentaku(2, 0)
            Case Keys.Add
                ' Row 1 skips okikaetekiyou mode 3. Focus still moves to tekiyoumei in every row.
                If Val(num) >= 2 Then
                    okikaetekiyou(3, Val(num))
                End If
                Select Case Val(num)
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

            Case Keys.Enter
                Select Case Val(num)
                    Case 1
                        tukistr = tekiyouban1.Text
                    Case 2
                        tukistr = tekiyouban2.Text
                    Case 3
                        tukistr = tekiyouban3.Text
                    Case 4
                        tukistr = tekiyouban4.Text
                    Case 5
                        tukistr = tekiyouban5.Text
                    Case 6
                        tukistr = tekiyouban6.Text
                End Select
                ' With tekiyoumax = 50, text "12" runs okikaetekiyou mode 5, while "0", "", "75"
                ' or non-numeric text skips it. Focus moves on in all cases.
                If (Val(tukistr) >= 1 And Val(tukistr) <= tekiyoumax) Then
                    okikaetekiyou(5, Val(num))
                End If

                Select Case Val(num)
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
    ''' <summary>
    ''' Stores the typed number in the row's hyousiwake entry, with non-numeric or empty text stored
    ''' as 0, and hides the kamokuhyou panel shown on GotFocus.
    ''' </summary>
    Private Sub tekiyouban_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tekiyouban1.LostFocus, tekiyouban2.LostFocus, tekiyouban3.LostFocus, tekiyouban4.LostFocus, tekiyouban5.LostFocus, tekiyouban6.LostFocus
        Dim t As TextBox = DirectCast(sender, TextBox)
        Dim tnum As String = Trim(t.Name.Replace("tekiyouban", ""))
        Dim tukinum As String = t.Text
        hyousiwake(Val(tnum)).tekiyouno = Val(tukinum)
        kamokuhyou.Visible = False
    End Sub
    ''' <summary>
    ''' Each Case writes back to the same box that raised the event, so the net effect is trimming
    ''' its text. It also sets the sousa1 hint.
    ''' </summary>
    Private Sub tekiyoumei_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tekiyoumei1.GotFocus, tekiyoumei2.GotFocus, tekiyoumei3.GotFocus, tekiyoumei4.GotFocus, tekiyoumei5.GotFocus, tekiyoumei6.GotFocus
        Dim m As TextBox = DirectCast(sender, TextBox)
        Dim num As String = Trim(m.Name.Replace("tekiyoumei", ""))
        Dim tukistr As String = m.Text
        Select Case Val(num)
            Case 1
                tekiyoumei1.Text = Trim(tukistr)
            Case 2
                tekiyoumei2.Text = Trim(tukistr)
            Case 3
                tekiyoumei3.Text = Trim(tukistr)
            Case 4
                tekiyoumei4.Text = Trim(tukistr)
            Case 5
                tekiyoumei5.Text = Trim(tukistr)
            Case 6
                tekiyoumei6.Text = Trim(tukistr)
        End Select
        sousa1.Text = "F9 複写"
    End Sub
    ''' <summary>
    ''' PageUp goes back to the row's tekiyouban box, and F9 calls okikaetekiyou mode 3 for rows
    ''' 2–6. Enter commits the row and moves on.
    ''' </summary>
    Private Sub tekiyoumei_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tekiyoumei1.KeyDown, tekiyoumei2.KeyDown, tekiyoumei3.KeyDown, tekiyoumei4.KeyDown, tekiyoumei5.KeyDown, tekiyoumei6.KeyDown
        Dim t As TextBox = DirectCast(sender, TextBox)
        Dim tnum As String = Trim(t.Name.Replace("tekiyoumei", ""))
        Dim i As Integer
        Select Case e.KeyCode
            Case Keys.PageUp
                Select Case Val(tnum)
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
                If Val(tnum) > 1 Then
                    okikaetekiyou(3, Val(tnum))
                End If

            Case Keys.Enter
                ' siwakeokikae runs for every row before focus moves, so the row is committed even
                ' when focus then leaves the grid area.
                siwakeokikae(Val(tnum))
                ' Row 6 is the last visible row. Moving past it reloads the rows instead of moving
                ' focus down.
                If Val(tnum) = 6 Then
                    dataokikae(7, 1)
                    ' Each row's hyousiwake entry is assigned to the shared siwake just before
                    ' dataokikae(5, i) for that row.
                    For i = 1 To 5
                        siwake = hyousiwake(i)
                        dataokikae(5, i)
                    Next
                    ' With densortnum(6) = 10 and tukimax = 12, entry 11 is loaded into row 6.
                    ' With tukimax = 10, row 6 is cleared by datashoki(1) and dataokikae(9, 6).
                    ' Focus stays on hinyu6 either way.
                    If densortnum(Val(tnum)) + 1 <= tukimax Then
                        siwakenyusen(1, densortnum(Val(tnum)) + 1)
                        dataokikae(5, 6)
                    Else
                        datashoki(1)
                        dataokikae(9, 6)
                    End If
                    hinyu6.Focus()
                Else
                    ' Rows 1–5 go to the next row's hinyu box. The row value 6 is handled above.
                    Select Case Val(tnum)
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
                End If

        End Select
    End Sub
    Private Sub tekiyoumei_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tekiyoumei1.LostFocus
    End Sub
    ''' <summary>
    ''' Shared GotFocus for all six hinyu boxes, despite the name. It runs datashoki modes 8 and 9,
    ''' sets the three sousa hints and shows kamokuhelp, which hinyu_LostFocus hides.
    ''' </summary>
    Private Sub hinyu1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles hinyu1.GotFocus, hinyu2.GotFocus, hinyu3.GotFocus, hinyu4.GotFocus, hinyu5.GotFocus, hinyu6.GotFocus
        Dim k As TextBox = DirectCast(sender, TextBox)
        Dim num As String = Trim(k.Name.Replace("hinyu", ""))

        datashoki(8)
        datashoki(9)
        sousa1.Text = "F4 行削除"
        sousa2.Text = "↓↑行移動"
        sousa3.Text = "F8 月の変更"
        kamokuhelp.Visible = True

        ' genzaidatano holds the row that last gained focus in a hinyu or kasikamoku box.
        genzaidatano = Val(num)
    End Sub
    ''' <summary>
    ''' Up and Down move between rows, and past the top or bottom they move through entries. F4
    ''' deletes the row's entry, and Add or Enter move to the account box.
    ''' </summary>
    Private Sub hinyu1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles hinyu1.KeyDown, hinyu2.KeyDown, hinyu3.KeyDown, hinyu4.KeyDown, hinyu5.KeyDown, hinyu6.KeyDown
        Dim k As TextBox = DirectCast(sender, TextBox)
        Dim num As String = Trim(k.Name.Replace("hinyu", ""))
        Dim tukistr As String = ""
        Dim sokuhinyu As String
        Dim i As Integer
        Dim j As Integer
        Select Case e.KeyCode
            Case Keys.Up
                If Val(num) >= 2 Then
                    Select Case Val(num)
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
                ElseIf Val(num) = 1 Then
                    If densortnum(Val(num)) >= 2 Then
                        dataokikae(6, 1)
                        siwakenyusen(11, densortnum(Val(num)) - 1)
                        dataokikae(5, 1)
                    Else
                        Beep()
                    End If
                End If
            Case Keys.Down

                ' flag is a form-level field, not a local, so this check overwrites whatever value
                ' it held before.
                flag = 1

                Select Case Val(num)
                    Case 1
                        If Val(hinyu1.Text) = 0 Then
                            flag = 0
                        End If
                    Case 2
                        If Val(hinyu2.Text) = 0 Then
                            flag = 0
                        End If
                    Case 3
                        If Val(hinyu3.Text) = 0 Then
                            flag = 0
                        End If
                    Case 4
                        If Val(hinyu4.Text) = 0 Then
                            flag = 0
                        End If
                    Case 5
                        If Val(hinyu5.Text) = 0 Then
                            flag = 0
                        End If
                    Case 6
                        If Val(hinyu6.Text) = 0 Then
                            flag = 0
                        End If
                End Select

                ' Down is refused with a beep while the current row's hinyu value is empty or 0,
                ' so the cursor cannot pass a row with no value.
                If flag = 0 Then
                    Beep()
                Else
                    If (Val(num) < 6) Then

                        Select Case Val(num)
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
                    ElseIf Val(num) = 6 Then
                        ' Same reload as Enter on tekiyoumei6, but Label16 also shows
                        ' densortnum(6) before the next entry is loaded.
                        dataokikae(7, 1)
                        For i = 1 To 5
                            siwake = hyousiwake(i)
                            dataokikae(5, i)
                        Next
                        Label16.Text = densortnum(Val(num))
                        If densortnum(Val(num)) + 1 <= tukimax Then
                            siwakenyusen(1, densortnum(Val(num)) + 1)
                            dataokikae(5, 6)
                        Else
                            datashoki(1)
                            dataokikae(9, 6)
                        End If
                    End If
                End If
            Case Keys.F4

                ' F4 acts only on a row whose hyousiwake entry has denshurui 0 and flag 1. Any
                ' other row just beeps.
                If hyousiwake(Val(num)).denshurui = 0 And hyousiwake(Val(num)).flag = 1 Then
                    siwake = hyousiwake(Val(num))
                    ' The entry is assigned to siwake and marked with flag 9 before
                    ' siwakenyusen(2, 0) is called.
                    siwake.flag = 9
                    siwakenyusen(2, 0)
                    ' Refills this row and every row below it. For row 4, j runs 4, 5, 6.
                    For j = Val(num) To 6
                        ' The next entry is looked up only when siwake.densort is at least 1 and
                        ' densort + 1 does not pass tukimax. If the looked-up siwake.flag is 1,
                        ' row j gets dataokikae(8, j); otherwise, or when there is no next entry,
                        ' row j goes through dataokikae 11, 1 and 9.
                        If siwake.densort >= 1 And siwake.densort + 1 <= tukimax Then
                            siwakenyusen(1, siwake.densort + 1)
                            If siwake.flag <> 1 Then
                                dataokikae(11, j)
                                dataokikae(1, 1)
                                dataokikae(9, j)
                            Else
                                dataokikae(8, j)
                            End If
                        Else
                            dataokikae(11, j)
                            dataokikae(1, 1)
                            dataokikae(9, j)
                        End If
                    Next
                Else
                    Beep()
                End If

                If hyousiwake(Val(num)).denshurui <> 0 Then

                End If
            Case Keys.F8

            Case Keys.Add

                ' Row 1 has no Case here, so tukistr stays "", and the num >= 2 test below sends
                ' row 1 to the Else branch.
                Select Case Val(num)
                    Case 2
                        tukistr = hinyu2.Text
                    Case 3
                        tukistr = hinyu3.Text
                    Case 4
                        tukistr = hinyu4.Text
                    Case 5
                        tukistr = hinyu5.Text
                    Case 6
                        tukistr = hinyu6.Text
                End Select
                ' An empty row 2–6 takes the day text of the row above. For example, row 3 empty
                ' and row 2 "15" puts "15" into hinyu3 and moves to karikamoku3.
                If Val(tukistr) = 0 And Val(num) >= 2 Then
                    Select Case Val(num)
                        Case 2
                            tukistr = hinyu1.Text
                        Case 3
                            tukistr = hinyu2.Text
                        Case 4
                            tukistr = hinyu3.Text
                        Case 5
                            tukistr = hinyu4.Text
                        Case 6
                            tukistr = hinyu5.Text
                    End Select
                    Select Case Val(num)
                        Case 1
                            hinyu1.Text = tukistr
                        Case 2
                            hinyu2.Text = tukistr
                        Case 3
                            hinyu3.Text = tukistr
                        Case 4
                            hinyu4.Text = tukistr
                        Case 5
                            hinyu5.Text = tukistr
                        Case 6
                            hinyu6.Text = tukistr
                    End Select
                    sokuhinyu = tukistr
                    Select Case Val(num)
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
                Else
                    ' Row 1, or a row that already has a value, re-reads its own text. A value of
                    ' 0 sends focus to Button2 instead of the account box.
                    Select Case Val(num)
                        Case 1
                            tukistr = hinyu1.Text
                        Case 2
                            tukistr = hinyu2.Text
                        Case 3
                            tukistr = hinyu3.Text
                        Case 4
                            tukistr = hinyu4.Text
                        Case 5
                            tukistr = hinyu5.Text
                        Case 6
                            tukistr = hinyu6.Text
                    End Select
                    If Val(tukistr) = 0 Then
                        Button2.Focus()
                    Else
                        sokuhinyu = tukistr
                        Select Case Val(num)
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
                End If
            ' Enter only moves focus: an empty or 0 value goes to Button2, anything else to the
            ' row's karikamoku box.
            Case Keys.Enter
                Select Case Val(num)
                    Case 1
                        tukistr = hinyu1.Text
                    Case 2
                        tukistr = hinyu2.Text
                    Case 3
                        tukistr = hinyu3.Text
                    Case 4
                        tukistr = hinyu4.Text
                    Case 5
                        tukistr = hinyu5.Text
                    Case 6
                        tukistr = hinyu6.Text
                End Select
                If Val(tukistr) = 0 Then
                    Button2.Focus()
                Else
                    Select Case Val(num)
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
    ''' <summary>
    ''' Values above 31 or below 0 are replaced by 31 with a beep when the box loses focus. Empty
    ''' text or 0 is left alone.
    ''' </summary>
    Private Sub hinyu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles hinyu1.LostFocus, hinyu2.LostFocus, hinyu3.LostFocus, hinyu4.LostFocus, hinyu5.LostFocus, hinyu6.LostFocus

        Dim t As TextBox = DirectCast(sender, TextBox)
        Dim tnum As String = Trim(t.Name.Replace("hinyu", ""))
        Dim tukistr As String = ""
        Select Case Val(tnum)
            Case 1
                tukistr = hinyu1.Text
            Case 2
                tukistr = hinyu2.Text
            Case 3
                tukistr = hinyu3.Text
            Case 4
                tukistr = hinyu4.Text
            Case 5
                tukistr = hinyu5.Text
            Case 6
                tukistr = hinyu6.Text
        End Select
        ' Examples: "45" becomes "31" and "-3" becomes "31", while "0", "" and "20" stay as typed.
        ' The first test reduces to Val > 31.
        If (Val(tukistr) >= 1 And Val(tukistr) > 31) Or Val(tukistr) <= -1 Then
            Beep()
            ' The Integer 31 is converted implicitly to the string "31" before it is written back
            ' to the box.
            tukistr = 31
            Select Case Val(tnum)
                Case 1
                    hinyu1.Text = tukistr
                Case 2
                    hinyu2.Text = tukistr
                Case 3
                    hinyu3.Text = tukistr
                Case 4
                    hinyu4.Text = tukistr
                Case 5
                    hinyu5.Text = tukistr
                Case 6
                    hinyu6.Text = tukistr
            End Select
        End If
        kamokuhelp.Visible = False
    End Sub
    ''' <summary>
    ''' Shows kamokuhyou, labels it from kamokuflag and records the row in genzaidatano. Then
    ''' okikaekamoku mode 2 runs with this row's number.
    ''' </summary>
    Private Sub kasikamoku_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kasikamoku1.GotFocus, kasikamoku2.GotFocus, kasikamoku3.GotFocus, kasikamoku4.GotFocus, kasikamoku5.GotFocus, kasikamoku6.GotFocus
        Dim i As TextBox = DirectCast(sender, TextBox)
        Dim num As String = Trim(i.Name.Replace("kasikamoku", ""))
        Dim tukistr As String = ""
        kamokuhyou.Visible = True

        ' Only kamokuflag values 1 and 0 change lblkamo. Any other value leaves the previous label
        ' text in place.
        Select Case kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select

        hyousentaku(3, 0)
        genzaidatano = Val(num)

        okikaekamoku(2, 0, Val(num))
    End Sub
End Class
