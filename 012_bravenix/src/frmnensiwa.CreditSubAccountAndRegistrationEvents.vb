' Handles focus and keys for six numbered rows of entry boxes, a panel that registers entries in
' one of two lists chosen by kouflag, a button that runs a 13-pass month loop and ends the
' program, and the path out to and back from a search form. Each row handler gets its row number
' from the digit suffix of the sender's name and moves focus to the same-numbered control of the
' next box, so keyboard entry crosses a row in a fixed order. Form fields such as senkarikamoku,
' senkasikamoku, genzaidatano, kouflag, hyoujiflag and kensakuflag carry state between handlers:
' one handler records a row or mode, and a later handler acts on it. Records are read and written
' through routines such as hojonyusen, aitesakinyusen, tekiyounyusen, datanyusen, okikaehojo and
' okikaekingaku, each called with numeric mode arguments.
Partial Public Class frmnensiwa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when any of the six kasihojo boxes gets focus. If senkasikamoku.hojoflag is 0, the box
    ''' is skipped and focus jumps to karikingaku in the same row. Otherwise the row is stored in
    ''' genzaidatano, kamokuhyou is shown and filled by hojonyusen for the selected kamokucode, and
    ''' hyousentaku(0, 0) runs. kasihojo_LostFocus hides the table again.
    ''' </summary>
    Private Sub kasihojo_GotFocus(sender As Object, e As System.EventArgs) Handles _
        kasihojo1.GotFocus, kasihojo2.GotFocus, kasihojo3.GotFocus, kasihojo4.GotFocus, kasihojo5.GotFocus, kasihojo6.GotFocus

        Dim txt As TextBox
        txt = sender
        Dim idx As String
        Dim kamokumei As String
        ' Gets the row from the control name: "kasihojo4" gives "4", and Val then gives 4.
        ' Renaming a box breaks this mapping.
        idx = Trim(txt.Name.Replace("kasihojo", ""))
        kamokumei = ""
        If senkasikamoku.hojoflag = 0 Then
            Select Case Val(idx)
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
            ' genzaidatano holds the row for handlers that run later.
            genzaidatano = Val(idx)
            kamokuhyou.Visible = True
            hojonyusen(1, senkasikamoku.kamokucode, 0)
            hojono = 0
            hyousentaku(0, 0)
        End If


    End Sub
    ''' <summary>
    ''' Key handling for the kasihojo boxes. Left moves back to kasishou in the same row. PageUp and
    ''' PageDown are passed to hyousentaku. Return and Add commit the typed number as a selection
    ''' from hyouhojo and then move on to an amount box.
    ''' </summary>
    Private Sub kasihojo_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles _
        kasihojo1.KeyDown, kasihojo2.KeyDown, kasihojo3.KeyDown, kasihojo4.KeyDown, kasihojo5.KeyDown, kasihojo6.KeyDown
        Dim txt As TextBox
        txt = sender
        Dim idx As String
        Dim kamokumei As String
        idx = Trim(txt.Name.Replace("kasihojo", ""))
        kamokumei = ""
        Select Case e.KeyCode
            Case Keys.Left
                Select Case Val(idx)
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
                hyousentaku(0, e.KeyCode)
            Case Keys.Return, Keys.Add
                ' The plus key first calls okikaehojo(1, 4, row), but only on rows 2 to 6. Row 1
                ' skips this call and goes straight to the commit below.
                If (Val(idx) > 1 And e.KeyCode = Keys.Add) Then
                    Call okikaehojo(1, 4, Val(idx))
                End If

                Select Case Val(idx)
                    Case 1
                        kamokumei = kasihojo1.Text
                    Case 2
                        kamokumei = kasihojo2.Text
                    Case 3
                        kamokumei = kasihojo3.Text
                    Case 4
                        kamokumei = kasihojo4.Text
                    Case 5
                        kamokumei = kasihojo5.Text
                    Case 6
                        kamokumei = kasihojo6.Text
                End Select
                ' Val turns empty or non-numeric text into 0. So "", "0" and anything above
                ' hojomax go to the Else branch, which uses entry 1. Example: with hojomax = 20,
                ' "7" selects hyouhojo(7), while "25" selects hyouhojo(1).
                If Val(kamokumei) >= 1 And Val(kamokumei) <= hojomax Then
                    ' AuxiliaryBuffer is filled before okikaehojo(2, 2, row) is called, and its
                    ' hojo and hojono are read back after that call.
                    AuxiliaryBuffer = hyouhojo(Val(kamokumei))
                    Call okikaehojo(2, 2, Val(idx))
                    senkasikamoku.hojo = AuxiliaryBuffer.hojo
                    senkasikamoku.hojono = AuxiliaryBuffer.hojono
                    ' dummykasihojono keeps the chosen hojono per row, indexed by row number 1 to
                    ' 6.
                    dummykasihojono(Val(idx)) = AuxiliaryBuffer.hojono
                Else
                    kamokumei = "1"
                    AuxiliaryBuffer = hyouhojo(Val(kamokumei))
                    Call okikaehojo(2, 2, Val(idx))
                    senkasikamoku.hojo = AuxiliaryBuffer.hojo
                    senkasikamoku.hojono = AuxiliaryBuffer.hojono
                    dummykasihojono(Val(idx)) = AuxiliaryBuffer.hojono
                End If

                ' The next focus target depends on senkarikamoku.kakunin. A value of 9 sends focus
                ' to kasikingaku in this row. Any other value sends it to karikingaku.
                Select Case senkarikamoku.kakunin
                    Case 9
                        Select Case Val(idx)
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
                        Select Case Val(idx)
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
    Private Sub kasihojo_LostFocus(sender As Object, e As System.EventArgs) Handles _
        kasihojo1.LostFocus, kasihojo2.LostFocus, kasihojo3.LostFocus, kasihojo4.LostFocus, kasihojo5.LostFocus, kasihojo6.LostFocus
        kamokuhyou.Visible = False
    End Sub
    ''' <summary>
    ''' Key handling for the six kasikingaku boxes. PageUp and Left move back to karikingaku in the
    ''' same row. Return and Add may call okikaekingaku, depending on the row's kasikamoku and
    ''' kasikingaku text, and then always move to aitesakiban in that row.
    ''' </summary>
    Private Sub kasikingaku_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles _
        kasikingaku1.KeyDown, kasikingaku2.KeyDown, kasikingaku3.KeyDown, kasikingaku4.KeyDown, kasikingaku5.KeyDown, kasikingaku6.KeyDown
        Dim txt As TextBox
        txt = sender
        Dim idx As String
        Dim kamokumei As String
        idx = Trim(txt.Name.Replace("kasikingaku", ""))
        kamokumei = ""
        Select Case e.KeyCode
            Case Keys.PageUp, Keys.Left
                Select Case Val(idx)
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
            Case Keys.Return, Keys.Add
                Select Case Val(idx)
                    Case 1
                        kamokumei = kasikamoku1.Text
                    Case 2
                        kamokumei = kasikamoku2.Text
                    Case 3
                        kamokumei = kasikamoku3.Text
                    Case 4
                        kamokumei = kasikamoku4.Text
                    Case 5
                        kamokumei = kasikamoku5.Text
                    Case 6
                        kamokumei = kasikamoku6.Text
                End Select
                ' An empty or zero kasikamoku (Val gives 0) calls okikaekingaku with mode 9.
                ' Otherwise the amount text is checked next.
                If Val(kamokumei) = 0 Then
                    Call okikaekingaku(2, 9, Val(idx))
                    Select Case Val(idx)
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

                    Select Case Val(idx)
                        Case 1
                            kamokumei = kasikingaku1.Text
                        Case 2
                            kamokumei = kasikingaku2.Text
                        Case 3
                            kamokumei = kasikingaku3.Text
                        Case 4
                            kamokumei = kasikingaku4.Text
                        Case 5
                            kamokumei = kasikingaku5.Text
                        Case 6
                            kamokumei = kasikingaku6.Text
                    End Select
                    ' With a kasikamoku set, okikaekingaku(2, 1, row) runs only when the amount is
                    ' empty or zero. A non-zero amount is left as typed.
                    If Val(kamokumei) = 0 Then
                        Call okikaekingaku(2, 1, Val(idx))
                    End If
                    Select Case Val(idx)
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
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Calls kamokunyusen(3, 0, 0) and datanyusen(3, 0), then makes 13 passes of siwakenyusen(8, 0)
    ''' and siwakenyusen(5, 0), with tuki advanced each pass. It then calls kamokuzankousin and
    ''' dataokikae(0, 0), and the End statement ends the whole application.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Call kamokunyusen(3, 0, 0)
        Call datanyusen(3, 0)
        ' The starting month comes from characters 3 and 4 of kaidata.kaisihi. The end month is
        ' read the same way from kimatuhi.
        tuki = Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
        For i As Integer = 1 To 13
            Call siwakenyusen(8, 0)
            Call siwakenyusen(5, 0)
            ' Select Case takes the first match, so the end-month test comes before the wrap from
            ' 12 to 1. Example: start 04, end 03 gives passes 4 to 12, then 1, 2, 3, and the 13th
            ' pass runs with tuki = 13. With end month 12, month 12 also goes to 13 rather than
            ' wrapping.
            Select Case tuki
                Case Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                    tuki = 13
                Case 12
                    tuki = 1
                Case Else
                    tuki = tuki + 1
            End Select
        Next
        Call kamokuzankousin()
        Call dataokikae(0, 0)
        End
    End Sub
    ''' <summary>
    ''' Clears kensakuflag and both running totals, hides this form and shows frmkensaku. The
    ''' tukinyu GotFocus handler checks kensakuflag when input resumes here.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        kensakuflag = 0
        karitoutal = 0
        kasitoutal = 0
        Me.Visible = False
        frmkensaku.Show()
    End Sub
    ''' <summary>
    ''' Prepares the registration panel. kouflag chooses the list: 0 uses aitesakinyusen and
    ''' hyousentaku(1, 0), and any other value uses tekiyounyusen and hyousentaku(2, 0). hyoujiflag
    ''' chooses whether the kari or kasi subject's kamokucode and short name (first 4 characters)
    ''' are used.
    ''' </summary>
    Private Sub aitesakinonyu_GotFocus(sender As System.Object, e As System.EventArgs) Handles aitesakinonyu.GotFocus
        kamokuhyou.Visible = True
        If kouflag = 0 Then
            If hyoujiflag = 0 Then
                lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
                aitesakinyusen(1, senkarikamoku.kamokucode, 0)
            Else
                lblkamo.Text = Mid(senkasikamoku.hyoukamomei, 1, 4)
                aitesakinyusen(1, senkasikamoku.kamokucode, 0)
            End If
            hyousentaku(1, 0)
            ' The number is set to one past the current maximum, so by default a new entry is
            ' offered rather than an existing one.
            aitesakinonyu.Text = aitesakimax + 1
        Else
            If hyoujiflag = 0 Then
                lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
                tekiyounyusen(1, senkarikamoku.kamokucode, 0)
            Else
                lblkamo.Text = Mid(senkasikamoku.hyoukamomei, 1, 4)
                tekiyounyusen(1, senkasikamoku.kamokucode, 0)
            End If
            hyousentaku(2, 0)
            aitesakinonyu.Text = tekiyoumax + 1
        End If

        ' The two register-button captions show the first 7 characters of the kari and kasi
        ' subject names, matching what aitesakicmd0 and aitesakicmd1 save against.
        aitesakicmd0.Text = "「" & (Mid(senkarikamoku.kamokumei, 1, 7) & "」 に登録する")
        aitesakicmd1.Text = "「" & (Mid(senkasikamoku.kamokumei, 1, 7) & "」 に登録する")
        aitesakimeinyu.Text = ""
        ' The kana box is reset to a single fixed half-width kana character, and the name box is
        ' cleared.
        aitesakikananyu.Text = "ｱ"

    End Sub
    ''' <summary>
    ''' F9 flips hyoujiflag between 0 and 1 and repeats the same refresh as the GotFocus handler,
    ''' showing the list for the other subject. Return resolves the typed number into either a new
    ''' entry or an existing one.
    ''' </summary>
    Private Sub aitesakinonyu_KeyDown1(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles aitesakinonyu.KeyDown
        Select Case e.KeyCode
            Case Keys.F9
                If hyoujiflag = 1 Then
                    hyoujiflag = 0
                Else
                    hyoujiflag = 1
                End If
                If kouflag = 0 Then
                    If hyoujiflag = 0 Then
                        lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
                        aitesakinyusen(1, senkarikamoku.kamokucode, 0)
                    Else
                        lblkamo.Text = Mid(senkasikamoku.hyoukamomei, 1, 4)
                        aitesakinyusen(1, senkasikamoku.kamokucode, 0)
                    End If
                    hyousentaku(1, 0)
                    aitesakinonyu.Text = aitesakimax + 1
                Else
                    If hyoujiflag = 0 Then
                        lblkamo.Text = Mid(senkarikamoku.hyoukamomei, 1, 4)
                        tekiyounyusen(1, senkarikamoku.kamokucode, 0)
                    Else
                        lblkamo.Text = Mid(senkasikamoku.hyoukamomei, 1, 4)
                        tekiyounyusen(1, senkasikamoku.kamokucode, 0)
                    End If
                    hyousentaku(2, 0)
                    aitesakinonyu.Text = tekiyoumax + 1
                End If
            Case Keys.Return
                If kouflag = 0 Then
                    datashoki(3)
                    ' A number at or above max + 1 is clamped to max + 1, and kakunin is set to 0,
                    ' which marks a new record. Example: with aitesakimax = 5, typing 9 becomes 6.
                    ' Lower numbers load that record with mode 3 and copy its kana and trimmed
                    ' name into the boxes.
                    If aitesakinonyu.Value >= aitesakimax + 1 Then
                        dummyaitesaki.kakunin = 0
                        aitesakinonyu.Value = aitesakimax + 1
                    Else
                        aitesakinyusen(3, aitesakinonyu.Value, 0)
                        aitesakikananyu.Text = dummyaitesaki.senkana
                        aitesakimeinyu.Text = Trim(dummyaitesaki.mei)
                    End If
                Else
                    ' This is the same logic as above for the other list, using tekiyoumax and
                    ' DescriptionBuffer.
                    datashoki(4)
                    If aitesakinonyu.Value >= tekiyoumax + 1 Then
                        DescriptionBuffer.kakunin = 0
                        aitesakinonyu.Value = tekiyoumax + 1
                    Else
                        tekiyounyusen(3, aitesakinonyu.Value, 0)
                        aitesakikananyu.Text = DescriptionBuffer.senkana
                        aitesakimeinyu.Text = Trim(DescriptionBuffer.mei)
                    End If

                End If
        End Select
    End Sub
    ''' <summary>
    ''' One handler serves four buttons, with the index taken from the name suffix. Index 0 saves
    ''' the entry against senkarikamoku, index 1 against senkasikamoku, and index 3 changes kakunin
    ''' from 1 to 9 and writes the record. Index 2 matches no case and only closes the panel. Every
    ''' index ends by hiding koutouroku and refocusing the row recorded in genzaidatano.
    ''' </summary>
    Private Sub aitesakicmd0_Click(sender As System.Object, e As System.EventArgs) Handles aitesakicmd0.Click, aitesakicmd1.Click, aitesakicmd2.Click, aitesakicmd3.Click
        Dim btn As Button
        btn = sender
        Dim idx As String
        idx = Trim(btn.Name.Replace("aitesakicmd", ""))
        Select Case Val(idx)
            Case 0
                If kouflag = 0 Then
                    ' A new record (kakunin 0) takes the next number by incrementing
                    ' kaidata.maxaitesaki, and kakunin becomes 1 so that saving again reuses that
                    ' number. datanyusen(3, 0) runs after the counter has been bumped.
                    If dummyaitesaki.kakunin = 0 Then
                        kaidata.maxaitesaki = kaidata.maxaitesaki + 1
                        dummyaitesaki.kakunin = 1
                        dummyaitesaki.aitesakino = kaidata.maxaitesaki
                    End If
                    dummyaitesaki.senkana = aitesakikananyu.Text
                    dummyaitesaki.kamokuno = senkarikamoku.kamokuno
                    dummyaitesaki.kamokucode = senkarikamoku.kamokucode
                    dummyaitesaki.mei = aitesakimeinyu.Text
                    datanyusen(3, 0)
                    aitesakinyusen(2, 0, 0)
                Else
                    ' The same numbering is used for the other list, taken from
                    ' kaidata.DescriptionCount.
                    If DescriptionBuffer.kakunin = 0 Then
                        kaidata.DescriptionCount = kaidata.DescriptionCount + 1
                        DescriptionBuffer.kakunin = 1
                        DescriptionBuffer.DescriptionNumber = kaidata.DescriptionCount
                    End If

                    DescriptionBuffer.senkana = aitesakikananyu.Text
                    DescriptionBuffer.kamokuno = senkarikamoku.kamokuno
                    DescriptionBuffer.kamokucode = senkarikamoku.kamokucode
                    DescriptionBuffer.mei = aitesakimeinyu.Text
                    datanyusen(3, 0)
                    tekiyounyusen(2, 0, 0)

                End If
            Case 1
                If kouflag = 0 Then
                    If dummyaitesaki.kakunin = 0 Then
                        kaidata.maxaitesaki = kaidata.maxaitesaki + 1
                        dummyaitesaki.kakunin = 1
                        dummyaitesaki.aitesakino = kaidata.maxaitesaki
                    End If
                    dummyaitesaki.kamokuno = senkasikamoku.kamokuno
                    dummyaitesaki.kamokucode = senkasikamoku.kamokucode
                    dummyaitesaki.senkana = aitesakikananyu.Text
                    dummyaitesaki.mei = aitesakimeinyu.Text
                    datanyusen(3, 0)
                    aitesakinyusen(2, 0, 0)
                Else
                    If DescriptionBuffer.kakunin = 0 Then
                        kaidata.DescriptionCount = kaidata.DescriptionCount + 1
                        DescriptionBuffer.kakunin = 1
                        DescriptionBuffer.DescriptionNumber = kaidata.DescriptionCount
                    End If
                    DescriptionBuffer.kamokuno = senkasikamoku.kamokuno
                    DescriptionBuffer.kamokucode = senkasikamoku.kamokucode
                    DescriptionBuffer.senkana = aitesakikananyu.Text
                    DescriptionBuffer.mei = aitesakimeinyu.Text
                    datanyusen(3, 0)
                    tekiyounyusen(2, 0, 0)
                End If
            ' Only a record with kakunin = 1 is changed to 9 and written. A new, unsaved entry
            ' (kakunin 0) is left alone.
            Case 3
                If kouflag = 0 Then
                    If dummyaitesaki.kakunin = 1 Then
                        dummyaitesaki.kakunin = 9
                        aitesakinyusen(2, 0, 0)
                    End If

                Else
                    If DescriptionBuffer.kakunin = 1 Then
                        DescriptionBuffer.kakunin = 9
                        tekiyounyusen(2, 0, 0)
                    End If
                End If
        End Select
        ' Focus returns to the row stored in genzaidatano: the aitesakiban box when kouflag is 0,
        ' otherwise the tekiyouban box. A genzaidatano outside 1 to 6 moves focus nowhere.
        koutouroku.Visible = False
        If kouflag = 0 Then
            Select Case genzaidatano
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
            Select Case genzaidatano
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
    ''' <summary>
    ''' Sets the panel's four captions to one of two fixed sets, chosen by kouflag, so the same
    ''' controls serve both lists.
    ''' </summary>
    Private Sub koutouroku_GotFocus(sender As System.Object, e As System.EventArgs) Handles koutouroku.GotFocus
        If kouflag = 0 Then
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
    ''' <summary>
    ''' Runs when any tukinyu box gets focus. It resets data with datashoki(8) and datashoki(9),
    ''' shows the key help, and records the row. While kensakuflag is 1 it reloads through
    ''' dataokikae and siwakenyusen.
    ''' </summary>
    Private Sub tukinyu1_GotFocus1(sender As Object, e As System.EventArgs) Handles _
        tukinyu1.GotFocus, tukinyu2.GotFocus, tukinyu3.GotFocus, tukinyu4.GotFocus, tukinyu5.GotFocus, tukinyu6.GotFocus

        Dim txt As TextBox
        txt = sender
        Dim idx As String
        idx = Trim(txt.Name.Replace("tukinyu", ""))
        datashoki(8)
        datashoki(9)
        sousa1.Text = "F4 行削除"
        sousa2.Text = "↓↑行移動"
        sousa3.Text = "F8 月の変更"
        kamokuhelp.Visible = True
        genzaidatano = Val(idx)
        Label15.Text = kensakuflag
        ' Both branches clear kensakuflag, so the reload happens only on the first focus after the
        ' flag is set to 1. With tukimax ≥ 1, the record at tukimax is loaded and densortnum(2)
        ' becomes tukimax + 1. Otherwise densortnum(1) is set.
        If kensakuflag = 1 Then
            Call dataokikae(0, 0)
            Call dataokikae(10, 0)
            If tukimax >= 1 Then
                Call siwakenyusen(1, tukimax)
                Call dataokikae(5, 1)
                kensakuflag = 0
                ' Calling Focus from inside this GotFocus can run this handler again for row 2.
                ' kensakuflag is already 0 by then, so the reload is not repeated.
                tukinyu2.Focus()
                densortnum(2) = tukimax + 1
            Else
                kensakuflag = 0
                densortnum(1) = tukimax + 1
            End If
        End If
        kamokuhelp.Visible = True
        ' genzaidatano is assigned again after the block, so when this handler returns it holds
        ' this box's row, even if the Focus call above ran other focus handlers.
        genzaidatano = Val(idx)
    End Sub

End Class
