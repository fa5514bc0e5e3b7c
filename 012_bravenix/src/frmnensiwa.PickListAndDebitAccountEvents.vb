' Drives the pick list and the karikamoku (account) and karishou (tax category) boxes of six entry
' rows on the form. The focus and key handlers of those boxes show kamokuhyou and ask hyousentaku
' to fill one 15-row page of one of five lists into dummyhyouji. hyoujikoumoku then paints those
' rows onto labels. A confirmed account code is looked up in kamoku and copied into senkarikamoku;
' the karishou handlers later read and update it, and focus moves along the row to the karishou,
' karihojo or kasikamoku box. Paging positions such as kamokuno and shouhino stay in form-level
' fields between calls, and some handlers reset them before drawing.
Imports CsmCtl

Partial Public Class frmnensiwa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies rows 1 to 15 of dummyhyouji onto lblkamoku1 to lblkamoku15, one Case per label
    ''' because each is a separate control. The text comes from mei. The colour is blue when iro is
    ''' 1 and red for any other value. Rows that hyousentaku blanks set only mei, so they keep the
    ''' iro they had before.
    ''' </summary>
    Sub hyoujikoumoku()
        Dim i As Integer
        For i = 1 To 15 Step 1
            Select Case i
                Case 1
                    Me.lblkamoku1.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku1.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku1.ForeColor = Color.Red
                    End If
                Case 2
                    Me.lblkamoku2.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku2.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku2.ForeColor = Color.Red
                    End If
                Case 3
                    Me.lblkamoku3.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku3.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku3.ForeColor = Color.Red
                    End If
                Case 4
                    Me.lblkamoku4.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku4.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku4.ForeColor = Color.Red
                    End If
                Case 5
                    Me.lblkamoku5.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku5.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku5.ForeColor = Color.Red
                    End If
                Case 6
                    Me.lblkamoku6.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku6.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku6.ForeColor = Color.Red
                    End If
                Case 7
                    Me.lblkamoku7.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku7.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku7.ForeColor = Color.Red
                    End If
                Case 8
                    Me.lblkamoku8.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku8.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku8.ForeColor = Color.Red
                    End If
                Case 9
                    Me.lblkamoku9.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku9.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku9.ForeColor = Color.Red
                    End If
                Case 10
                    Me.lblkamoku10.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku10.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku10.ForeColor = Color.Red
                    End If
                Case 11
                    Me.lblkamoku11.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku11.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku11.ForeColor = Color.Red
                    End If
                Case 12
                    Me.lblkamoku12.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku12.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku12.ForeColor = Color.Red
                    End If
                Case 13
                    Me.lblkamoku13.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku13.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku13.ForeColor = Color.Red
                    End If
                Case 14
                    Me.lblkamoku14.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku14.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku14.ForeColor = Color.Red
                    End If
                Case 15
                    Me.lblkamoku15.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        Me.lblkamoku15.ForeColor = Color.Blue
                    Else
                        Me.lblkamoku15.ForeColor = Color.Red
                    End If
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Fills dummyhyouji with one page of the list chosen by syurui (0 hyouhojo, 1 aitesakinyusen,
    ''' 2 tekiyounyusen, 3 hyoukamoku, 4 shouhizeikubun), then calls hyoujikoumoku to paint it. A
    ''' PageDown (Keys.Next) or PageUp (Keys.Prior) keycode first moves the page by 15. Any other
    ''' keycode, such as the 0 the focus handlers pass, just redraws the current page. A move past
    ''' either end beeps and leaves the position unchanged.
    ''' </summary>
    Sub hyousentaku(ByVal syurui As Integer, ByVal keycode As Integer)
        Dim tempmei As String
        Dim i As Integer
        Select Case syurui
            Case 0
                lblhyoudai.Text = "補　助"
                lblkirikae.Text = ""
                ' For lists 0 to 2 the counter is zero based: row i shows entry no + i, so a page
                ' covers no+1 to no+15. With hojomax 40 the position goes 0, 15, 30, then beeps,
                ' because 45 is not below 40. The page at 30 shows entries 31 to 40 and five blank
                ' rows.
                Select Case keycode
                    Case Keys.Next
                        If hojono + 15 < hojomax Then
                            hojono = hojono + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Prior
                        If hojono - 15 >= 0 Then
                            hojono = hojono - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15 Step 1
                    ' Rows past the end get ten spaces. Real entries are drawn blue as number,
                    ' senkana in brackets, colon and the first 10 characters of the name. Str puts
                    ' a leading space before the number, e.g. " 16(senkana):name".
                    If hojono + i > hojomax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        tempmei = Mid(hyouhojo(hojono + i).mei, 1, 10)
                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(hojono + i) & "(" & hyouhojo(hojono + i).senkana & "):" & tempmei
                    End If
                Next
                Call hyoujikoumoku()
            Case 1
                lblhyoudai.Text = "相手先"
                lblkirikae.Text = "F.1=登録/F.9=切替"
                Select Case keycode
                    Case Keys.Next
                        If aitesakino + 15 < aitesakimax Then
                            aitesakino = aitesakino + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Prior
                        If aitesakino - 15 >= 0 Then
                            aitesakino = aitesakino - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15 Step 1
                    If aitesakino + i > aitesakimax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' Each row calls aitesakinyusen with the absolute entry number and then
                        ' reads the result back from dummyaitesaki, so the row text depends on
                        ' this call filling dummyaitesaki first.
                        Call aitesakinyusen(3, aitesakino + i, 0)
                        tempmei = Mid(dummyaitesaki.mei, 1, 10)
                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(aitesakino + i) & "(" & dummyaitesaki.senkana & "):" & tempmei
                    End If
                Next
                Call hyoujikoumoku()
            Case 2
                lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = "F.1=登録/F.9=切替"
                Select Case keycode
                    Case Keys.Next
                        If tekiyouno + 15 < tekiyoumax Then
                            tekiyouno = tekiyouno + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Prior
                        If tekiyouno - 15 >= 0 Then
                            tekiyouno = tekiyouno - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15 Step 1
                    If tekiyouno + i > tekiyoumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' As with the previous list, each row reads DescriptionBuffer right after this
                        ' call.
                        Call tekiyounyusen(3, tekiyouno + i, 0)
                        tempmei = Mid(DescriptionBuffer.mei, 1, 10)
                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(tekiyouno + i) & "(" & DescriptionBuffer.senkana & "):" & tempmei
                    End If
                Next
                Call hyoujikoumoku()
            Case 3
                lblhyoudai.Text = "勘定科目"
                lblkirikae.Text = "F.9=切替"
                ' For the account list, as for the tax list below, the counter is one based: row i
                ' shows entry kamokuno + i - 1, so a page covers kamokuno to kamokuno + 14.
                ' Forward paging needs kamokuno + 15 <= kamokumax: with kamokumax 40 the position
                ' runs 1, 16, 31, and from 31 the next step (46) beeps. Backward paging needs the
                ' result to stay at least 1.
                Select Case keycode
                    Case Keys.Next
                        If kamokuno + 15 <= kamokumax Then
                            kamokuno = kamokuno + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Prior
                        If kamokuno - 15 >= 1 Then
                            kamokuno = kamokuno - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15 Step 1
                    If kamokuno + i - 1 > kamokumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' Accounts whose kakunin is 1 are drawn blue and all others red. Unlike
                        ' lists 0 to 2, the name is shown whole after the kamokucode, not cut to
                        ' 10 characters.
                        If hyoukamoku(kamokuno + i - 1).kakunin = 1 Then
                            dummyhyouji(i).iro = 1
                        Else
                            dummyhyouji(i).iro = 0
                        End If
                        tempmei = hyoukamoku(kamokuno + i - 1).hyoukamomei
                        dummyhyouji(i).mei = Str(hyoukamoku(kamokuno + i - 1).kamokucode) & ":" & tempmei
                    End If
                Next
                Call hyoujikoumoku()
            Case 4
                lblhyoudai.Text = "消費税区分"
                lblkirikae.Text = ""
                Select Case keycode
                    Case Keys.Next
                        ' The tax list has a fixed size of 35 instead of a max counter, so pages
                        ' start at 1, 16 and 31. The last page shows 31 to 35 followed by ten
                        ' blank rows, and every entry is blue.
                        If shouhino + 15 <= 35 Then
                            shouhino = shouhino + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Prior
                        If shouhino - 15 >= 1 Then
                            shouhino = shouhino - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15 Step 1
                    If shouhino + i - 1 > 35 Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        tempmei = shouhizeikubun(shouhino + i - 1).shouhimei
                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(shouhizeikubun(shouhino + i - 1).shouhino) & ":" & tempmei
                    End If
                Next
                Call hyoujikoumoku()
        End Select

    End Sub

    ''' <summary>
    ''' Shared by the six karikamoku boxes. The row number is the control name with "karikamoku"
    ''' removed, e.g. karikamoku4 gives "4".
    ''' </summary>
    Private Sub karikamoku_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles karikamoku6.GotFocus, karikamoku5.GotFocus, karikamoku4.GotFocus, karikamoku3.GotFocus, karikamoku2.GotFocus, karikamoku1.GotFocus
        Dim tBox As TextBox
        tBox = CType(sender, TextBox)
        Dim bangou As String
        bangou = Trim(tBox.Name.Replace("karikamoku", ""))
        Dim tempsyouhin As String
        tempsyouhin = ""

        ' The caption follows kamokuflag (1 or 0; any other value leaves it unchanged), and the
        ' account list is redrawn at the current kamokuno, not reset to the first page.
        kamokuhyou.Visible = True
        Select Case kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        Call hyousentaku(3, 0)
        ' genzaidatano records the active row before okikaekamoku is called with 0 for that row.
        genzaidatano = Val(bangou)
        Call okikaekamoku(1, 0, CInt(Val(bangou)))
    End Sub

    ''' <summary>
    ''' Left returns to the row's hinyu box, PageDown/PageUp page the account list, F9 switches list
    ''' mode, plus and Enter confirm the typed code, and Escape moves to Button3.
    ''' </summary>
    Private Sub karikamoku_KeyDown1(ByVal sender As Object, ByVal e As KeyEventArgs) Handles karikamoku6.KeyDown, karikamoku5.KeyDown, karikamoku4.KeyDown, karikamoku3.KeyDown, karikamoku2.KeyDown, karikamoku1.KeyDown
        Dim tBox As TextBox
        tBox = CType(sender, TextBox)
        Dim bangou As String
        bangou = Trim(tBox.Name.Replace("karikamoku", ""))
        Dim i As Integer
        Dim namae As String
        namae = ""
        ' Every key, handled or not, is stored in keykakuninflag before the Select runs.
        keykakuninflag = e.KeyCode
        Select Case e.KeyCode
            Case Keys.Left
                Select Case Val(bangou)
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
            Case Keys.Next
                Call hyousentaku(3, e.KeyCode)
            Case Keys.Prior
                Call hyousentaku(3, e.KeyCode)
            Case Keys.F9
                ' kamokuflag flips between 0 and 1, with its caption, before kamokunyusen(1, 0, 0)
                ' runs, so that call sees the new value. kamokuno is then reset to 1, so the
                ' redraw starts at the first page.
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

            ' The keypad plus key confirms like Enter, but for rows 2 to 6 it first calls
            ' okikaekamoku with 1; row 1 skips that call.
            Case Keys.Add
                If Val(bangou) > 1 Then
                    Call okikaekamoku(1, 1, CInt(Val(bangou)))
                End If

                flag = 0
                ' Searches kamoku entries 1 to 216 for the first whose kamokucode equals Val of
                ' the row's text. Val reads leading digits, so "101" and "101x" both match code
                ' 101, and an empty box gives 0. The text is re-read on every pass and gives the
                ' same value each time.
                For i = 1 To 216 Step 1


                    Select Case Val(bangou)
                        Case 1
                            namae = karikamoku1.Text
                        Case 2
                            namae = karikamoku2.Text
                        Case 3
                            namae = karikamoku3.Text
                        Case 4
                            namae = karikamoku4.Text
                        Case 5
                            namae = karikamoku5.Text
                        Case 6
                            namae = karikamoku6.Text
                    End Select

                    If Val(namae) = kamoku(i).kamokucode Then
                        senkarikamoku = kamoku(i)
                        Call okikaekamoku(1, 2, CInt(Val(bangou)))
                        flag = 1
                        Exit For
                    End If
                Next
                ' On a match, senkarikamoku holds the found account, okikaekamoku has run with 2,
                ' and focus moves to the row's karishou box. With no match, only kakunin of
                ' senkarikamoku changes (to 9), so the rest still holds the previously selected
                ' account. okikaekamoku then runs with 9 and focus jumps to the row's kasikamoku
                ' box.
                If flag = 1 Then
                    Select Case Val(bangou)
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
                Else
                    senkarikamoku.kakunin = 9
                    Call okikaekamoku(1, 9, CInt(Val(bangou)))
                    Select Case Val(bangou)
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
            ' Enter does the same lookup as plus, without the earlier okikaekamoku call. The first
            ' Label15 assignment uses the still-empty namae and is overwritten, so Label15 ends up
            ' showing the box's raw text.
            Case Keys.Enter
                Label15.Text = namae
                Select Case Val(bangou)
                    Case 1
                        namae = karikamoku1.Text
                    Case 2
                        namae = karikamoku2.Text
                    Case 3
                        namae = karikamoku3.Text
                    Case 4
                        namae = karikamoku4.Text
                    Case 5
                        namae = karikamoku5.Text
                    Case 6
                        namae = karikamoku6.Text
                End Select
                Label15.Text = namae

                flag = 0
                For i = 1 To 216 Step 1

                    If Val(namae) = kamoku(i).kamokucode Then
                        senkarikamoku = kamoku(i)
                        Call okikaekamoku(1, 2, CInt(Val(bangou)))

                        flag = 1
                        Exit For
                    End If
                Next
                If flag = 1 Then
                    Select Case Val(bangou)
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
                Else
                    senkarikamoku.kakunin = 9
                    Call okikaekamoku(1, 9, CInt(Val(bangou)))
                    Select Case Val(bangou)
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
            ' Escape leaves the row by moving focus to Button3.
            Case Keys.Escape

                Button3.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Hides kamokuhyou whenever any karikamoku box loses focus; the next box's GotFocus handler
    ''' shows it again if that box uses a list.
    ''' </summary>
    Private Sub karikamoku1_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles karikamoku6.LostFocus, karikamoku5.LostFocus, karikamoku4.LostFocus, karikamoku3.LostFocus, karikamoku2.LostFocus, karikamoku1.LostFocus
        kamokuhyou.Visible = False
    End Sub


    ''' <summary>
    ''' Entering a karishou box shows the tax list from its first page, because shouhino is reset to
    ''' 1 before hyousentaku runs.
    ''' </summary>
    Private Sub karishou1_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles karishou6.GotFocus, karishou5.GotFocus, karishou4.GotFocus, karishou3.GotFocus, karishou2.GotFocus, karishou1.GotFocus
        Dim tBox As TextBox
        tBox = CType(sender, TextBox)
        Dim bangou As String
        bangou = Trim(tBox.Name.Replace("karishou", ""))
        Dim namae As String
        Dim tempflag As Integer
        Dim tempnengetu As String
        Dim tempnengetusub As String
        Dim tempnengetusub1 As Long
        Dim tempnengetusub2 As String
        namae = tBox.Text
        kamokuhyou.Visible = True
        shouhino = 1
        Call hyousentaku(4, 0)
        ' An empty box sets kamokuhenmae to 999, so the test below fails unless the selected
        ' account's code is 999. When kamokuhenmae equals senkarikamoku.kamokucode the typed
        ' category is kept. Otherwise the account's own shouhino is applied through
        ' shouhikubunsentaku and okikaeshou for this row.
        If namae = "" Then
            kamokuhenmae = 999
        End If
        If kamokuhenmae = senkarikamoku.kamokucode Then
            tempflag = Val(namae)
        Else
            tempflag = senkarikamoku.shouhino
            Call shouhikubunsentaku(tempflag)
            Call okikaeshou(1, 1, Val(bangou))
        End If

        ' Builds a year-month number as Val(nen) * 100 + Val(tuki): nen "5" and tuki "4" give 504.
        ' Only a three-digit result is padded, here to "0504", so characters 3 and 4 hold the
        ' month. When those characters read 13, the number is replaced by the first four
        ' characters of kaidata.kimatuhi read with Val.
        tempnengetu = nen
        tempnengetusub = Trim(tuki)
        tempnengetusub1 = Val(tempnengetu) * 100 + Val(tempnengetusub)
        tempnengetusub2 = Trim(Str(tempnengetusub1))
        If Len(tempnengetusub2) = 3 Then
            tempnengetusub2 = "0" + tempnengetusub2
        End If
        If Val(Mid(tempnengetusub2, 3, 2)) = 13 Then
            tempnengetusub1 = Val(Mid(kaidata.kimatuhi, 1, 4))
        End If

        ' Label15 shows that number and the category joined by "#". Str gives each a leading
        ' space, e.g. " 504# 3".
        Label15.Text = Str(tempnengetusub1) & "#" & Str(tempflag)
        genzaidatano = Val(bangou)
    End Sub

    ''' <summary>
    ''' Left returns to the row's karikamoku box, PageDown/PageUp page the tax list, and Enter or
    ''' plus confirm the typed category.
    ''' </summary>
    Private Sub karishou1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles karishou6.KeyDown, karishou5.KeyDown, karishou4.KeyDown, karishou3.KeyDown, karishou2.KeyDown, karishou1.KeyDown
        Dim tBox As TextBox
        tBox = CType(sender, TextBox)
        Dim bangou As String
        bangou = Trim(tBox.Name.Replace("karishou", ""))
        Dim namae As String
        Dim tempbango As Integer
        namae = ""
        Select Case e.KeyCode
            Case Keys.Left
                Select Case Val(bangou)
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
            Case Keys.Next
                Call hyousentaku(4, e.KeyCode)
            Case Keys.Prior
                Call hyousentaku(4, e.KeyCode)
            Case Keys.Enter, Keys.Add


                Select Case Val(bangou)
                    Case 1
                        namae = karishou1.Text
                    Case 2
                        namae = karishou2.Text
                    Case 3
                        namae = karishou3.Text
                    Case 4
                        namae = karishou4.Text
                    Case 5
                        namae = karishou5.Text
                    Case 6
                        namae = karishou6.Text
                End Select

                tempbango = Val(namae)
                ' Only categories 1 to 35 are accepted, the same range the list shows. A valid
                ' number goes into shouhibangou, into shouhimei (from hyoumei) and into
                ' senkarikamoku, and okikaeshou writes it back to the row. A nonzero hojoflag
                ' sends focus to the row's karihojo box. With hojoflag 0, okikaehojo runs with 9
                ' and focus jumps straight to the row's kasikamoku box.
                If tempbango >= 1 And tempbango <= 35 Then
                    shouhibangou = tempbango
                    shouhimei = shouhizeikubun(tempbango).hyoumei
                    senkarikamoku.shouhino = shouhibangou
                    senkarikamoku.shouhimei = shouhimei
                    Call okikaeshou(1, 1, CInt(Val(bangou)))
                    If senkarikamoku.hojoflag = 0 Then
                        Call okikaehojo(1, 9, CInt(Val(bangou)))

                        Select Case Val(bangou)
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
                        Select Case Val(bangou)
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
                    ' Any other value, such as empty text (Val gives 0) or 36, beeps and puts back
                    ' a default. The default is category 3 when senkarikamoku.kamokuno is 50 to
                    ' 57, else the account's own shouhino. Focus is not moved, so the user stays
                    ' in the box.
                    Beep()
                    tempbango = senkarikamoku.shouhino
                    Select Case senkarikamoku.kamokuno
                        Case 50 To 57
                            tempbango = 3
                        Case Else
                            tempbango = senkarikamoku.shouhino
                    End Select
                    Call shouhikubunsentaku(tempbango)
                    Call okikaeshou(1, 1, Val(bangou))
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Hides kamokuhyou when a karishou box loses focus, as for the karikamoku boxes.
    ''' </summary>
    Private Sub karishou1_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles karishou6.LostFocus, karishou5.LostFocus, karishou4.LostFocus, karishou3.LostFocus, karishou2.LostFocus, karishou1.LostFocus
        kamokuhyou.Visible = False

    End Sub

End Class
