' Maintains the notes table of the financial statements: eighteen rows held in
' ksnyusen.tyuukidata, each with a print check box. At load the form refuses to run a second copy,
' then maximizes and rescales itself. It reads the ledger and definition files and copies each row
' into its controls through the okikae routines. Rows 1 to 8 carry a choice number typed in a
' kubunnyu box, which sentakuhyouji turns into the note text shown in the matching tyuukinyu box,
' while hyoujihelp lists the choices as long as the box has focus. Rows 9 to 18 carry an amount
' typed in tyuukinnyu1 to tyuukinnyu10, and Button1 calls kessannyusen(2) and hands over to
' frmhendou1.
Option Explicit On

Public Class frmkesan
    ''' <summary>
    ''' Copies the print flag of row i into check box Check i. Only a = 1 is handled, and an i
    ''' outside 1 to 18 changes nothing; the other okikae routines follow the same pattern for their
    ''' own controls.
    ''' </summary>
    Private Sub okikaecheck(ByVal a As Integer, ByVal i As Integer)
        Select Case a
            Case 1
                Select Case i
                    Case 1
                        Check1.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 2
                        Check2.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 3
                        Check3.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 4
                        Check4.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 5
                        Check5.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 6
                        Check6.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 7
                        Check7.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 8
                        Check8.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 9
                        Check9.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 10
                        Check10.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 11
                        Check11.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 12
                        Check12.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 13
                        Check13.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 14
                        Check14.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 15
                        Check15.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 16
                        Check16.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 17
                        Check17.Checked = ksnyusen.tyuukidata(i).insatukakunin
                    Case 18
                        Check18.Checked = ksnyusen.tyuukidata(i).insatukakunin
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Shows the amount of row i in box tyuukinnyu(i − 8), so row 9 fills tyuukinnyu1 and row 18
    ''' fills tyuukinnyu10. Rows 1 to 8 have no amount box and are ignored, as is any a other than
    ''' 1.
    ''' </summary>
    Private Sub okikaetyuukin(ByVal a As Integer, ByVal i As Integer)
        Select Case a
            Case 1
                Select Case i
                    Case 9
                        tyuukinnyu1.Text = ksnyusen.tyuukidata(i).kingaku
                    Case 10
                        tyuukinnyu2.Text = ksnyusen.tyuukidata(i).kingaku
                    Case 11
                        tyuukinnyu3.Text = ksnyusen.tyuukidata(i).kingaku
                    Case 12
                        tyuukinnyu4.Text = ksnyusen.tyuukidata(i).kingaku
                    Case 13
                        tyuukinnyu5.Text = ksnyusen.tyuukidata(i).kingaku
                    Case 14
                        tyuukinnyu6.Text = ksnyusen.tyuukidata(i).kingaku
                    Case 15
                        tyuukinnyu7.Text = ksnyusen.tyuukidata(i).kingaku
                    Case 16
                        tyuukinnyu8.Text = ksnyusen.tyuukidata(i).kingaku
                    Case 17
                        tyuukinnyu9.Text = ksnyusen.tyuukidata(i).kingaku
                    Case 18
                        tyuukinnyu10.Text = ksnyusen.tyuukidata(i).kingaku
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Shows the choice number of rows 1 to 8 in kubunnyu1 to kubunnyu8. Check1_Click also calls it
    ''' for rows 9 to 18, where it does nothing.
    ''' </summary>
    Private Sub okikaekubun(ByVal a As Integer, ByVal i As Integer)
        Select Case a
            Case 1
                Select Case i
                    Case 1
                        kubunnyu1.Text = ksnyusen.tyuukidata(i).sentakuban
                    Case 2
                        kubunnyu2.Text = ksnyusen.tyuukidata(i).sentakuban
                    Case 3
                        kubunnyu3.Text = ksnyusen.tyuukidata(i).sentakuban
                    Case 4
                        kubunnyu4.Text = ksnyusen.tyuukidata(i).sentakuban
                    Case 5
                        kubunnyu5.Text = ksnyusen.tyuukidata(i).sentakuban
                    Case 6
                        kubunnyu6.Text = ksnyusen.tyuukidata(i).sentakuban
                    Case 7
                        kubunnyu7.Text = ksnyusen.tyuukidata(i).sentakuban
                    Case 8
                        kubunnyu8.Text = ksnyusen.tyuukidata(i).sentakuban
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Shows the note text built by sentakuhyouji for rows 1 to 8 in tyuukinyu1 to tyuukinyu8. Like
    ''' okikaekubun, it ignores other rows and any a other than 1.
    ''' </summary>
    Private Sub okikaetyuuki(ByVal a As Integer, ByVal i As Integer)
        Select Case a
            Case 1
                Select Case i
                    Case 1
                        tyuukinyu1.Text = ksnyusen.tyuukidata(i).sentakumoji
                    Case 2
                        tyuukinyu2.Text = ksnyusen.tyuukidata(i).sentakumoji
                    Case 3
                        tyuukinyu3.Text = ksnyusen.tyuukidata(i).sentakumoji
                    Case 4
                        tyuukinyu4.Text = ksnyusen.tyuukidata(i).sentakumoji
                    Case 5
                        tyuukinyu5.Text = ksnyusen.tyuukidata(i).sentakumoji
                    Case 6
                        tyuukinyu6.Text = ksnyusen.tyuukidata(i).sentakumoji
                    Case 7
                        tyuukinyu7.Text = ksnyusen.tyuukidata(i).sentakumoji
                    Case 8
                        tyuukinyu8.Text = ksnyusen.tyuukidata(i).sentakumoji
                End Select
        End Select
    End Sub


    Private Sub frmkesan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim a As String
        Dim b As String
        Dim prcname As String
        Dim processes() As System.Diagnostics.Process
        prcname = System.Diagnostics.Process.GetCurrentProcess.ProcessName
        processes = System.Diagnostics.Process.GetProcessesByName(prcname)
        ' UBound gives the highest index, so a value above 0 means at least two processes share
        ' this program's name. Another copy is then already open, and this one closes and ends
        ' before reading any files.
        If UBound(processes) > 0 Then
            Me.Close()
            Me.Dispose()
            End
        End If

        ' The client size before maximizing is kept so that kakudai receives both the old and the
        ' new width and height.
        maeheight = Me.ClientSize.Height
        maewidth = Me.ClientSize.Width

        Me.WindowState = FormWindowState.Maximized
        ' Width and height are read again after maximizing and then written back to the form's
        ' outer size.
        goheight = Me.ClientSize.Height
        gowidth = Me.ClientSize.Width
        Me.Height = goheight
        Me.Width = gowidth
        Call kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)

        Call drvkakunin()


        Call Snyusen.datanyusen(4, 0)        '全データ読込
        Call Snyusen.kamokunyusen(2, 0, 0)   '決算書用科目ファイル読込
        Call Snyusen.kamokunyusen(1, 0, 0)   '決算書用細目ファイル読込
        Call Snyusen.hojonyusen(0, 0, 0)
        Call Snyusen.kamokunyusen(31, 0, 0)  'ワーク科目ファイル読込
        Call Snyusen.siwakenyusen(31, 0)     '仕訳ファイル読込
        ' The account balance recalculation runs after the work account and journal reads above
        ' it, and the sub-account recalculation after the work sub-account and temporary journal
        ' reads; keep each recalculation behind the reads it follows.
        Call kzankeisan.kamokuzankousin()    '科目残 再計算
        Call Snyusen.hojonyusen(31, 0, 0)    'ワーク補助科目ファイル読込
        Call Snyusen.siwakenyusen(54, 0)     '一時仕訳ファイルの読込
        Call kzankeisan.hojozankousin()      '補助残 再計算


        ' Called with 0 only after all ledger files are read and both balances recalculated, and
        ' before the two definition files below are read.
        Call teigikesan.kesandataokikae(0)


        Call ksnyusen.kessannyusen(0) '決算書用定義ファイルの読込

        Call ksnyusen.kessannyusen(1) '注記用定義ファイルの読込

        ' Every row gets its check box; rows 9 to 18 then get their amount box, and rows 1 to 8
        ' get their choice number and note text, matching the ranges each okikae routine accepts.
        For i As Integer = 1 To 18
            Call okikaecheck(1, i) 'チェックボックス
            Select Case i
                Case 9 To 18
                    Call okikaetyuukin(1, i)  '注記用金額
                Case Else
                    Call okikaekubun(1, i)    '注記区分
                    Call okikaetyuuki(1, i)   '注記名称文字
            End Select
        Next

        taisyakuflag = 0  '時の選択処理1:旧B/S　2:新貸借対照表(2002/7以降)
        hyoushogo.Text = "商号： " & Trim(kaidata.shogo)
        ' Str puts a leading space before a non-negative number, so Trim strips it before the
        ' start and end dates are passed to gennentukihi.
        a = gennentukihi(Trim(Str(kaidata.kaisihi)))
        b = gennentukihi(Trim(Str(kaidata.kimatuhi)))
        hyoujinendo1.Text = "自：" & a
        hyoujinendo2.Text = "至：" & b

        kesandata.genyokinkubun = 2

        Check1.Focus()
    End Sub
    ''' <summary>
    ''' Fills the eight help labels with the numbered choices for note row a. Rows 1 and 2 share one
    ''' list, and row 3 lists the same methods in another order; rows 4 and 5 share two choices, and
    ''' unused labels are blanked. For any other a the labels keep their previous text, and the
    ''' numbers shown here must match the ones sentakuhyouji decodes.
    ''' </summary>
    Private Sub hyoujihelp(ByVal a As Integer)
        Select Case a '選択情報表示
            Case 1, 2
                lblsen1.Text = "１．移動平均法"
                lblsen2.Text = "２．先入先出法"
                lblsen3.Text = "３．後入先出法"
                lblsen4.Text = "４．最終仕入原価法"
                lblsen5.Text = "５．総平均法"
                lblsen6.Text = "６．売価還元法"
                lblsen7.Text = "７．個別法"
                lblsen8.Text = ""
            Case 3
                lblsen1.Text = "１．最終仕入原価法"
                lblsen2.Text = "２．先入先出法"
                lblsen3.Text = "３．後入先出法"
                lblsen4.Text = "４．移動平均法"
                lblsen5.Text = "５．総平均法"
                lblsen6.Text = "６．売価還元法"
                lblsen7.Text = "７．個別法"
                lblsen8.Text = ""
            Case 4, 5
                lblsen1.Text = "１．定率法"
                lblsen2.Text = "２．定額法"
                lblsen3.Text = ""
                lblsen4.Text = ""
                lblsen5.Text = ""
                lblsen6.Text = ""
                lblsen7.Text = ""
                lblsen8.Text = ""
            Case 6
                lblsen1.Text = "１．法定繰入率"
                lblsen2.Text = ""
                lblsen3.Text = ""
                lblsen4.Text = ""
                lblsen5.Text = ""
                lblsen6.Text = ""
                lblsen7.Text = ""
                lblsen8.Text = ""
            Case 7
                lblsen1.Text = "１．通常の賃貸借取引"
                lblsen2.Text = ""
                lblsen3.Text = ""
                lblsen4.Text = ""
                lblsen5.Text = ""
                lblsen6.Text = ""
                lblsen7.Text = ""
                lblsen8.Text = ""
            Case 8
                lblsen1.Text = "１．税込方式"
                lblsen2.Text = "２．税抜方式"
                lblsen3.Text = ""
                lblsen4.Text = ""
                lblsen5.Text = ""
                lblsen6.Text = ""
                lblsen7.Text = ""
                lblsen8.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Turns a row number a and a choice number b into the sentence printed in the note. A b of 0
    ''' gives an empty string at once; otherwise the lists mirror hyoujihelp, so row 1 with b = 1
    ''' gives 移動平均法による原価法 while row 3 with b = 1 gives 最終仕入原価法による原価法. A choice with no text for that
    ''' row, or a row outside 1 to 8, also returns an empty string.
    ''' </summary>
    Private Function sentakuhyouji(ByVal a As Integer, ByVal b As Integer) As String
        sentakuhyouji = ""
        If b <> 0 Then
            Select Case a
                Case 1, 2
                    Select Case b
                        Case 1
                            sentakuhyouji = "移動平均法による原価法"
                        Case 2
                            sentakuhyouji = "先入先出法による原価法"
                        Case 3
                            sentakuhyouji = "後入先出法による原価法"
                        Case 4
                            sentakuhyouji = "最終仕入原価法による原価法"
                        Case 5
                            sentakuhyouji = "総平均法による原価法"
                        Case 6
                            sentakuhyouji = "売価還元法による原価法"
                        Case 7
                            sentakuhyouji = "個別法による原価法"
                        Case Else
                            sentakuhyouji = ""
                    End Select
                ' Row 3 swaps choices 1 and 4 compared with rows 1 and 2, as its help list does.
                Case 3
                    Select Case b
                        Case 1
                            sentakuhyouji = "最終仕入原価法による原価法"
                        Case 2
                            sentakuhyouji = "先入先出法による原価法"
                        Case 3
                            sentakuhyouji = "後入先出法による原価法"
                        Case 4
                            sentakuhyouji = "移動平均法による原価法"
                        Case 5
                            sentakuhyouji = "総平均法による原価法"
                        Case 6
                            sentakuhyouji = "売価還元法による原価法"
                        Case 7
                            sentakuhyouji = "個別法による原価法"
                        Case Else
                            sentakuhyouji = ""
                    End Select
                Case 4
                    Select Case b
                        Case 1
                            sentakuhyouji = "法人税法の規定による定率法"
                        Case 2
                            sentakuhyouji = "法人税法の規定による定額法"
                        Case 3
                            sentakuhyouji = ""
                        Case 4
                            sentakuhyouji = ""
                        Case 5
                            sentakuhyouji = ""
                        Case 6
                            sentakuhyouji = ""
                        Case 7
                            sentakuhyouji = ""
                        Case Else
                            sentakuhyouji = ""
                    End Select
                Case 5
                    Select Case b
                        Case 1
                            sentakuhyouji = "法人税法の規定による定率法"
                        Case 2
                            sentakuhyouji = "法人税法の規定による定額法"
                        Case 3
                            sentakuhyouji = ""
                        Case 4
                            sentakuhyouji = ""
                        Case 5
                            sentakuhyouji = ""
                        Case 6
                            sentakuhyouji = ""
                        Case 7
                            sentakuhyouji = ""
                        Case Else
                            sentakuhyouji = ""
                    End Select
                ' Rows 6 and 7 offer only choice 1; any other number yields an empty note.
                Case 6
                    Select Case b
                        Case 1
                            sentakuhyouji = "債権の貸倒れによる損失に備えるため、一般債権について法人税法の規定による法定繰入率により計上"
                        Case 2
                            sentakuhyouji = ""
                        Case 3
                            sentakuhyouji = ""
                        Case 4
                            sentakuhyouji = ""
                        Case 5
                            sentakuhyouji = ""
                        Case 6
                            sentakuhyouji = ""
                        Case 7
                            sentakuhyouji = ""
                        Case Else
                            sentakuhyouji = ""
                    End Select
                Case 7
                    Select Case b
                        Case 1
                            sentakuhyouji = "通常の賃貸借取引に係る方法に準じた会計処理による"
                        Case 2
                            sentakuhyouji = ""
                        Case 3
                            sentakuhyouji = ""
                        Case 4
                            sentakuhyouji = ""
                        Case 5
                            sentakuhyouji = ""
                        Case 6
                            sentakuhyouji = ""
                        Case 7
                            sentakuhyouji = ""
                        Case Else
                            sentakuhyouji = ""
                    End Select
                Case 8
                    Select Case b
                        Case 1
                            sentakuhyouji = "税込経理方式による"
                        Case 2
                            sentakuhyouji = "税抜経理方式による"
                        Case 3
                            sentakuhyouji = ""
                        Case 4
                            sentakuhyouji = ""
                        Case 5
                            sentakuhyouji = ""
                        Case 6
                            sentakuhyouji = ""
                        Case 7
                            sentakuhyouji = ""
                        Case Else
                            sentakuhyouji = ""
                    End Select
                Case Else
                    sentakuhyouji = ""
            End Select
        End If
    End Function
    ''' <summary>
    ''' The row comes from the digits after kubunnyu in the control's name, so kubunnyu3 shows the
    ''' choices for row 3; renaming a box breaks this mapping.
    ''' </summary>
    Private Sub kubunnyu1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kubunnyu8.GotFocus, kubunnyu7.GotFocus, kubunnyu6.GotFocus, kubunnyu5.GotFocus, kubunnyu4.GotFocus, kubunnyu3.GotFocus, kubunnyu2.GotFocus, kubunnyu1.GotFocus
        Dim a As Integer
        Dim b As String
        Dim c As TextBox
        c = sender
        b = Trim(c.Name.Replace("kubunnyu", ""))
        a = Val(b)

        ' The help panel stays visible until a kubunnyu box loses focus, which hides it again.
        FlowLayoutPanel2.Visible = True

        Call hyoujihelp(Val(b))
    End Sub
    Private Sub kubunnyu1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kubunnyu8.LostFocus, kubunnyu7.LostFocus, kubunnyu6.LostFocus, kubunnyu5.LostFocus, kubunnyu4.LostFocus, kubunnyu3.LostFocus, kubunnyu2.LostFocus, kubunnyu1.LostFocus
        Dim a As Integer
        Dim b As String
        Dim c As TextBox
        c = sender
        b = Trim(c.Name.Replace("kubunnyu", ""))
        a = Val(b)

        ' The typed number (0 for a blank box) is stored first and the note text is rebuilt from
        ' it. A number with no entry in sentakuhyouji leaves the text empty.
        ksnyusen.tyuukidata(a).sentakuban = Val(c.Text)
        ksnyusen.tyuukidata(a).sentakumoji = sentakuhyouji(a, ksnyusen.tyuukidata(a).sentakuban)

        ' Only the note text box is refreshed, and the kubunnyu box keeps the text as typed. For
        ' example, typing 2 in row 4 stores 2 and shows 法人税法の規定による定額法, while typing 9 there stores
        ' 9 and shows an empty note. The print flag is not changed here.
        Call okikaetyuuki(1, a)

        FlowLayoutPanel2.Visible = False
    End Sub

    ''' <summary>
    ''' kessannyusen(2) is called on the shared tyuukidata before this form is hidden. The form is
    ''' only hidden, not closed, so its controls and data stay in memory while frmhendou1 is shown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call ksnyusen.kessannyusen(2)

        '注記表子印画面へ
        Me.Visible = False

        frmhendou1.Show()
        frmhendou1.hendounyu1.Focus()

    End Sub

    ''' <summary>
    ''' End stops the program at once, without the kessannyusen(2) call that Button1 makes.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    ''' <summary>
    ''' The row comes from the digits after Check in the name, so Check12 is row 12. Checking a row
    ''' that has no choice selects choice 1 by default, while unchecking clears both the choice and
    ''' the text, so a row's choice never survives being unchecked.
    ''' </summary>
    Private Sub Check1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check9.Click, Check8.Click, Check7.Click, Check6.Click, Check5.Click, Check4.Click, Check3.Click, Check2.Click, Check18.Click, Check17.Click, Check16.Click, Check15.Click, Check14.Click, Check13.Click, Check12.Click, Check11.Click, Check10.Click, Check1.Click
        Dim a As Integer
        Dim b As String
        Dim c As CheckBox
        c = sender
        b = Trim(c.Name.Replace("Check", ""))
        a = Val(b)

        ksnyusen.tyuukidata(a).insatukakunin = c.Checked

        ' For rows 9 to 18 sentakuhyouji has no entries, so the number becomes 1 but the text
        ' stays empty.
        If ksnyusen.tyuukidata(a).insatukakunin And ksnyusen.tyuukidata(a).sentakuban = 0 Then
            ksnyusen.tyuukidata(a).sentakuban = 1
            ksnyusen.tyuukidata(a).sentakumoji = sentakuhyouji(a, ksnyusen.tyuukidata(a).sentakuban)
        End If

        If Not ksnyusen.tyuukidata(a).insatukakunin Then
            ksnyusen.tyuukidata(a).sentakuban = "0"
            ksnyusen.tyuukidata(a).sentakumoji = ""
        End If
        ' These two refreshes change nothing for rows 9 to 18, whose amount box is left as it is.
        Call okikaekubun(1, a)
        Call okikaetyuuki(1, a) '注記名称文字

    End Sub


    ''' <summary>
    ''' The box number is parsed from the name as in the other handlers; nothing else happens when
    ''' an amount box gets focus.
    ''' </summary>
    Private Sub tyuukinnyu1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tyuukinnyu9.GotFocus, tyuukinnyu8.GotFocus, tyuukinnyu7.GotFocus, tyuukinnyu6.GotFocus, tyuukinnyu5.GotFocus, tyuukinnyu4.GotFocus, tyuukinnyu3.GotFocus, tyuukinnyu2.GotFocus, tyuukinnyu10.GotFocus, tyuukinnyu1.GotFocus
        Dim a As Integer
        Dim b As String
        Dim c As TextBox
        c = sender
        b = Trim(c.Name.Replace("tyuukinnyu", ""))
        a = Val(b)
    End Sub
    Private Sub tyuukinnyu1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tyuukinnyu9.LostFocus, tyuukinnyu8.LostFocus, tyuukinnyu7.LostFocus, tyuukinnyu6.LostFocus, tyuukinnyu5.LostFocus, tyuukinnyu4.LostFocus, tyuukinnyu3.LostFocus, tyuukinnyu2.LostFocus, tyuukinnyu10.LostFocus, tyuukinnyu1.LostFocus
        Dim a As Integer
        Dim b As String
        Dim c As TextBox
        c = sender
        b = Trim(c.Name.Replace("tyuukinnyu", ""))
        a = Val(b)

        Dim wk As String
        wk = c.Text
        ' Adding 8 maps the box back to its row, the inverse of okikaetyuukin, so tyuukinnyu3
        ' stores into row 11. Commas are removed because Val stops at the first character it
        ' cannot read: 1,234,000 becomes 1234000 rather than 1. A blank box stores 0, and the box
        ' text itself is not rewritten.
        ksnyusen.tyuukidata(a + 8).kingaku = Val(wk.Replace(",", ""))
    End Sub

    Private Sub Button1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Enter

    End Sub
End Class
