' Handles keyboard and focus events for six parallel rows of journal-entry fields: karishou,
' karihojo, karikingaku, aitesakiban and aitesakimei. Every handler finds its row by stripping the
' control-name prefix and reading the trailing digit. It then uses that row number to choose which
' sibling control to focus or which row to pass to the okikae* helpers. Enter or Add moves forward
' through the row, and Left or PageUp moves back. The handlers share form-level state:
' senkarikamoku, senkasikamoku, hyousiwake, genzaidatano, hyoujiflag and aitesakino. The
' kamokuhyou list is shown when the karihojo and aitesakiban fields get focus and hidden when any
' of them loses it.
Option Strict Off
Option Explicit On
Partial Public Class frmsiwakenyu
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Serves all six karishou boxes. Left returns to the same row's karikamoku, and PageUp or
    ''' PageDown pages the list through hyousentaku. Enter or Add checks the typed number and, if it
    ''' is in range, stores it in senkarikamoku. Focus then moves on to karihojo or kasikamoku.
    ''' </summary>
    Private Sub karishou_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles karishou1.KeyDown, karishou2.KeyDown, karishou3.KeyDown, karishou4.KeyDown, karishou5.KeyDown, karishou6.KeyDown
        Dim ic As System.Windows.Forms.TextBox
        Dim waname, dummy As String
        Dim shcd As Integer
        ic = CType(sender, System.Windows.Forms.TextBox)
        ' Derives the row number from the control name: "karishou4" becomes "4" and Val gives 4. A
        ' name with no trailing digit gives 0, which matches no Case below, so the key does
        ' nothing.
        waname = Trim(ic.Name.Replace("karishou", ""))
        dummy = ""
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Left
                Select Case Val(waname)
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
            Case System.Windows.Forms.Keys.PageDown, System.Windows.Forms.Keys.PageUp
                ' The first argument tells hyousentaku which list to page: 4 here, 0 from karihojo
                ' and 1 from aitesakiban.
                hyousentaku(4, e.KeyCode)
            ' Add is treated exactly like Enter, so the keypad plus key also confirms the field.
            Case System.Windows.Forms.Keys.Enter, System.Windows.Forms.Keys.Add
                Select Case Val(waname)
                    Case 1
                        dummy = karishou1.Text
                    Case 2
                        dummy = karishou2.Text
                    Case 3
                        dummy = karishou3.Text
                    Case 4
                        dummy = karishou4.Text
                    Case 5
                        dummy = karishou5.Text
                    Case 6
                        dummy = karishou6.Text
                End Select
                ' Val ignores trailing non-digits and returns 0 for blank or non-numeric text. For
                ' example "12x" gives 12, while "" gives 0 and falls into the Beep branch below.
                shcd = Val(dummy)
                ' 1..35 bounds the index into shouhizeikubun. Example: "8" passes and takes
                ' shouhizeikubun(8).hyoumei, while "36" or "0" beeps instead.
                If shcd >= 1 And shcd <= 35 Then
                    shouhibangou = shcd
                    shouhimei = shouhizeikubun(shcd).hyoumei
                    senkarikamoku.shouhino = shouhibangou
                    senkarikamoku.shouhimei = shouhimei
                    ' Runs only after shouhino and shouhimei have been written into senkarikamoku
                    ' and the module fields, so the row is refreshed with the newly chosen code.
                    okikaeshou(1, 1, Val(waname))
                    ' With hojoflag 0, okikaehojo(1, 9, row) runs and the karihojo field is
                    ' skipped entirely, sending focus to kasikamoku. Any other value sends focus
                    ' into karihojo.
                    If senkarikamoku.hojoflag = 0 Then
                        okikaehojo(1, 9, Val(waname))
                        Select Case Val(waname)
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
                    Else
                        Select Case Val(waname)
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
                    End If
                Else
                    ' On an out-of-range code the field is not left. A fallback code is chosen,
                    ' the selection is shown again, and focus stays here so the user can retype.
                    Beep()
                    shcd = senkarikamoku.shouhino
                    Select Case senkarikamoku.kamokuno
                        ' Debit account numbers 50 through 57 force fallback code 3. For example,
                        ' kamokuno 52 gives shcd 3, while kamokuno 10 keeps
                        ' senkarikamoku.shouhino.
                        Case 50 To 57
                            shcd = 3
                        Case Else
                            shcd = senkarikamoku.shouhino
                    End Select
                    shouhikubunsentaku(shcd)
                    okikaeshou(1, 1, Val(waname))
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Wired to all six karishou boxes despite its name.
    ''' </summary>
    Private Sub karishou1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles karishou1.LostFocus, karishou2.LostFocus, karishou3.LostFocus, karishou4.LostFocus, karishou5.LostFocus, karishou6.LostFocus
        kamokuhyou.Visible = False
    End Sub
    ''' <summary>
    ''' Runs whenever a karihojo box is entered, whether by Enter, Tab or a click. That keeps the
    ''' skip rule in force even when the user bypasses karishou_KeyDown.
    ''' </summary>
    Private Sub karihojo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles karihojo1.GotFocus, karihojo2.GotFocus, karihojo3.GotFocus, karihojo4.GotFocus, karihojo5.GotFocus, karihojo6.GotFocus
        Dim ic As System.Windows.Forms.TextBox
        Dim waname, dummy As String
        ic = CType(sender, System.Windows.Forms.TextBox)
        waname = Trim(ic.Name.Replace("karihojo", ""))
        dummy = ""
        ' Moving focus from inside GotFocus fires this box's LostFocus, which hides kamokuhyou,
        ' before kasikamoku receives focus.
        If senkarikamoku.hojoflag = 0 Then
            Select Case Val(waname)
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
        Else
            ' genzaidatano records which row the open list belongs to. kamokuhyou is filled
            ' through hojonyusen from the debit account's kamokucode.
            genzaidatano = Val(waname)
            kamokuhyou.Visible = True
            hojonyusen(1, senkarikamoku.kamokucode, 0)
            ' hojono is reset to 0 before hyousentaku(0, 0), so the list selection always starts
            ' from its first position when the field is entered.
            hojono = 0
            hyousentaku(0, 0)
            ' Copies the row's stored record into siwake. When the row already has a karihojono of
            ' 1 or more, okikaehojo(1, 1, row) redisplays it.
            siwake = hyousiwake(Val(waname))
            If siwake.karihojono >= 1 Then
                okikaehojo(1, 1, Val(waname))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Left returns to karishou and PageUp or PageDown pages the list. Enter or Add resolves the
    ''' typed number to an entry of hyouhojo, stores it in senkarikamoku and dummykarihojono, and
    ''' always moves on to kasikamoku.
    ''' </summary>
    Private Sub karihojo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles karihojo1.KeyDown, karihojo2.KeyDown, karihojo3.KeyDown, karihojo4.KeyDown, karihojo5.KeyDown, karihojo6.KeyDown
        Dim ic As System.Windows.Forms.TextBox
        Dim waname, dummy As String
        ic = CType(sender, System.Windows.Forms.TextBox)
        waname = Trim(ic.Name.Replace("karihojo", ""))
        dummy = ""
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Left
                Select Case Val(waname)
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
            Case System.Windows.Forms.Keys.PageDown, System.Windows.Forms.Keys.PageUp
                hyousentaku(0, e.KeyCode)
            Case System.Windows.Forms.Keys.Enter, System.Windows.Forms.Keys.Add
                ' Only Add on rows 2 to 6 makes this extra okikaehojo(1, 3, row) call; row 1 and
                ' the Enter key never do. The box text is read only after this call.
                If Val(waname) > 1 And e.KeyCode = System.Windows.Forms.Keys.Add Then
                    okikaehojo(1, 3, Val(waname))
                End If
                Select Case Val(waname)
                    Case 1
                        dummy = karihojo1.Text
                    Case 2
                        dummy = karihojo2.Text
                    Case 3
                        dummy = karihojo3.Text
                    Case 4
                        dummy = karihojo4.Text
                    Case 5
                        dummy = karihojo5.Text
                    Case 6
                        dummy = karihojo6.Text
                End Select
                ' A number from 1 to hojomax indexes hyouhojo directly. Anything else, such as
                ' blank, 0 or hojomax+1, falls back to entry 1, so a karihojo value is always
                ' recorded.
                If Val(dummy) >= 1 And Val(dummy) <= hojomax Then
                    ' AuxiliaryBuffer is loaded before okikaehojo(1, 2, row) runs, and its hojo
                    ' and hojono are then copied into senkarikamoku.
                    AuxiliaryBuffer = hyouhojo(Val(dummy))
                    okikaehojo(1, 2, Val(waname))
                    senkarikamoku.hojo = AuxiliaryBuffer.hojo
                    senkarikamoku.hojono = AuxiliaryBuffer.hojono
                    ' dummykarihojono keeps the chosen hojono per row, indexed 1 to 6 by the row
                    ' number.
                    dummykarihojono(Val(waname)) = AuxiliaryBuffer.hojono
                Else
                    dummy = "1"
                    AuxiliaryBuffer = hyouhojo(Val(dummy))
                    okikaehojo(1, 2, Val(waname))
                    senkarikamoku.hojo = AuxiliaryBuffer.hojo
                    senkarikamoku.hojono = AuxiliaryBuffer.hojono
                    dummykarihojono(Val(waname)) = AuxiliaryBuffer.hojono
                End If
                ' Focus advances to kasikamoku whether the typed number was accepted or replaced
                ' by entry 1.
                Select Case Val(waname)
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
        End Select
    End Sub
    Private Sub karihojo_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles karihojo1.LostFocus, karihojo2.LostFocus, karihojo3.LostFocus, karihojo4.LostFocus, karihojo5.LostFocus, karihojo6.LostFocus
        kamokuhyou.Visible = False
    End Sub
    ''' <summary>
    ''' Left and PageUp both step back into the credit-side fields of the same row. Enter or Add
    ''' moves on either to kasikingaku or, when kasikamoku is empty, straight to aitesakiban.
    ''' </summary>
    Private Sub karikingaku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles karikingaku1.KeyDown, karikingaku2.KeyDown, karikingaku3.KeyDown, karikingaku4.KeyDown, karikingaku5.KeyDown, karikingaku6.KeyDown
        Dim ic As System.Windows.Forms.TextBox
        Dim waname, dummy As String
        ic = CType(sender, System.Windows.Forms.TextBox)
        waname = Trim(ic.Name.Replace("karikingaku", ""))
        dummy = ""
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.PageUp, System.Windows.Forms.Keys.Left
                ' Only a hojoflag of exactly 1 on senkasikamoku sends focus to kasihojo; 0 or any
                ' other value goes to kasikamoku.
                If senkasikamoku.hojoflag = 1 Then
                    Select Case Val(waname)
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
                Else
                    Select Case Val(waname)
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
                End If
            Case System.Windows.Forms.Keys.Enter, System.Windows.Forms.Keys.Add
                Select Case Val(waname)
                    Case 1
                        dummy = kasikamoku1.Text
                    Case 2
                        dummy = kasikamoku2.Text
                    Case 3
                        dummy = kasikamoku3.Text
                    Case 4
                        dummy = kasikamoku4.Text
                    Case 5
                        dummy = kasikamoku5.Text
                    Case 6
                        dummy = kasikamoku6.Text
                End Select
                ' A blank or non-numeric kasikamoku gives 0. In that case okikaekingaku(2, 9, row)
                ' runs and the kasikingaku field is passed over. Example: kasikamoku3 empty sends
                ' focus to aitesakiban3.
                If Val(dummy) = 0 Then
                    okikaekingaku(2, 9, Val(waname))
                    Select Case Val(waname)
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
                    Select Case Val(waname)
                        Case 1
                            dummy = kasikingaku1.Text
                        Case 2
                            dummy = kasikingaku2.Text
                        Case 3
                            dummy = kasikingaku3.Text
                        Case 4
                            dummy = kasikingaku4.Text
                        Case 5
                            dummy = kasikingaku5.Text
                        Case 6
                            dummy = kasikingaku6.Text
                    End Select
                    ' okikaekingaku(2, 1, row) runs only while kasikingaku still reads 0 or blank,
                    ' so an amount already typed there is left alone.
                    If Val(dummy) = 0 Then
                        okikaekingaku(2, 1, Val(waname))
                    End If
                    Select Case Val(waname)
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
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Has no body and is wired only to karikingaku1, so leaving a karikingaku box changes no
    ''' state.
    ''' </summary>
    Private Sub karikingaku_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles karikingaku1.LostFocus
    End Sub
    ''' <summary>
    ''' Prepares the aitesakiban list for a row. It picks an okikaeaitesaki mode from which side has
    ''' an account and fills kamokuhyou from the account selected by hyoujiflag. It then resets the
    ''' selection and ends with okikaeaitesaki(9, row).
    ''' </summary>
    Private Sub aitesakiban_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles aitesakiban1.GotFocus, aitesakiban2.GotFocus, aitesakiban3.GotFocus, aitesakiban4.GotFocus, aitesakiban5.GotFocus, aitesakiban6.GotFocus
        Dim ic As System.Windows.Forms.TextBox
        Dim waname, dummy As String
        ic = CType(sender, System.Windows.Forms.TextBox)
        waname = Trim(ic.Name.Replace("aitesakiban", ""))
        dummy = ""
        genzaidatano = Val(waname)
        kamokuhyou.Visible = True
        ' Mode 1 or 2 depends on hyoujiflag and whether the account box holds a number. For
        ' example, hyoujiflag 0 with karikamoku2 "15" gives okikaeaitesaki(1, 2), and karikamoku2
        ' blank gives (2, 2). With hyoujiflag 1 the kasikamoku test is reversed: blank gives 1.
        If hyoujiflag = 0 Then
            Select Case Val(waname)
                Case 1
                    dummy = karikamoku1.Text
                Case 2
                    dummy = karikamoku2.Text
                Case 3
                    dummy = karikamoku3.Text
                Case 4
                    dummy = karikamoku4.Text
                Case 5
                    dummy = karikamoku5.Text
                Case 6
                    dummy = karikamoku6.Text
            End Select
            If Val(dummy) = 0 Then
                okikaeaitesaki(2, Val(waname))
            Else
                okikaeaitesaki(1, Val(waname))
            End If
        Else
            Select Case Val(waname)
                Case 1
                    dummy = kasikamoku1.Text
                Case 2
                    dummy = kasikamoku2.Text
                Case 3
                    dummy = kasikamoku3.Text
                Case 4
                    dummy = kasikamoku4.Text
                Case 5
                    dummy = kasikamoku5.Text
                Case 6
                    dummy = kasikamoku6.Text
            End Select
            If Val(dummy) = 0 Then
                okikaeaitesaki(1, Val(waname))
            Else
                okikaeaitesaki(2, Val(waname))
            End If
        End If
        If hyoujiflag = 0 Then
            ' lblkamo shows at most the first four characters of the account's hyoukamomei;
            ' shorter names appear whole. aitesakinyusen receives that account's kamokucode
            ' converted with Val.
            lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
            aitesakinyusen(1, Val(senkarikamoku.kamokucode), 0)
        Else
            lblkamo.Text = Mid(senkasikamoku.hyoukamomei, 1, 4)
            aitesakinyusen(1, Val(senkasikamoku.kamokucode), 0)
        End If
        ' aitesakino is zeroed before being passed to hyousentaku(1, …), so selection restarts at
        ' the top every time the field is entered.
        aitesakino = 0
        hyousentaku(1, aitesakino)
        ' Called last, after the list has been rebuilt for the current row.
        okikaeaitesaki(9, Val(waname))
    End Sub
    ''' <summary>
    ''' Left goes back to kasikingaku and PageUp or PageDown pages the list. F1 opens the koutouroku
    ''' panel and F9 switches the list between debit and credit accounts. Add and Enter both move on
    ''' to aitesakimei.
    ''' </summary>
    Private Sub aitesakiban_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles aitesakiban1.KeyDown, aitesakiban2.KeyDown, aitesakiban3.KeyDown, aitesakiban4.KeyDown, aitesakiban5.KeyDown, aitesakiban6.KeyDown
        Dim ic As System.Windows.Forms.TextBox
        Dim waname, dummy As String
        ic = CType(sender, System.Windows.Forms.TextBox)
        waname = Trim(ic.Name.Replace("aitesakiban", ""))
        dummy = ""
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Left
                Select Case Val(waname)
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
            Case System.Windows.Forms.Keys.F1
                ' kouflag 0 is set and the caption of lblhyou0 changed before koutouroku is shown,
                ' then focus moves into its aitesakinonyu box.
                kouflag = 0
                lblhyou0.Text = "相手先の登録"
                koutouroku.Visible = True
                aitesakinonyu.Focus()
            Case System.Windows.Forms.Keys.PageDown, System.Windows.Forms.Keys.PageUp
                hyousentaku(1, e.KeyCode)
            Case System.Windows.Forms.Keys.F9
                ' Toggles between 0 and 1: a value of 1 becomes 0, and any other value becomes 1.
                If hyoujiflag = 1 Then
                    hyoujiflag = 0
                Else
                    hyoujiflag = 1
                End If
                ' Repeats the list rebuild from aitesakiban_GotFocus for the new side but skips
                ' the okikaeaitesaki calls. Changes to one copy need matching changes in the
                ' other.
                If hyoujiflag = 0 Then
                    lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
                    aitesakinyusen(1, Val(senkarikamoku.kamokucode), 0)
                Else
                    lblkamo.Text = Mid(senkasikamoku.hyoukamomei, 1, 4)
                    aitesakinyusen(1, Val(senkasikamoku.kamokucode), 0)
                End If
                aitesakino = 0
                hyousentaku(1, aitesakino)
            Case System.Windows.Forms.Keys.Add
                ' Add on rows 2 to 6 calls okikaeaitesaki(3, row) before moving on; on row 1 it
                ' only moves focus.
                If Val(waname) >= 2 Then
                    okikaeaitesaki(3, Val(waname))
                End If
                Select Case Val(waname)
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
            Case System.Windows.Forms.Keys.Enter
                Select Case Val(waname)
                    Case 1
                        dummy = aitesakiban1.Text
                    Case 2
                        dummy = aitesakiban2.Text
                    Case 3
                        dummy = aitesakiban3.Text
                    Case 4
                        dummy = aitesakiban4.Text
                    Case 5
                        dummy = aitesakiban5.Text
                    Case 6
                        dummy = aitesakiban6.Text
                End Select
                ' Only numbers from 1 to aitesakimax trigger okikaeaitesaki(5, row). Out-of-range
                ' or blank text is left as typed, and focus still advances.
                If Val(dummy) >= 1 And Val(dummy) <= aitesakimax Then
                    okikaeaitesaki(5, Val(waname))
                End If
                Select Case Val(waname)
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
        End Select
    End Sub

    ''' <summary>
    ''' Stores Val of the box text into hyousiwake(row).aitesakino every time the box is left,
    ''' including values that failed the range check in KeyDown. Blank text stores 0.
    ''' </summary>
    Private Sub aitesakiban_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aitesakiban1.LostFocus, aitesakiban2.LostFocus, aitesakiban3.LostFocus, aitesakiban4.LostFocus, aitesakiban5.LostFocus, aitesakiban6.LostFocus
        Dim ic As System.Windows.Forms.TextBox
        Dim waname, dummy As String
        ic = CType(sender, System.Windows.Forms.TextBox)
        waname = Trim(ic.Name.Replace("aitesakiban", ""))
        dummy = ic.Text
        hyousiwake(Val(waname)).aitesakino = Val(dummy)
        kamokuhyou.Visible = False
    End Sub
    ''' <summary>
    ''' Trims leading and trailing spaces from the entered box in place; the Select writes back to
    ''' the same control as ic. It also sets the sousa1 caption to the F9 hint, which matches the F9
    ''' key handled in aitesakimei_KeyDown.
    ''' </summary>
    Private Sub aitesakimei_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles aitesakimei1.GotFocus, aitesakimei2.GotFocus, aitesakimei3.GotFocus, aitesakimei4.GotFocus, aitesakimei5.GotFocus, aitesakimei6.GotFocus
        Dim ic As System.Windows.Forms.TextBox
        Dim waname, dummy As String
        ic = CType(sender, System.Windows.Forms.TextBox)
        waname = Trim(ic.Name.Replace("aitesakimei", ""))
        dummy = ic.Text
        Select Case Val(waname)
            Case 1
                aitesakimei1.Text = Trim(dummy)
            Case 2
                aitesakimei2.Text = Trim(dummy)
            Case 3
                aitesakimei3.Text = Trim(dummy)
            Case 4
                aitesakimei4.Text = Trim(dummy)
            Case 5
                aitesakimei5.Text = Trim(dummy)
            Case 6
                aitesakimei6.Text = Trim(dummy)
        End Select
        sousa1.Text = "F9 複写"
    End Sub
    ''' <summary>
    ''' PageUp returns to the row's aitesakiban and Enter continues to tekiyouban. F9 on rows 2 to 6
    ''' calls okikaeaitesaki(3, row), the same call Add makes in aitesakiban_KeyDown. Row 1 ignores
    ''' F9.
    ''' </summary>
    Private Sub aitesakimei_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles aitesakimei1.KeyDown, aitesakimei2.KeyDown, aitesakimei3.KeyDown, aitesakimei4.KeyDown, aitesakimei5.KeyDown, aitesakimei6.KeyDown
        Dim ic As System.Windows.Forms.TextBox
        Dim waname As String
        ic = CType(sender, System.Windows.Forms.TextBox)
        waname = Trim(ic.Name.Replace("aitesakimei", ""))
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.PageUp
                Select Case Val(waname)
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
            Case System.Windows.Forms.Keys.F9
                If Val(waname) > 1 Then
                    okikaeaitesaki(3, Val(waname))
                End If
            Case System.Windows.Forms.Keys.Enter
                Select Case Val(waname)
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
        End Select
    End Sub
    ''' <summary>
    ''' kamokuhyou is not shown on entering aitesakimei, so this normally only repeats the hide
    ''' already done by aitesakiban_LostFocus.
    ''' </summary>
    Private Sub aitesakimei_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aitesakimei1.LostFocus, aitesakimei2.LostFocus, aitesakimei3.LostFocus, aitesakimei4.LostFocus, aitesakimei5.LostFocus, aitesakimei6.LostFocus
        kamokuhyou.Visible = False
    End Sub
End Class
