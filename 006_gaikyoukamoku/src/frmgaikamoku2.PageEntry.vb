''' <summary>
''' Page 2 of the mapping: items 10 to 15, slots 28 to 45.
''' </summary>
Partial Public Class frmgaikamoku2

    ''' <summary>
    ''' The size before maximizing and the size after are both handed to kakudai, so the two reads
    ''' must sit on either side of the WindowState change. Swapping that order would give kakudai
    ''' two equal sizes.
    ''' </summary>
    Private Sub frmgaikamoku2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        maeheight = Me.ClientSize.Height
        maewidth = Me.ClientSize.Width
        Me.WindowState = FormWindowState.Maximized '（入力画面）を最大化する
        goheight = Me.ClientSize.Height
        gowidth = Me.ClientSize.Width
        Me.Height = goheight
        Me.Width = gowidth
        Call kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)
        ' gaikamokuokikae runs twice. The first call passes 0 and 0. The second passes 3 and
        ' gaikoumokuno, so gaikoumokuno must be set to 2 between the two calls.
        Call gaikamokuokikae(FlowLayoutPanel2, FlowLayoutPanel3, gaikoumoku, 0, 0, "") '科目名の設定
        gaikoumokuno = 2
        Call gaikamokuokikae(FlowLayoutPanel2, FlowLayoutPanel3, gaikoumoku, 3, gaikoumokuno, "") '科目表示
        ' Moving focus here fires the shared GotFocus handler below, which opens kamokuhyou and
        ' draws the title list as soon as the form appears.
        Me.karakamokunyu1.Focus()
    End Sub

    ''' <summary>
    ''' One handler serves all 54 from/to boxes, karakamokunyu1 to 27 and madekamokunyu1 to 27. It
    ''' shows the list and sets lblkamo from kamokuflag. Any kamokuflag other than 0 or 1 leaves the
    ''' label text as it was.
    ''' </summary>
    Private Sub karakamokunyu1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles karakamokunyu1.GotFocus, karakamokunyu2.GotFocus, karakamokunyu3.GotFocus, karakamokunyu4.GotFocus, karakamokunyu5.GotFocus, karakamokunyu6.GotFocus, karakamokunyu7.GotFocus, karakamokunyu8.GotFocus, karakamokunyu9.GotFocus, karakamokunyu10.GotFocus, karakamokunyu11.GotFocus, karakamokunyu12.GotFocus, karakamokunyu13.GotFocus, karakamokunyu14.GotFocus, karakamokunyu15.GotFocus, karakamokunyu16.GotFocus, karakamokunyu17.GotFocus, karakamokunyu18.GotFocus, karakamokunyu19.GotFocus, karakamokunyu20.GotFocus, karakamokunyu21.GotFocus, karakamokunyu22.GotFocus, karakamokunyu23.GotFocus, karakamokunyu24.GotFocus, karakamokunyu25.GotFocus, karakamokunyu26.GotFocus, karakamokunyu27.GotFocus, madekamokunyu1.GotFocus, madekamokunyu2.GotFocus, madekamokunyu3.GotFocus, madekamokunyu4.GotFocus, madekamokunyu5.GotFocus, madekamokunyu6.GotFocus, madekamokunyu7.GotFocus, madekamokunyu8.GotFocus, madekamokunyu9.GotFocus, madekamokunyu10.GotFocus, madekamokunyu11.GotFocus, madekamokunyu12.GotFocus, madekamokunyu13.GotFocus, madekamokunyu14.GotFocus, madekamokunyu15.GotFocus, madekamokunyu16.GotFocus, madekamokunyu17.GotFocus, madekamokunyu18.GotFocus, madekamokunyu19.GotFocus, madekamokunyu20.GotFocus, madekamokunyu21.GotFocus, madekamokunyu22.GotFocus, madekamokunyu23.GotFocus, madekamokunyu24.GotFocus, madekamokunyu25.GotFocus, madekamokunyu26.GotFocus, madekamokunyu27.GotFocus
        Me.kamokuhyou.Visible = True
        Select Case kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        ' With b = 0, hyousentaku does no paging. It redraws entries kamokuno to kamokuno + 14
        ' from hyoukamoku, blue where kakunin = 1 and red otherwise.
        Call hyousentaku(3, 0)
    End Sub

    Private Sub karakamokunyu1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles karakamokunyu1.KeyDown, karakamokunyu2.KeyDown, karakamokunyu3.KeyDown, karakamokunyu4.KeyDown, karakamokunyu5.KeyDown, karakamokunyu6.KeyDown, karakamokunyu7.KeyDown, karakamokunyu8.KeyDown, karakamokunyu9.KeyDown, karakamokunyu10.KeyDown, karakamokunyu11.KeyDown, karakamokunyu12.KeyDown, karakamokunyu13.KeyDown, karakamokunyu14.KeyDown, karakamokunyu15.KeyDown, karakamokunyu16.KeyDown, karakamokunyu17.KeyDown, karakamokunyu18.KeyDown, karakamokunyu19.KeyDown, karakamokunyu20.KeyDown, karakamokunyu21.KeyDown, karakamokunyu22.KeyDown, karakamokunyu23.KeyDown, karakamokunyu24.KeyDown, karakamokunyu25.KeyDown, karakamokunyu26.KeyDown, karakamokunyu27.KeyDown, madekamokunyu1.KeyDown, madekamokunyu2.KeyDown, madekamokunyu3.KeyDown, madekamokunyu4.KeyDown, madekamokunyu5.KeyDown, madekamokunyu6.KeyDown, madekamokunyu7.KeyDown, madekamokunyu8.KeyDown, madekamokunyu9.KeyDown, madekamokunyu10.KeyDown, madekamokunyu11.KeyDown, madekamokunyu12.KeyDown, madekamokunyu13.KeyDown, madekamokunyu14.KeyDown, madekamokunyu15.KeyDown, madekamokunyu16.KeyDown, madekamokunyu17.KeyDown, madekamokunyu18.KeyDown, madekamokunyu19.KeyDown, madekamokunyu20.KeyDown, madekamokunyu21.KeyDown, madekamokunyu22.KeyDown, madekamokunyu23.KeyDown, madekamokunyu24.KeyDown, madekamokunyu25.KeyDown, madekamokunyu26.KeyDown, madekamokunyu27.KeyDown
        ' F9 toggles kamokuflag only when it is 0 or 1, but the three calls after the toggle run
        ' either way.
        Select Case e.KeyCode
            Case Keys.F9
                '全ての科目表示か、選択済みのみかの切り替え
                Select Case kamokuflag
                    Case 0
                        kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                Call kamokunyusen(1, 0, 0)
                ' kamokuno is reset before the redraw, so the list restarts at entries 1 to 15
                ' after every toggle.
                kamokuno = 1
                Call hyousentaku(3, 0)
            Case Keys.Left, Keys.Right
                ' The raw key code is passed on, Left as 37 and Right as 39, the values
                ' hyousentaku checks. With kamokumax = 30, Right moves from 1 to 16, and a second
                ' Right only beeps.
                Call hyousentaku(3, e.KeyCode)
            Case Keys.Enter
                ' Every wired control is treated as a TextBox, and the box that had the key is
                ' passed on.
                Call gaikamokunyu(CType(sender, TextBox), FlowLayoutPanel3)
        End Select
    End Sub

    Private Sub karakamokunyu1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles karakamokunyu1.LostFocus, karakamokunyu2.LostFocus, karakamokunyu3.LostFocus, karakamokunyu4.LostFocus, karakamokunyu5.LostFocus, karakamokunyu6.LostFocus, karakamokunyu7.LostFocus, karakamokunyu8.LostFocus, karakamokunyu9.LostFocus, karakamokunyu10.LostFocus, karakamokunyu11.LostFocus, karakamokunyu12.LostFocus, karakamokunyu13.LostFocus, karakamokunyu14.LostFocus, karakamokunyu15.LostFocus, karakamokunyu16.LostFocus, karakamokunyu17.LostFocus, karakamokunyu18.LostFocus, karakamokunyu19.LostFocus, karakamokunyu20.LostFocus, karakamokunyu21.LostFocus, karakamokunyu22.LostFocus, karakamokunyu23.LostFocus, karakamokunyu24.LostFocus, karakamokunyu25.LostFocus, karakamokunyu26.LostFocus, karakamokunyu27.LostFocus, madekamokunyu1.LostFocus, madekamokunyu2.LostFocus, madekamokunyu3.LostFocus, madekamokunyu4.LostFocus, madekamokunyu5.LostFocus, madekamokunyu6.LostFocus, madekamokunyu7.LostFocus, madekamokunyu8.LostFocus, madekamokunyu9.LostFocus, madekamokunyu10.LostFocus, madekamokunyu11.LostFocus, madekamokunyu12.LostFocus, madekamokunyu13.LostFocus, madekamokunyu14.LostFocus, madekamokunyu15.LostFocus, madekamokunyu16.LostFocus, madekamokunyu17.LostFocus, madekamokunyu18.LostFocus, madekamokunyu19.LostFocus, madekamokunyu20.LostFocus, madekamokunyu21.LostFocus, madekamokunyu22.LostFocus, madekamokunyu23.LostFocus, madekamokunyu24.LostFocus, madekamokunyu25.LostFocus, madekamokunyu26.LostFocus, madekamokunyu27.LostFocus
        ' The list hides whenever any of the 54 boxes loses focus, including when a button is
        ' clicked.
        Me.kamokuhyou.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Page 1 is only hidden, so its Load does not run again to set the page.
        gaikoumokuno = 1
        Me.Close()
        frmgaikamoku1.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Unlike Button1, this leaves gaikoumokuno at 2 before the form is closed.
        Me.Close()
        frmgaikamoku3.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' gaikyounyusen must come first. End stops the program at once, so nothing placed after
        ' it, and no later form event code, gets a chance to run.
        Call gaikyounyusen(3, 0)
        End
    End Sub

End Class
