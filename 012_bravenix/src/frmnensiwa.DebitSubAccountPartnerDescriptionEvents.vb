' Drives keyboard entry across six parallel rows of text boxes, where each shared handler recovers
' its row number from the sender's control name and dispatches on it. The number boxes (karihojo,
' aitesakiban, tekiyouban) show the kamokuhyou panel when focused. They load it through
' hojonyusen, aitesakinyusen or tekiyounyusen and position it with hyousentaku, whose first
' argument is 0, 1 or 2 for those three lists. Enter moves along a row from karihojo to
' kasikamoku, and from aitesakiban through aitesakimei and tekiyouban to tekiyoumei, while Left or
' PageUp step back. Form-level state is shared by all handlers: hyoujiflag, toggled by F9, picks
' whether senkarikamoku or senkasikamoku feeds the lists. On LostFocus, the typed aitesakiban and
' tekiyouban numbers are copied into hyousiwake.
Option Explicit On
Imports CsmCtl

Partial Public Class frmnensiwa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when any karihojo box gets focus. When senkarikamoku.hojoflag is 0, the box is skipped
    ''' by moving focus straight to the kasikamoku box of the same row. Otherwise the panel is
    ''' opened on the hojo list for senkarikamoku.kamokucode.
    ''' </summary>
    Private Sub karihojo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles karihojo6.GotFocus, karihojo5.GotFocus, karihojo4.GotFocus, karihojo3.GotFocus, karihojo2.GotFocus, karihojo1.GotFocus
        Dim cntctrl As TextBox = CType(sender, TextBox)
        ' The row number comes from the control name: "karihojo4" becomes "4", and Val gives 4. If
        ' the remainder of a name is not numeric, the result is 0, which falls through every
        ' Select below to Case Else and does nothing.
        Dim cntname As String = Trim(cntctrl.Name.Replace("karihojo", ""))

        Dim karihojotext As String = ""

        If senkarikamoku.hojoflag = (0) Then
            Select Case Val(cntname)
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
                Case Else
            End Select
        Else
            genzaidatano = Val(cntname)

            kamokuhyou.Visible = True
            hojonyusen(1, senkarikamoku.kamokucode, 0)
            ' hojono is reset only after hojonyusen has loaded the list. hyousentaku then gets 0
            ' where KeyDown passes a key code (Keys.PageUp is 33, Keys.PageDown 34), so this call
            ' differs from a paging call.
            hojono = 0
            hyousentaku(0, 0)
        End If


    End Sub


    ''' <summary>
    ''' Key handling for the karihojo boxes. Left returns to the row's karishou box, PageUp and
    ''' PageDown page the hojo list, and Enter or the keypad plus key commit an entry and move on to
    ''' kasikamoku. Other keys are left to the text box.
    ''' </summary>
    Private Sub karihojo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles karihojo6.KeyDown, karihojo5.KeyDown, karihojo4.KeyDown, karihojo3.KeyDown, karihojo2.KeyDown, karihojo1.KeyDown
        Dim cntctrl As TextBox = CType(sender, TextBox)
        Dim cntname As String = Trim(cntctrl.Name.Replace("karihojo", ""))

        Dim karihojotext As String = ""

        Select Case e.KeyCode
            Case Keys.Left
                Select Case Val(cntname)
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
                    Case Else
                End Select

            Case Keys.PageUp, Keys.PageDown
                hyousentaku(0, e.KeyCode)

            Case Keys.Enter, Keys.Add

                ' Only the plus key, and only from row 2 onward, first calls okikaehojo with mode
                ' 3 and the row; row 1 and Enter skip it. VB's And does not short-circuit, so both
                ' comparisons are always evaluated, which has no side effect here.
                If Val(cntname) > 1 And e.KeyCode = Keys.Add Then okikaehojo(1, 3, Val(cntname))

                ' The text is read after that call, so the value checked is the box text as it
                ' stands once okikaehojo(1, 3, row) has returned.
                Select Case Val(cntname)
                    Case 1
                        karihojotext = karihojo1.Text
                    Case 2
                        karihojotext = karihojo2.Text
                    Case 3
                        karihojotext = karihojo3.Text
                    Case 4
                        karihojotext = karihojo4.Text
                    Case 5
                        karihojotext = karihojo5.Text
                    Case 6
                        karihojotext = karihojo6.Text
                    Case Else
                End Select

                ' A number outside 1..hojomax falls back to entry 1 instead of being rejected.
                ' With hojomax 20, "7" selects hyouhojo(7). In contrast, "", "0" and "abc" give
                ' Val 0, and "25" exceeds the limit, so all of them select hyouhojo(1). Val stops
                ' at the first non-numeric character, so "7x" still selects 7.
                If Val(karihojotext) >= 1 And Val(karihojotext) <= hojomax Then
                    AuxiliaryBuffer = hyouhojo(Val(karihojotext))

                Else
                    ' Setting the local text to "1" only changes which entry is read; the karihojo
                    ' box itself is not rewritten here.
                    karihojotext = "1"
                    AuxiliaryBuffer = hyouhojo(Val(karihojotext))

                End If


                ' okikaehojo(1, 2, row) runs after AuxiliaryBuffer is chosen. senkarikamoku and
                ' dummykarihojono(row) are then both set from that same entry, so they stay in
                ' step.
                okikaehojo(1, 2, Val(cntname))
                senkarikamoku.hojo = AuxiliaryBuffer.hojo
                senkarikamoku.hojono = AuxiliaryBuffer.hojono
                dummykarihojono(Val(cntname)) = AuxiliaryBuffer.hojono


                ' After the commit, focus moves to the kasikamoku box of the same row, whether or
                ' not the typed number was in range.
                Select Case Val(cntname)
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
                    Case Else
                End Select

        End Select


    End Sub

    ''' <summary>
    ''' Hides the panel whenever a karihojo box loses focus, including when GotFocus forwarded focus
    ''' to kasikamoku without showing it.
    ''' </summary>
    Private Sub karihojo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles karihojo6.LostFocus, karihojo5.LostFocus, karihojo4.LostFocus, karihojo3.LostFocus, karihojo2.LostFocus, karihojo1.LostFocus
        kamokuhyou.Visible = False
    End Sub


    Private Sub karikingaku1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles karikingaku1.GotFocus

    End Sub
    ''' <summary>
    ''' 相手先番号GOTFOCUS---
    ''' </summary>
    Private Sub aitesakiban_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles aitesakiban6.GotFocus, aitesakiban5.GotFocus, aitesakiban4.GotFocus, aitesakiban3.GotFocus, aitesakiban2.GotFocus, aitesakiban1.GotFocus
        Dim cntctrl As TextBox = CType(sender, TextBox)
        Dim cntname As String = Trim(cntctrl.Name.Replace("aitesakiban", ""))
        Dim kamotext As String = ""

        ' Here genzaidatano is set and the panel shown unconditionally, before the okikaeaitesaki
        ' mode is chosen.
        genzaidatano = Val(cntname)
        kamokuhyou.Visible = True

        ' The okikaeaitesaki mode depends on hyoujiflag and on whether the row's account box on
        ' that side is blank (Val 0). With hyoujiflag 0, a blank karikamoku gives mode 2 and a
        ' filled one mode 1. With hyoujiflag 1 the mapping is reversed: a blank kasikamoku gives
        ' mode 1 and a filled one mode 2. For example, hyoujiflag 1 with kasikamoku3 holding "0"
        ' calls okikaeaitesaki(1, 3).
        If hyoujiflag = (0) Then

            Select Case Val(cntname)
                Case 1
                    kamotext = karikamoku1.Text
                Case 2
                    kamotext = karikamoku2.Text
                Case 3
                    kamotext = karikamoku3.Text
                Case 4
                    kamotext = karikamoku4.Text
                Case 5
                    kamotext = karikamoku5.Text
                Case 6
                    kamotext = karikamoku6.Text
                Case Else
            End Select

            If Val(kamotext) = 0 Then
                okikaeaitesaki(2, Val(cntname))
            Else
                okikaeaitesaki(1, Val(cntname))
            End If

        Else
            Select Case Val(cntname)
                Case 1
                    kamotext = kasikamoku1.Text
                Case 2
                    kamotext = kasikamoku2.Text
                Case 3
                    kamotext = kasikamoku3.Text
                Case 4
                    kamotext = kasikamoku4.Text
                Case 5
                    kamotext = kasikamoku5.Text
                Case 6
                    kamotext = kasikamoku6.Text
                Case Else
            End Select

            If Val(kamotext) = 0 Then
                okikaeaitesaki(1, Val(cntname))
            Else
                okikaeaitesaki(2, Val(cntname))
            End If

        End If

        ' The list follows hyoujiflag alone, not the blank test above. lblkamo gets at most the
        ' first four characters of that side's hyoukamomei; Mid returns fewer if the name is
        ' shorter. aitesakinyusen loads entries for that side's kamokucode, converted with Val.
        If hyoujiflag = (0) Then
            lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
            aitesakinyusen(1, Val(senkarikamoku.kamokucode), 0)
        Else
            lblkamo.Text = Mid(senkasikamoku.hyoukamomei, 1, 4)
            aitesakinyusen(1, Val(senkasikamoku.kamokucode), 0)
        End If

        ' aitesakino is zeroed so that hyousentaku(1, aitesakino) receives 0. okikaeaitesaki(9,
        ' row) runs last, after the list is loaded and positioned.
        aitesakino = 0
        hyousentaku(1, aitesakino)

        okikaeaitesaki(9, Val(cntname))

    End Sub

    ''' <summary>
    ''' Key handling for aitesakiban. Left goes back to kasikingaku, F1 opens the koutouroku panel,
    ''' PageUp and PageDown page the list, F9 swaps sides, and plus or Enter move on to aitesakimei.
    ''' </summary>
    Private Sub aitesakiban_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles aitesakiban6.KeyDown, aitesakiban5.KeyDown, aitesakiban4.KeyDown, aitesakiban3.KeyDown, aitesakiban2.KeyDown, aitesakiban1.KeyDown
        Dim cntctrl As TextBox = CType(sender, TextBox)
        Dim cntname As String = Trim(cntctrl.Name.Replace("aitesakiban", ""))
        Dim aitesakibantext As String = ""

        Select Case e.KeyCode
            Case Keys.Left
                Select Case Val(cntname)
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
                    Case Else
                End Select

            Case Keys.F1

                ' kouflag is set to 0 here and to 1 by the F1 branch of tekiyouban_KeyDown, which
                ' opens the same koutouroku panel with a different title; both put focus in
                ' aitesakinonyu.
                kouflag = 0
                lblhyou0.Text = "相手先の登録"
                koutouroku.Visible = True
                aitesakinonyu.Focus()

            Case Keys.PageUp, Keys.PageDown
                hyousentaku(1, e.KeyCode)


            ' F9 flips hyoujiflag between 0 and 1, and any other value becomes 1. It then reloads
            ' the list from the other side's account, repeating the list-loading steps of
            ' aitesakiban_GotFocus but without any okikaeaitesaki call.
            Case Keys.F9
                If hyoujiflag = 1 Then
                    hyoujiflag = 0
                Else
                    hyoujiflag = 1
                End If

                If hyoujiflag = (0) Then
                    lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
                    aitesakinyusen(1, Val(senkarikamoku.kamokucode), 0)
                Else
                    lblkamo.Text = Mid(senkasikamoku.hyoukamomei, 1, 4)
                    aitesakinyusen(1, Val(senkasikamoku.kamokucode), 0)

                End If

                aitesakino = 0
                hyousentaku(1, aitesakino)

            Case Keys.Add

                ' Rows 2 to 6 call okikaeaitesaki with mode 3 before moving on, while row 1 only
                ' moves focus; unlike Enter, no range check is made.
                If Val(cntname) >= 2 Then
                    okikaeaitesaki(3, Val(cntname))
                End If

                Select Case Val(cntname)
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
                    Case Else
                End Select

            Case Keys.Enter

                Select Case Val(cntname)
                    Case 1
                        aitesakibantext = aitesakiban1.Text
                    Case 2
                        aitesakibantext = aitesakiban2.Text
                    Case 3
                        aitesakibantext = aitesakiban3.Text
                    Case 4
                        aitesakibantext = aitesakiban4.Text
                    Case 5
                        aitesakibantext = aitesakiban5.Text
                    Case 6
                        aitesakibantext = aitesakiban6.Text
                    Case Else
                End Select

                ' okikaeaitesaki(5, row) runs only for a number within 1..aitesakimax. With
                ' aitesakimax 40, "12" triggers it, but "", "0" or "41" do not. Focus moves to
                ' aitesakimei in every case.
                If Val(aitesakibantext) >= 1 And Val(aitesakibantext) <= aitesakimax Then
                    okikaeaitesaki(5, Val(cntname))
                End If

                Select Case Val(cntname)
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
                    Case Else
                End Select

        End Select

    End Sub

    Private Sub aitesakiban_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles aitesakiban6.LostFocus, aitesakiban5.LostFocus, aitesakiban4.LostFocus, aitesakiban3.LostFocus, aitesakiban2.LostFocus, aitesakiban1.LostFocus
        Dim cntctrl As TextBox = CType(sender, TextBox)
        Dim cntname As String = Trim(cntctrl.Name.Replace("aitesakiban", ""))
        Dim dummy As String = cntctrl.Text

        ' The typed number is stored for this row with no range check. A blank box stores 0, and
        ' an out-of-range number is kept as Val of the text.
        hyousiwake(Val(cntname)).aitesakino = Val(dummy)

        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Trims surrounding spaces from the aitesakimei box just focused; each case writes back to the
    ''' sender itself. It then puts the F9 copy hint in sousa1.
    ''' </summary>
    Private Sub aitesakimei_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles aitesakimei6.GotFocus, aitesakimei5.GotFocus, aitesakimei4.GotFocus, aitesakimei3.GotFocus, aitesakimei2.GotFocus, aitesakimei1.GotFocus
        Dim cntctrl As TextBox = CType(sender, TextBox)
        Dim cntname As String = Trim(cntctrl.Name.Replace("aitesakimei", ""))
        Dim aitesakimeitext As String = cntctrl.Text

        Select Case Val(cntname)
            Case 1
                aitesakimei1.Text = Trim(aitesakimeitext)
            Case 2
                aitesakimei2.Text = Trim(aitesakimeitext)
            Case 3
                aitesakimei3.Text = Trim(aitesakimeitext)
            Case 4
                aitesakimei4.Text = Trim(aitesakimeitext)
            Case 5
                aitesakimei5.Text = Trim(aitesakimeitext)
            Case 6
                aitesakimei6.Text = Trim(aitesakimeitext)
            Case Else
        End Select

        sousa1.Text = "F9 複写"

    End Sub

    ''' <summary>
    ''' In aitesakimei, PageUp returns to the row's aitesakiban instead of paging. F9 repeats the
    ''' mode-3 okikaeaitesaki call that plus makes in aitesakiban for rows 2 to 6. Enter moves on to
    ''' tekiyouban.
    ''' </summary>
    Private Sub aitesakimei_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles aitesakimei6.KeyDown, aitesakimei5.KeyDown, aitesakimei4.KeyDown, aitesakimei3.KeyDown, aitesakimei2.KeyDown, aitesakimei1.KeyDown

        Dim cntctrl As TextBox = CType(sender, TextBox)
        Dim cntname As String = Trim(cntctrl.Name.Replace("aitesakimei", ""))


        Select Case e.KeyCode
            Case Keys.PageUp
                Select Case Val(cntname)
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
                    Case Else
                End Select

            Case Keys.F9

                If Val(cntname) > 1 Then
                    okikaeaitesaki(3, Val(cntname))
                End If

            Case Keys.Enter

                Select Case Val(cntname)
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
                    Case Else
                End Select

            Case Else

        End Select

    End Sub

    Private Sub aitesakimei_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles aitesakimei6.LostFocus, aitesakimei5.LostFocus, aitesakimei4.LostFocus, aitesakimei3.LostFocus, aitesakimei2.LostFocus, aitesakimei1.LostFocus

        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Prepares the panel for tekiyouban in the same way as aitesakiban_GotFocus, but the mode rule
    ''' differs. On either side, a blank account box (Val 0) gives okikaetekiyou mode 1 and a filled
    ''' one gives mode 2.
    ''' </summary>
    Private Sub tekiyouban_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tekiyouban6.GotFocus, tekiyouban5.GotFocus, tekiyouban4.GotFocus, tekiyouban3.GotFocus, tekiyouban2.GotFocus, tekiyouban1.GotFocus
        Dim cntctrl As TextBox = CType(sender, TextBox)
        Dim cntname As String = Trim(cntctrl.Name.Replace("tekiyouban", ""))

        Dim kamotext As String = ""

        kamokuhyou.Visible = True

        If hyoujiflag = (0) Then

            Select Case Val(cntname)
                Case 1
                    kamotext = karikamoku1.Text
                Case 2
                    kamotext = karikamoku2.Text
                Case 3
                    kamotext = karikamoku3.Text
                Case 4
                    kamotext = karikamoku4.Text
                Case 5
                    kamotext = karikamoku5.Text
                Case 6
                    kamotext = karikamoku6.Text
                Case Else
            End Select

            If Val(kamotext) = 0 Then
                okikaetekiyou(1, Val(cntname))
            Else
                okikaetekiyou(2, Val(cntname))
            End If

        Else

            Select Case Val(cntname)
                Case 1
                    kamotext = kasikamoku1.Text
                Case 2
                    kamotext = kasikamoku2.Text
                Case 3
                    kamotext = kasikamoku3.Text
                Case 4
                    kamotext = kasikamoku4.Text
                Case 5
                    kamotext = kasikamoku5.Text
                Case 6
                    kamotext = kasikamoku6.Text
                Case Else
            End Select

            If Val(kamotext) = 0 Then
                okikaetekiyou(1, Val(cntname))
            Else
                okikaetekiyou(2, Val(cntname))
            End If
        End If

        ' As with aitesakiban, lblkamo and the loaded list follow hyoujiflag. tekiyouno is zeroed,
        ' hyousentaku gets selector 2 with 0, and okikaetekiyou(9, row) comes last.
        If hyoujiflag = (0) Then
            lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
            tekiyounyusen(1, Val(senkarikamoku.kamokucode), 0)
        Else
            lblkamo.Text = Mid(senkasikamoku.hyoukamomei, 1, 4)
            tekiyounyusen(1, Val(senkasikamoku.kamokucode), 0)
        End If
        tekiyouno = 0
        hyousentaku(2, 0)
        okikaetekiyou(9, Val(cntname))
    End Sub

    ''' <summary>
    ''' Key handling for tekiyouban follows aitesakiban_KeyDown, but with selector 2 and the
    ''' okikaetekiyou helper. Left goes back to aitesakimei, and plus or Enter move on to
    ''' tekiyoumei.
    ''' </summary>
    Private Sub tekiyouban_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tekiyouban6.KeyDown, tekiyouban5.KeyDown, tekiyouban4.KeyDown, tekiyouban3.KeyDown, tekiyouban2.KeyDown, tekiyouban1.KeyDown
        Dim cntctrl As TextBox = CType(sender, TextBox)
        Dim cntname As String = Trim(cntctrl.Name.Replace("tekiyouban", ""))
        Dim tekiyoubantext As String = ""

        Select Case e.KeyCode
            Case Keys.Left
                Select Case Val(cntname)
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

                    Case Else
                End Select
            Case Keys.F1

                kouflag = 1
                lblhyou0.Text = "摘要の登録"
                koutouroku.Visible = True
                aitesakinonyu.Focus()

            Case Keys.PageUp, Keys.PageDown
                hyousentaku(2, e.KeyCode)

            ' F9 flips hyoujiflag, then picks okikaetekiyou mode 1 for hyoujiflag 0 and mode 2 for
            ' 1, without looking at the account boxes. Unlike the F9 branch of aitesakiban, it
            ' leaves lblkamo as it is and does not call tekiyounyusen; only tekiyouno and the
            ' selection are reset.
            Case Keys.F9
                If hyoujiflag = 1 Then
                    hyoujiflag = 0
                Else
                    hyoujiflag = 1
                End If
                If hyoujiflag = (0) Then
                    okikaetekiyou(1, Val(cntname))
                Else
                    okikaetekiyou(2, Val(cntname))
                End If
                tekiyouno = 0
                hyousentaku(2, 0)

            Case Keys.Add

                ' Rows 2 to 6 call okikaetekiyou with mode 3 first, while row 1 only moves focus;
                ' no range check is made on this path.
                If Val(cntname) >= 2 Then
                    okikaetekiyou(3, Val(cntname))
                End If

                Select Case Val(cntname)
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
                    Case Else
                End Select

            Case Keys.Enter

                Select Case Val(cntname)
                    Case 1
                        tekiyoubantext = tekiyouban1.Text
                    Case 2
                        tekiyoubantext = tekiyouban2.Text
                    Case 3
                        tekiyoubantext = tekiyouban3.Text
                    Case 4
                        tekiyoubantext = tekiyouban4.Text
                    Case 5
                        tekiyoubantext = tekiyouban5.Text
                    Case 6
                        tekiyoubantext = tekiyouban6.Text
                    Case Else
                End Select

                ' okikaetekiyou(5, row) runs only for a number within 1..tekiyoumax. With
                ' tekiyoumax 30, "30" triggers it but "31" does not. Focus moves to tekiyoumei
                ' either way.
                If Val(tekiyoubantext) >= 1 And Val(tekiyoubantext) <= tekiyoumax Then

                    okikaetekiyou(5, Val(cntname))

                End If

                Select Case Val(cntname)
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
                    Case Else
                End Select

        End Select

    End Sub

    Private Sub tekiyouban_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tekiyouban6.LostFocus, tekiyouban5.LostFocus, tekiyouban4.LostFocus, tekiyouban3.LostFocus, tekiyouban2.LostFocus, tekiyouban1.LostFocus

        Dim cntctrl As TextBox = CType(sender, TextBox)
        Dim cntname As String = Trim(cntctrl.Name.Replace("tekiyouban", ""))
        Dim dummy As String = cntctrl.Text

        ' Stores the typed number for the row without a range check; a blank box stores 0.
        hyousiwake(Val(cntname)).tekiyouno = Val(dummy)

        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Does for the tekiyoumei boxes what aitesakimei_GotFocus does: it trims the focused box in
    ''' place and shows the F9 copy hint.
    ''' </summary>
    Private Sub tekiyoumei_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tekiyoumei6.GotFocus, tekiyoumei5.GotFocus, tekiyoumei4.GotFocus, tekiyoumei3.GotFocus, tekiyoumei2.GotFocus, tekiyoumei1.GotFocus

        Dim cntctrl As TextBox = CType(sender, TextBox)
        Dim cntname As String = Trim(cntctrl.Name.Replace("tekiyoumei", ""))
        Dim tekiyoumeitext As String = cntctrl.Text

        Select Case Val(cntname)
            Case 1
                tekiyoumei1.Text = Trim(tekiyoumeitext)
            Case 2
                tekiyoumei2.Text = Trim(tekiyoumeitext)
            Case 3
                tekiyoumei3.Text = Trim(tekiyoumeitext)
            Case 4
                tekiyoumei4.Text = Trim(tekiyoumeitext)
            Case 5
                tekiyoumei5.Text = Trim(tekiyoumeitext)
            Case 6
                tekiyoumei6.Text = Trim(tekiyoumeitext)
            Case Else
        End Select

        sousa1.Text = "F9 複写"
    End Sub

End Class
