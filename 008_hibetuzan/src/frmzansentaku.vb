''' <summary>
''' Lets the user pick an account, an optional sub-account and a month, then opens frmzanhyouji as a
''' modal dialog. On load it exits if another process with the same name is already running,
''' maximizes and rescales the form, then runs the module loading and balance-update routines in a
''' fixed order. hyousentaku fills the shared 15-slot buffer dummyhyouji with one page of one of
''' five lists, and hyoujikoumoku copies that buffer to the fifteen lblkamoku labels, so the two are
''' always called in that order. Page positions, list sizes, kamokuflag, the chosen account in
''' suikamoku and the nen/tuki pair live in shared module state rather than on this form.
''' </summary>
Public Class frmzansentaku

    ''' <summary>
    ''' a picks the list (0 sub-account, 1 aitesaki, 2 tekiyou, 3 account, 4 tax class) and b is a
    ''' PageUp/PageDown key code or 0 to redraw the current page. Lists 0 to 2 keep a zero-based
    ''' offset, so slot i shows item offset+i. Lists 3 and 4 keep a one-based first item, so slot i
    ''' shows item start+i-1.
    ''' </summary>
    Public Sub hyousentaku(ByVal a As Integer, ByVal b As Integer)
        Dim wkmei As String
        Dim i As Integer
        Select Case a
            Case 0  '補助科目選択
                Me.lblhyoudai.Text = "補　助"
                lblkirikae.Text = ""
                Select Case b
                    Case Keys.PageDown
                        ' Moves only if the next page would hold at least one item. With hojono 0
                        ' and hojomax 20 it becomes 15 and slots show 16 to 20. With hojomax 15 it
                        ' beeps.
                        If hojono + 15 < hojomax Then
                            hojono = hojono + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        ' PageUp stops at offset 0; going below would address items before the
                        ' first.
                        If hojono - 15 >= 0 Then
                            hojono = hojono - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    If hojono + i > hojomax Then
                        ' Only the text is blanked here; iro keeps whatever value the slot had
                        ' before.
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' Mid keeps at most 10 characters of the name. Str puts a leading space
                        ' before a positive number, so a row reads like " 16(kana):name".
                        wkmei = Mid(hyouhojo(hojono + i).mei, 1, 10)
                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(hojono + i) & "(" & hyouhojo(hojono + i).senkana & "):" & wkmei
                    End If
                Next i
                Call hyoujikoumoku()
            Case 1  '相手先
                Me.lblhyoudai.Text = "相手先"
                lblkirikae.Text = "F.1=登録/F.9=切替"
                Select Case b
                    Case Keys.PageDown
                        If aitesakino + 15 < aitesakimax Then
                            aitesakino = aitesakino + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        If aitesakino - 15 >= 0 Then
                            aitesakino = aitesakino - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    If aitesakino + i > aitesakimax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' aitesakinyusen(3, n, 0) is called once per row, and the row is read from
                        ' dummyaitesaki right after it, so the read must stay directly behind the
                        ' call.
                        Call aitesakinyusen(3, aitesakino + i, 0)
                        wkmei = Mid(dummyaitesaki.mei, 1, 10)
                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(aitesakino + i) & "(" & dummyaitesaki.senkana & "):" & wkmei
                    End If
                Next i
                Call hyoujikoumoku()
            Case 2  '摘要
                Me.lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = "F.1=登録/F.9=切替"
                Select Case b
                    Case Keys.PageDown
                        If tekiyouno + 15 < tekiyoumax Then
                            tekiyouno = tekiyouno + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        If tekiyouno - 15 >= 0 Then
                            tekiyouno = tekiyouno - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    If tekiyouno + i > tekiyoumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' The same pattern as the aitesaki list: each call with mode 3 is followed
                        ' at once by reading DescriptionBuffer.
                        Call tekiyounyusen(3, tekiyouno + i, 0)
                        wkmei = Mid(DescriptionBuffer.mei, 1, 10)
                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(tekiyouno + i) & "(" & DescriptionBuffer.senkana & "):" & wkmei
                    End If
                Next i
                Call hyoujikoumoku()
            Case 3  '勘定科目
                Me.lblhyoudai.Text = "勘定科目"
                lblkirikae.Text = "F.9=切替"
                Select Case b
                    Case Keys.PageDown
                        ' Uses <= because kamokuno is the one-based first item shown. With
                        ' kamokuno 1 and kamokumax 16 it moves to 16, slot 1 shows item 16 and
                        ' slots 2 to 15 are blanked.
                        If kamokuno + 15 <= kamokumax Then
                            kamokuno = kamokuno + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        ' PageUp stops at item 1, the lowest first item for this one-based list.
                        If kamokuno - 15 >= 1 Then
                            kamokuno = kamokuno - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    If kamokuno + i - 1 > kamokumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' This is the only list whose color varies: kakunin 1 draws blue, anything
                        ' else red.
                        If hyoukamoku(kamokuno + i - 1).kakunin = 1 Then
                            dummyhyouji(i).iro = 1
                        Else
                            dummyhyouji(i).iro = 0
                        End If
                        wkmei = hyoukamoku(kamokuno + i - 1).hyoukamomei
                        ' The row shows the account code, not its position in the list, unlike the
                        ' zero-based lists.
                        dummyhyouji(i).mei = Str(hyoukamoku(kamokuno + i - 1).kamokucode) & ":" & wkmei
                    End If
                Next i
                Call hyoujikoumoku()
            Case 4  '消費税区分
                Me.lblhyoudai.Text = "消費税区分"
                lblkirikae.Text = ""
                Select Case b
                    Case Keys.PageDown
                        ' The tax-class list has a fixed 35 entries, so pages start at 1, 16 and
                        ' 31. From 31, PageDown beeps (46 > 35), and slots 6 to 15 are blanked
                        ' because 36 to 45 exceed 35.
                        If shouhino + 15 <= 35 Then
                            shouhino = shouhino + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        If shouhino - 15 >= 1 Then
                            shouhino = shouhino - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    If shouhino + i - 1 > 35 Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        wkmei = shouhizeikubun(shouhino + i - 1).shouhimei
                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(shouhizeikubun(shouhino + i - 1).shouhino) & ":" & wkmei
                    End If
                Next i
                Call hyoujikoumoku()
        End Select

    End Sub

    ''' <summary>
    ''' Slot i goes to lblkamoku i. iro 1 gives blue and any other value red, so a slot never given
    ''' an iro takes the default color for its value.
    ''' </summary>
    Public Sub hyoujikoumoku()
        Dim i As Integer
        For i = 1 To 15
            Select Case i
                Case 1
                    lblkamoku1.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku1.ForeColor = Color.Blue
                    Else
                        lblkamoku1.ForeColor = Color.Red
                    End If
                Case 2
                    lblkamoku2.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku2.ForeColor = Color.Blue
                    Else
                        lblkamoku2.ForeColor = Color.Red
                    End If
                Case 3
                    lblkamoku3.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku3.ForeColor = Color.Blue
                    Else
                        lblkamoku3.ForeColor = Color.Red
                    End If
                Case 4
                    lblkamoku4.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku4.ForeColor = Color.Blue
                    Else
                        lblkamoku4.ForeColor = Color.Red
                    End If
                Case 5
                    lblkamoku5.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku5.ForeColor = Color.Blue
                    Else
                        lblkamoku5.ForeColor = Color.Red
                    End If
                Case 6
                    lblkamoku6.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku6.ForeColor = Color.Blue
                    Else
                        lblkamoku6.ForeColor = Color.Red
                    End If
                Case 7
                    lblkamoku7.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku7.ForeColor = Color.Blue
                    Else
                        lblkamoku7.ForeColor = Color.Red
                    End If
                Case 8
                    lblkamoku8.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku8.ForeColor = Color.Blue
                    Else
                        lblkamoku8.ForeColor = Color.Red
                    End If
                Case 9
                    lblkamoku9.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku9.ForeColor = Color.Blue
                    Else
                        lblkamoku9.ForeColor = Color.Red
                    End If
                Case 10
                    lblkamoku10.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku10.ForeColor = Color.Blue
                    Else
                        lblkamoku10.ForeColor = Color.Red
                    End If
                Case 11
                    lblkamoku11.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku11.ForeColor = Color.Blue
                    Else
                        lblkamoku11.ForeColor = Color.Red
                    End If
                Case 12
                    lblkamoku12.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku12.ForeColor = Color.Blue
                    Else
                        lblkamoku12.ForeColor = Color.Red
                    End If
                Case 13
                    lblkamoku13.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku13.ForeColor = Color.Blue
                    Else
                        lblkamoku13.ForeColor = Color.Red
                    End If
                Case 14
                    lblkamoku14.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku14.ForeColor = Color.Blue
                    Else
                        lblkamoku14.ForeColor = Color.Red
                    End If
                Case 15
                    lblkamoku15.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku15.ForeColor = Color.Blue
                    Else
                        lblkamoku15.ForeColor = Color.Red
                    End If

            End Select
        Next i
    End Sub

    Private Sub frmzansentaku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim processName As String
        Dim processes As Process()
        Dim w_kaishibi As String
        Dim w_kimatubi As String
        Dim sizea As Size


        processName = System.Diagnostics.Process.GetCurrentProcess.ProcessName
        processes = Process.GetProcessesByName(processName)
        ' The returned array includes this process, so an upper bound above 0 means at least two
        ' processes share the name. This new one then closes and ends the whole application.
        If UBound(processes) > 0 Then
            Me.Close()
            Me.Dispose()
            End
        End If
        ' The design-time client size is taken before maximizing and the maximized size after, and
        ' kakudai receives both pairs to rescale the controls.
        sizea = Me.ClientSize
        maeheight = sizea.Height
        maewidth = sizea.Width
        Me.WindowState = FormWindowState.Maximized

        sizea = Me.ClientSize
        goheight = sizea.Height
        gowidth = sizea.Width

        Me.Height = goheight
        Me.Width = gowidth
        Call DataTeigi.kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)
        Call DataTeigi.drvkakunin()

        ' The following loading calls keep a fixed order. kamokuzankousin runs after the
        ' kamokunyusen and siwakenyusen calls with 31, and hojozankousin after hojonyusen 31 and
        ' siwakenyusen 54, so new steps must not be placed between a load and its update.
        Call datanyusen(4, 0)

        ' The form starts in the "選択表示" mode with the account list at its first page;
        ' kamokunyusen(1,0,0) is called after the flag is set.
        DataTeigi.kamokuflag = 1
        DataTeigi.kamokuno = 1

        Call kamokunyusen(2, 0, 0)
        Call kamokunyusen(1, 0, 0)
        Call hojonyusen(0, 0, 0)

        Call kamokunyusen(31, 0, 0)
        Call siwakenyusen(31, 0)

        Call kamokuzankousin()

        Call hojonyusen(31, 0, 0)
        Call siwakenyusen(54, 0)

        Call hojozankousin()

        ' Trim(Str(...)) strips the leading space Str adds before the dates are converted for the
        ' title bar.
        w_kaishibi = gennentukihi(Trim(Str(kaidata.kaisihi)))
        w_kimatubi = gennentukihi(Trim(Str(kaidata.kimatuhi)))
        Me.Text = MyBase.Text & "・・・ 【会社名：　" & Trim(kaidata.shogo) & " 】" & _
                                  "（事業年度：　" & w_kaishibi & _
                                  "～" & w_kimatubi & "）"

        ' Giving focus to the account entry raises its GotFocus handler, which shows and fills the
        ' account list.
        Call suikamokunyu.Focus()
    End Sub

    ''' <summary>
    ''' End stops the application at once, with no further handlers or cleanup on this form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    Private Sub tukinyu_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles tukinyu.GotFocus
        Label6.Text = kaidata.kimatuhi
    End Sub

    Private Sub tukinyu_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tukinyu.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' A value of zero or below is the exit path: focus goes to Button1 instead of
                ' opening the dialog.
                If tukinyu.Value <= 0 Then
                    Me.Button1.Focus()
                    Exit Sub
                End If

                ' Above 13 the entry is rejected with a beep, and its text is replaced by
                ' characters 3 to 4 of kaisihi.
                If tukinyu.Value > 13 Then
                    Beep()
                    tukinyu.Text = Val(Mid(kaidata.kaisihi, 3, 2))
                End If

                tuki = Val(tukinyu.Value)

                ' kaisihi and kimatuhi are read as digit strings with the year in characters 1 to
                ' 2 and the month in 3 to 4. With start month 4 and end month 3, tuki 3 takes the
                ' end year, tuki 6 (at or after 4) the start year, and tuki 2 the end year.
                If tuki = Val(Mid(kaidata.kimatuhi, 3, 2)) Then
                    nen = Val(Mid(kaidata.kimatuhi, 1, 2))
                Else
                    If tuki >= Val(Mid(kaidata.kaisihi, 3, 2)) Then
                        nen = Val(Mid(kaidata.kaisihi, 1, 2))
                    Else
                        nen = Val(Mid(kaidata.kimatuhi, 1, 2))
                    End If
                End If

                ' The dialog opens only after nen and tuki are set. When it closes, focus goes
                ' back to account entry for the next query.
                My.Forms.frmzanhyouji.Owner = Me
                My.Forms.frmzanhyouji.ShowDialog()

                Call Me.suikamokunyu.Focus()

        End Select
    End Sub

    Private Sub suikamokunyu_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles suikamokunyu.GotFocus
        ' The list is redrawn at the current kamokuno, so returning to the field keeps the page
        ' last shown.
        kamokuhyou.Visible = True
        Select Case kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        Call hyousentaku(3, 0)
    End Sub

    Private Sub suikamokunyu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles suikamokunyu.KeyDown
        Dim w_suikamokucode As String = ""
        Dim i As Integer
        Select Case e.KeyCode
            Case Keys.F9
                ' F9 switches between the two display modes. The list is then rebuilt with
                ' kamokunyusen(1,0,0), the same call Load makes after setting kamokuflag, and
                ' restarts at item 1, since the old page may not exist in the new list.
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
            Case Keys.PageDown, Keys.PageUp
                Call hyousentaku(3, e.KeyCode)

            Case Keys.Enter
                w_suikamokucode = suikamokunyu.Value
                ' Val gives 0 for an empty or non-numeric entry, which is treated like 0: focus
                ' moves to Button1.
                If Val(w_suikamokucode) = 0 Then
                    Me.Button1.Focus()
                    Exit Sub
                End If

                flag = 0
                ' Linear search of kamoku(1 to 216) by code. The first match is copied to
                ' DataTeigi.suikamoku, and the shared flag records whether any match was found.
                For i = 1 To 216
                    If Val(w_suikamokucode) = kamoku(i).kamokucode Then
                        DataTeigi.suikamoku = kamoku(i)
                        flag = 1
                        Exit For
                    End If
                Next i

                ' An unknown code resets the entry to 0, clears the name, beeps and keeps focus
                ' here.
                If flag = 0 Then
                    suikamokunyu.Text = 0
                    suikamomei.Text = ""
                    Beep()
                    Exit Sub
                End If

                suikamomei.Text = DataTeigi.suikamoku.hyoukamomei
                ' The sub-account number is reset so an earlier choice does not carry over to the
                ' new account.
                DataTeigi.suikamoku.hojono = 0

                ' Only accounts with hojoflag 1 show the sub-account panel and move to its entry.
                ' Others hide it and go straight to month entry.
                If DataTeigi.suikamoku.hojoflag = 1 Then
                    Panel3.Visible = True
                    Label5.Visible = True
                    hojomei1.Visible = True
                    Call suihojonyu.Focus()
                Else
                    Panel3.Visible = False
                    hojomei1.Visible = False
                    Label5.Visible = False
                    Call tukinyu.Focus()
                End If

            Case Keys.Escape
                End
        End Select
    End Sub

    Private Sub suikamokunyu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles suikamokunyu.LostFocus
        kamokuhyou.Visible = False
    End Sub

    Private Sub suihojonyu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles suihojonyu.GotFocus
        kamokuhyou.Visible = True

        ' hojonyusen(1, code, 0) runs with the chosen account code before the list is drawn, and
        ' hojono 0 starts the list at its first page.
        Dim w_mokutekicode As Integer
        w_mokutekicode = Val(suikamokunyu.Value)
        Call hojonyusen(1, w_mokutekicode, 0)
        DataTeigi.hojono = 0
        Call hyousentaku(0, 0)

    End Sub

    Private Sub suihojonyu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles suihojonyu.KeyDown
        Select Case e.KeyCode
            ' Only paging keys are handled here; the chosen sub-account is read when the field
            ' loses focus.
            Case Keys.PageDown, Keys.PageUp
                Call hyousentaku(0, e.KeyCode)
        End Select
    End Sub

    Private Sub suihojonyu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles suihojonyu.LostFocus
        Dim w_code As String

        w_code = suihojonyu.Text

        ' Only numbers 1 to hojomax select a row; the name and hojono are then copied into
        ' suikamoku and hojorenban. Anything else clears the shown name, and suikamoku.hojono
        ' keeps the 0 set when the account was accepted.
        If Val(w_code) >= 1 And Val(w_code) <= DataTeigi.hojomax Then
            hojomei1.Text = DataTeigi.hyouhojo(Val(w_code)).hyouhomei
            suikamoku.hojomei = hyouhojo(Val(w_code)).hyouhomei
            suikamoku.hojono = hyouhojo(Val(w_code)).hojono
            hojorenban = DataTeigi.suikamoku.hojono
        Else
            hojomei1.Text = ""
        End If
        kamokuhyou.Visible = False
    End Sub

    Private Sub tukinyu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tukinyu.TextChanged

    End Sub
End Class
