' Drives keyboard entry across six rows of input boxes (karihojo, aitesakiban, aitesakimei,
' tekiyouban and tekiyoumei). Each event has one handler shared by all six controls of a kind, and
' that handler gets the row number from the control's Name. Return or Add moves focus forward from
' karihojo to aitesakiban to aitesakimei, and from tekiyouban to tekiyoumei. Left in a number box,
' or PageUp in a name box, steps back within the same row. When a number box gets focus,
' kamokuhyou is shown and filled from suikamoku or senkarikamoku, as the shared hyoujiflag picks,
' and the matching cursor counter is reset before hyousentaku. The LostFocus handlers of
' aitesakiban, aitesakimei, tekiyouban and tekiyoumei copy the box's text into the row's
' hyousiwake entry and, for the number boxes, hide the list again.
Imports System.Math
Partial Public Class frmsuitou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Entering a karihojo box. The row number is the control name with "karihojo" removed, so
    ''' "karihojo3" gives "3" and Val gives 3. A name with no trailing digits gives 0, which matches
    ''' no Case below.
    ''' </summary>
    Private Sub karihojo1_GotFocus1(sender As Object, e As System.EventArgs) Handles karihojo6.GotFocus, karihojo5.GotFocus, karihojo4.GotFocus, karihojo3.GotFocus, karihojo2.GotFocus, karihojo1.GotFocus
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("karihojo", ""))
        Dim str As String = ""
        ' Each kind of box passes its own second argument to rangaihelp, with the row number as
        ' the third: 4 here, 5 for aitesakiban, 6 for aitesakimei, 7 for tekiyouban and 8 for
        ' tekiyoumei.
        rangaihelp(1, 4, Val(strname))
        ' With hojoflag 0 the sub-account box is passed over. Focus jumps straight to the same
        ' row's aitesakiban, so the list is not shown and nothing is entered here.
        If senkarikamoku.hojoflag = 0 Then '補助無
            Select Case Val(strname)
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
        Else '補助有
            ' genzaidatano records which row the list is serving. hojono is zeroed before
            ' hyousentaku(0, 0) so the cursor starts from its initial value in the freshly filled
            ' list.
            genzaidatano = Val(strname)
            kamokuhyou.Visible = True
            hojonyusen(1, senkarikamoku.kamokucode, 0)
            hojono = 0                           'ｶｰｿﾙﾎﾟｼﾞｼｮﾝの初期値
            hyousentaku(0, 0)
        End If
    End Sub

    ''' <summary>
    ''' Keys in a karihojo box. Left returns to the row's karishou box. PageDown and PageUp pass the
    ''' key to hyousentaku(0, key) to move through the list. Add or Return commits a sub-account
    ''' number and moves on to aitesakiban.
    ''' </summary>
    Private Sub karihojo1_KeyDown1(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles karihojo6.KeyDown, karihojo5.KeyDown, karihojo4.KeyDown, karihojo3.KeyDown, karihojo2.KeyDown, karihojo1.KeyDown
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("karihojo", ""))
        Dim str As String = ""
        Select Case e.KeyCode
            Case Keys.Left
                Select Case Val(strname)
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
            Case Keys.Next, Keys.Prior '行移動
                hyousentaku(0, e.KeyCode)
            Case Keys.Add, Keys.Return '値取得
                ' Add on rows 2 to 6 first calls okikaehojo(1, 2, row). Row 1, and the Return key
                ' on any row, skip this call.
                If Val(strname) > 1 And e.KeyCode = Keys.Add Then
                    okikaehojo(1, 2, Val(strname))
                End If
                ' The typed value is read from the box of the same row. A blank or non-numeric
                ' entry gives Val 0.
                Select Case Val(strname)
                    Case 1
                        str = karihojo1.Text
                    Case 2
                        str = karihojo2.Text
                    Case 3
                        str = karihojo3.Text
                    Case 4
                        str = karihojo4.Text
                    Case 5
                        str = karihojo5.Text
                    Case 6
                        str = karihojo6.Text
                End Select
                ' siwake.karicode is taken from senkamoku, not senkarikamoku, before the entry is
                ' looked up.
                siwake.karicode = senkamoku.kamokucode
                ' Only numbers from 1 to hojomax select an entry in hyouhojo. Anything else beeps
                ' and falls back to entry 1: with hojomax 5, typing 7 gives Val 7 and an empty box
                ' gives 0, so both use hyouhojo(1). Both branches then do the same work. They load
                ' AuxiliaryBuffer and call okikaehojo(1, 1, row). They copy sortno and hojono into
                ' senkarikamoku, and hojono into this row's dummykarihojono.
                If Val(str) >= 1 And Val(str) <= hojomax Then
                    AuxiliaryBuffer = hyouhojo(Val(str))
                    okikaehojo(1, 1, Val(strname))
                    senkarikamoku.hojo = AuxiliaryBuffer.sortno
                    senkarikamoku.hojono = AuxiliaryBuffer.hojono  '  ←歩み値
                    dummykarihojono(Val(strname)) = AuxiliaryBuffer.hojono
                Else
                    Beep()
                    str = "1"
                    AuxiliaryBuffer = hyouhojo(Val(str))
                    okikaehojo(1, 1, Val(strname))
                    senkarikamoku.hojo = AuxiliaryBuffer.sortno
                    senkarikamoku.hojono = AuxiliaryBuffer.hojono  '  ←歩み値
                    dummykarihojono(Val(strname)) = AuxiliaryBuffer.hojono
                End If
                ' After either branch, focus always moves on to the same row's aitesakiban, so an
                ' out-of-range entry does not keep the user in this box.
                Select Case Val(strname)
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

    Private Sub karihojo1_LostFocus1(sender As Object, e As System.EventArgs) Handles karihojo6.LostFocus, karihojo5.LostFocus, karihojo4.LostFocus, karihojo3.LostFocus, karihojo2.LostFocus, karihojo1.LostFocus
        ' Leaving any karihojo box hides the list shown on entry. This box's text is not written
        ' to hyousiwake.
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Entering an aitesakiban box records the row in genzaidatano and shows the list before it is
    ''' filled.
    ''' </summary>
    Private Sub aitesakiban1_GotFocus1(sender As Object, e As System.EventArgs) Handles aitesakiban6.GotFocus, aitesakiban5.GotFocus, aitesakiban4.GotFocus, aitesakiban3.GotFocus, aitesakiban2.GotFocus, aitesakiban1.GotFocus
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("aitesakiban", ""))
        Dim str As String = ""
        rangaihelp(1, 5, Val(strname))
        genzaidatano = Val(strname)
        kamokuhyou.Visible = True
        ' Only in hyoujiflag mode 0, the row's karikamoku text picks the okikaeaitesaki mode. Val
        ' 0 (blank or non-numeric) selects mode 2 and any other value selects mode 1.
        If hyoujiflag = 0 Then                        'フラグ=0は相手科目表示
            Select Case Val(strname)
                Case 1
                    str = karikamoku1.Text
                Case 2
                    str = karikamoku2.Text
                Case 3
                    str = karikamoku3.Text
                Case 4
                    str = karikamoku4.Text
                Case 5
                    str = karikamoku5.Text
                Case 6
                    str = karikamoku6.Text
            End Select
            If Val(str) = 0 Then
                okikaeaitesaki(2, Val(strname))
            Else
                okikaeaitesaki(1, Val(strname))
            End If
        End If
        ' The list source follows hyoujiflag. A value of 0 lists aitesaki for suikamoku and any
        ' other value lists them for senkarikamoku. lblkamo shows the first four characters of
        ' that account's hyoukamomei, or the whole name if it is shorter.
        If hyoujiflag = 0 Then
            lblkamo.Text = Mid(suikamoku.hyoukamomei, 1, 4)
            aitesakinyusen(1, Val(suikamoku.kamokucode), 0)
        Else
            lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
            aitesakinyusen(1, Val(senkarikamoku.kamokucode), 0)
        End If
        ' aitesakino is reset to 0 and passed to hyousentaku(1, ...). okikaeaitesaki(9, row) runs
        ' last, after the list and cursor are set.
        aitesakino = 0                             'ｶｰｿﾙﾎﾟｼﾞｼｮﾝの初期値
        hyousentaku(1, aitesakino)
        okikaeaitesaki(9, Val(strname))
    End Sub

    ''' <summary>
    ''' Keys in an aitesakiban box follow the karihojo pattern. F1 opens registration and F9
    ''' switches the list source.
    ''' </summary>
    Private Sub aitesakiban1_KeyDown1(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles aitesakiban6.KeyDown, aitesakiban5.KeyDown, aitesakiban4.KeyDown, aitesakiban3.KeyDown, aitesakiban2.KeyDown, aitesakiban1.KeyDown
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("aitesakiban", ""))
        Dim str As String = ""
        Select Case e.KeyCode
            Case Keys.Left
                ' Left goes back to karihojo only when hojoflag is exactly 1. Any other value goes
                ' to karikamoku, matching how GotFocus skips karihojo when hojoflag is 0.
                If senkarikamoku.hojoflag = 1 Then
                    Select Case Val(strname)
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
                    Select Case Val(strname)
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
            Case Keys.F1 'コメント
                ' F1 opens the shared koutouroku panel for partner registration. kouflag 0 marks
                ' it as opened from here; the tekiyouban handler sets 1 for the same panel.
                kouflag = 0
                lblhyou0.Text = "相手先の登録"
                koutouroku.Visible = True
                aitesakinonyu.Focus()
            Case Keys.Next, Keys.Prior '行移動
                hyousentaku(1, e.KeyCode)
            Case Keys.F9
                ' F9 flips hyoujiflag between 0 and 1, and any value other than 1 becomes 1. It
                ' then rebuilds the list and resets the cursor as GotFocus does, but unlike
                ' GotFocus it does not call okikaeaitesaki.
                If hyoujiflag = 1 Then '表示変更
                    hyoujiflag = 0
                Else
                    hyoujiflag = 1
                End If
                If hyoujiflag = 0 Then '科目名
                    lblkamo.Text = Mid(suikamoku.hyoukamomei, 1, 4)
                    aitesakinyusen(1, Val(suikamoku.kamokucode), 0)
                Else
                    lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
                    aitesakinyusen(1, Val(senkarikamoku.kamokucode), 0)
                End If
                aitesakino = 0                                'ｶｰｿﾙﾎﾟｼﾞｼｮﾝの初期値
                hyousentaku(1, aitesakino)
            ' Add on rows 2 to 6 calls okikaeaitesaki(3, row). Focus then moves to the row's
            ' aitesakimei whatever the row.
            Case Keys.Add '++
                If Val(strname) >= 2 Then
                    okikaeaitesaki(3, Val(strname))
                End If
                Select Case Val(strname)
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
            ' Return calls okikaeaitesaki(5, row) only when the typed number is from 1 to
            ' aitesakimax. A 0, a blank or a number above aitesakimax skips the call silently,
            ' without the beep and fallback used in karihojo. Focus moves to aitesakimei in every
            ' case.
            Case Keys.Return
                Select Case Val(strname)
                    Case 1
                        str = aitesakiban1.Text
                    Case 2
                        str = aitesakiban2.Text
                    Case 3
                        str = aitesakiban3.Text
                    Case 4
                        str = aitesakiban4.Text
                    Case 5
                        str = aitesakiban5.Text
                    Case 6
                        str = aitesakiban6.Text
                End Select
                If Val(str) >= 1 And Val(str) <= aitesakimax Then
                    okikaeaitesaki(5, Val(strname))
                End If
                Select Case Val(strname)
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
    ''' Leaving an aitesakiban box stores its number in the row's hyousiwake entry, and a blank or
    ''' non-numeric box stores 0. It also hides the list, which includes the case where F1 moves
    ''' focus to the registration panel.
    ''' </summary>
    Private Sub aitesakiban1_LostFocus1(sender As Object, e As System.EventArgs) Handles aitesakiban6.LostFocus, aitesakiban5.LostFocus, aitesakiban4.LostFocus, aitesakiban3.LostFocus, aitesakiban2.LostFocus, aitesakiban1.LostFocus
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("aitesakiban", ""))
        Dim str As String = tbo.Text

        hyousiwake(Val(strname)).aitesakino = Val(str)
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Entering an aitesakimei box calls rangaihelp(1, 6, row). It then trims leading and trailing
    ''' spaces from the text and writes the result back into the same row's box.
    ''' </summary>
    Private Sub aitesakimei1_GotFocus1(sender As Object, e As System.EventArgs) Handles aitesakimei2.GotFocus, aitesakimei6.GotFocus, aitesakimei5.GotFocus, aitesakimei4.GotFocus, aitesakimei3.GotFocus, aitesakimei1.GotFocus
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("aitesakimei", ""))
        Dim str As String = tbo.Text
        rangaihelp(1, 6, Val(strname))

        Select Case Val(strname)
            Case 1
                aitesakimei1.Text = Trim(str)
            Case 2
                aitesakimei2.Text = Trim(str)
            Case 3
                aitesakimei3.Text = Trim(str)
            Case 4
                aitesakimei4.Text = Trim(str)
            Case 5
                aitesakimei5.Text = Trim(str)
            Case 6
                aitesakimei6.Text = Trim(str)
        End Select
    End Sub

    ''' <summary>
    ''' In an aitesakimei box, F9 on rows 2 to 6 runs okikaeaitesaki(3, row), the same call Add
    ''' makes from aitesakiban. PageUp returns to the row's aitesakiban, and other keys get the
    ''' box's normal handling.
    ''' </summary>
    Private Sub aitesakimei1_KeyDown1(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles aitesakimei2.KeyDown, aitesakimei6.KeyDown, aitesakimei5.KeyDown, aitesakimei4.KeyDown, aitesakimei3.KeyDown, aitesakimei1.KeyDown
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("aitesakimei", ""))

        Select Case e.KeyCode
            Case Keys.F9
                If Val(strname) > 1 Then
                    okikaeaitesaki(3, Val(strname))
                End If
            Case Keys.Prior
                Select Case Val(strname)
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

    ''' <summary>
    ''' The name is stored as typed, without trimming; trimming only happens on entry.
    ''' </summary>
    Private Sub aitesakimei1_LostFocus1(sender As Object, e As System.EventArgs) Handles aitesakimei2.LostFocus, aitesakimei6.LostFocus, aitesakimei5.LostFocus, aitesakimei4.LostFocus, aitesakimei3.LostFocus, aitesakimei1.LostFocus
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("aitesakimei", ""))
        Dim str As String = tbo.Text
        hyousiwake(Val(strname)).aitesaki = str
    End Sub

    ''' <summary>
    ''' Entering a tekiyouban box shows the list first and then calls rangaihelp(1, 7, row).
    ''' </summary>
    Private Sub tekiyouban1_GotFocus1(sender As Object, e As System.EventArgs) Handles tekiyouban6.GotFocus, tekiyouban5.GotFocus, tekiyouban4.GotFocus, tekiyouban3.GotFocus, tekiyouban2.GotFocus, tekiyouban1.GotFocus
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("tekiyouban", ""))
        Dim str As String = ""
        kamokuhyou.Visible = True
        rangaihelp(1, 7, Val(strname))
        ' Which account picks the okikaetekiyou mode depends on hyoujiflag: mode 0 reads the row's
        ' karikamoku box, other modes read suikamokunyu. In both cases Val 0 selects mode 1 and
        ' any other value selects mode 2, the reverse of the numbering okikaeaitesaki gets in
        ' aitesakiban.
        If hyoujiflag = 0 Then                        'フラグが0は相手科目を表示
            Select Case Val(strname)
                Case 1
                    str = karikamoku1.Text
                Case 2
                    str = karikamoku2.Text
                Case 3
                    str = karikamoku3.Text
                Case 4
                    str = karikamoku4.Text
                Case 5
                    str = karikamoku5.Text
                Case 6
                    str = karikamoku6.Text
            End Select
            If Val(str) = 0 Then
                okikaetekiyou(1, Val(strname))
            Else
                okikaetekiyou(2, Val(strname))
            End If
        Else
            str = suikamokunyu.Text
            If Val(str) = 0 Then
                okikaetekiyou(1, Val(strname))
            Else
                okikaetekiyou(2, Val(strname))
            End If
        End If
        ' For hyoujiflag 0 the label comes from the suikamomei box text, not from
        ' suikamoku.hyoukamomei as in aitesakiban. The list is still filled for suikamoku's code.
        If hyoujiflag = 0 Then
            lblkamo.Text = Mid(suikamomei.Text, 1, 4)
            tekiyounyusen(1, Val(suikamoku.kamokucode), 0)
        Else
            lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
            tekiyounyusen(1, Val(senkarikamoku.kamokucode), 0)
        End If
        ' tekiyouno is reset and the list cursor is set with hyousentaku(2, 0). okikaetekiyou(9,
        ' row) runs last, after the list is built.
        tekiyouno = 0                              'ｶｰｿﾙﾎﾟｼﾞｼｮﾝの初期値
        hyousentaku(2, 0)
        okikaetekiyou(9, Val(strname))
    End Sub

    ''' <summary>
    ''' Keys in a tekiyouban box follow the aitesakiban pattern, using list number 2 for hyousentaku
    ''' and okikaetekiyou in place of okikaeaitesaki.
    ''' </summary>
    Private Sub tekiyouban1_KeyDown1(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles tekiyouban6.KeyDown, tekiyouban5.KeyDown, tekiyouban4.KeyDown, tekiyouban3.KeyDown, tekiyouban2.KeyDown, tekiyouban1.KeyDown
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("tekiyouban", ""))
        Dim str As String = ""

        Select Case e.KeyCode
            Case Keys.F1 'コメント
                ' F1 opens the same koutouroku panel as aitesakiban, but with kouflag 1 and the
                ' description-registration caption. Focus still goes to aitesakinonyu.
                kouflag = 1
                lblhyou0.Text = "摘要の登録"
                koutouroku.Visible = True
                aitesakinonyu.Focus()
            Case Keys.Next, Keys.Prior '行移動
                hyousentaku(2, e.KeyCode)
            Case Keys.F9
                ' F9 toggles the same hyoujiflag that aitesakiban reads, so the choice carries
                ' over to later entries in either kind of box. The list is then refilled from the
                ' chosen account with the cursor back at 0.
                If hyoujiflag = 1 Then '表示変更
                    hyoujiflag = 0
                Else
                    hyoujiflag = 1
                End If

                If hyoujiflag = 0 Then '科目名
                    lblkamo.Text = Mid(suikamomei.Text, 1, 4)
                    tekiyounyusen(1, Val(suikamoku.kamokucode), 0)
                Else
                    lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
                    tekiyounyusen(1, Val(senkarikamoku.kamokucode), 0)
                End If
                tekiyouno = 0
                hyousentaku(2, 0)
            ' Add on rows 2 to 6 runs okikaetekiyou(3, row) before moving to tekiyoumei. Row 1
            ' moves without it.
            Case Keys.Add '++
                If Val(strname) >= 2 Then
                    okikaetekiyou(3, Val(strname))
                End If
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
            Case Keys.Left
                Select Case Val(strname)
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
            ' Return calls okikaetekiyou(5, row) only for numbers from 1 to tekiyoumax. With
            ' tekiyoumax 20, an entry of 25 is skipped without a beep. Focus moves to tekiyoumei
            ' either way.
            Case Keys.Return
                Select Case Val(strname)
                    Case 1
                        str = tekiyouban1.Text
                    Case 2
                        str = tekiyouban2.Text
                    Case 3
                        str = tekiyouban3.Text
                    Case 4
                        str = tekiyouban4.Text
                    Case 5
                        str = tekiyouban5.Text
                    Case 6
                        str = tekiyouban6.Text
                End Select
                If Val(str) >= 1 And Val(str) <= tekiyoumax Then
                    okikaetekiyou(5, Val(strname))
                End If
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

    ''' <summary>
    ''' Leaving a tekiyouban box stores Val of its text in hyousiwake(row).tekiyouno, which is 0 for
    ''' a blank or non-numeric box, and hides the list.
    ''' </summary>
    Private Sub tekiyouban1_LostFocus1(sender As Object, e As System.EventArgs) Handles tekiyouban6.LostFocus, tekiyouban5.LostFocus, tekiyouban4.LostFocus, tekiyouban3.LostFocus, tekiyouban2.LostFocus, tekiyouban1.LostFocus
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("tekiyouban", ""))
        Dim str As String = tbo.Text
        hyousiwake(Val(strname)).tekiyouno = Val(str)
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Entering a tekiyoumei box trims its text in place and calls rangaihelp(1, 8, row) both
    ''' before and after the trim.
    ''' </summary>
    Private Sub tekiyoumei1_GotFocus(sender As Object, e As System.EventArgs) Handles tekiyoumei6.GotFocus, tekiyoumei5.GotFocus, tekiyoumei4.GotFocus, tekiyoumei3.GotFocus, tekiyoumei2.GotFocus, tekiyoumei1.GotFocus
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("tekiyoumei", ""))
        Dim str As String = tbo.Text
        rangaihelp(1, 8, Val(strname))
        Select Case Val(strname)
            Case 1
                tekiyoumei1.Text = Trim(str)
            Case 2
                tekiyoumei2.Text = Trim(str)
            Case 3
                tekiyoumei3.Text = Trim(str)
            Case 4
                tekiyoumei4.Text = Trim(str)
            Case 5
                tekiyoumei5.Text = Trim(str)
            Case 6
                tekiyoumei6.Text = Trim(str)
        End Select

        rangaihelp(1, 8, Val(strname))
    End Sub

    ''' <summary>
    ''' In a tekiyoumei box, F9 runs okikaetekiyou(3, row) on every row including row 1, whereas
    ''' aitesakimei leaves row 1 out. PageUp returns to the row's tekiyouban.
    ''' </summary>
    Private Sub tekiyoumei1_KeyDown1(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles tekiyoumei6.KeyDown, tekiyoumei5.KeyDown, tekiyoumei4.KeyDown, tekiyoumei3.KeyDown, tekiyoumei2.KeyDown, tekiyoumei1.KeyDown
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("tekiyoumei", ""))

        Select Case e.KeyCode
            Case Keys.F9
                If Val(strname) >= 1 Then
                    okikaetekiyou(3, Val(strname))
                End If
            Case Keys.Prior
                Select Case Val(strname)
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
    ''' Leaving a tekiyoumei box stores its untrimmed text in hyousiwake(row).tekiyou. It then calls
    ''' rangaihelp(9, 0, 0), the only rangaihelp call in these handlers that passes no row.
    ''' </summary>
    Private Sub tekiyoumei1_LostFocus1(sender As Object, e As System.EventArgs) Handles tekiyoumei6.LostFocus, tekiyoumei5.LostFocus, tekiyoumei4.LostFocus, tekiyoumei3.LostFocus, tekiyoumei2.LostFocus, tekiyoumei1.LostFocus
        Dim tbo As TextBox = CType(sender, TextBox)
        Dim strname As String = Trim(tbo.Name.Replace("tekiyoumei", ""))
        Dim str As String = tbo.Text

        hyousiwake(Val(strname)).tekiyou = str
        rangaihelp(9, 0, 0)
    End Sub
End Class
