' Prints or previews a month-by-month bar chart that compares three periods (current, previous and
' the one before) for one account or a pair of accounts. On load the form stops if another process
' with the same name is running. It then maximizes and rescales its controls, reads masters and
' balances through Snyusen and kzankeisan, and fills the header labels from DataTeigi.kaidata. The
' two account boxes show a 15-row lookup list: hyousentaku fills DataTeigi.dummyhyouji and
' hyoujikoumoku copies it to the labels. On Enter, the typed code is resolved into
' teigigurafu.kode1 and kode2. The print and preview buttons call teigigurafu.gurahudatayomi
' before handing CsmDocument1 to a dialog, and PrintPage draws from teigigurafu and DataTeigi,
' which hold almost all shared state.
Imports CsmCtl
Imports System.Drawing.Printing
Public Class frmprngurafu
    ''' <summary>
    ''' Fills the 15 lookup rows for one of five lists chosen by zz (0 to 4), pages by 15 on Down or
    ''' Up, then redraws the labels. Any other keycode, such as the 0 the account handlers pass,
    ''' only redraws from the current position. A page move beeps instead of moving when it would
    ''' leave the list. Only case 3 writes dummyhyouji(i).iro; the other cases keep whatever colour
    ''' flag an earlier call left there.
    ''' </summary>
    Sub hyousentaku(ByVal zz As Integer, ByVal keycode As Integer)
        Dim w_mei As String
        Dim i As Integer
        Select Case zz
            Case 0
                lblhyoudai.Text = "補　助"
                Select Case keycode
                    Case Keys.Down
                        ' Lists 0 to 2 keep a zero-based offset: row i shows entry offset + i.
                        ' Example with hojono 0 and hojomax 20: Down gives 15 because 15 < 20, and
                        ' rows show 16 to 30, with rows for 21 to 30 blanked. A second Down tests
                        ' 30 < 20 and beeps.
                        If DataTeigi.hojono + 15 < DataTeigi.hojomax Then
                            DataTeigi.hojono = DataTeigi.hojono + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Up
                        If DataTeigi.hojono - 15 >= 0 Then
                            DataTeigi.hojono = DataTeigi.hojono - 15
                        Else
                            Beep()
                        End If
                End Select
                ' Rows past the maximum get 10 spaces so that a short last page clears the text
                ' left by the previous page.
                For i = 1 To 15
                    If DataTeigi.hojono + i > DataTeigi.hojomax Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        ' The entry is read back from DataTeigi.AuxiliaryBuffer after this call, and its
                        ' name is cut to 10 characters.
                        Snyusen.hojonyusen(3, DataTeigi.hojono + i, DataTeigi.tuki)
                        w_mei = Mid(DataTeigi.AuxiliaryBuffer.mei, 1, 10)
                        ' Str puts a leading space before a non-negative number, so row text reads
                        ' like " 16(kana):name" with the name cut to 10 characters.
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.hojono + i) + "(" + DataTeigi.AuxiliaryBuffer.senkana + "):" + w_mei
                    End If
                Next
                hyoujikoumoku()
            ' Same paging as case 0, but the entry comes from Snyusen.aitesakinyusen into
            ' DataTeigi.dummyaitesaki, and the third argument is 0 rather than the month.
            ' lblkirikae is set only here and in case 2, so in the other cases it keeps its last
            ' text.
            Case 1
                '相手先　呼出し
                lblhyoudai.Text = "相手先"
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case keycode
                    Case Keys.Down
                        If DataTeigi.aitesakino + 15 < DataTeigi.aitesakimax Then
                            DataTeigi.aitesakino = DataTeigi.aitesakino + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Up
                        If DataTeigi.aitesakino - 15 >= 0 Then
                            DataTeigi.aitesakino = DataTeigi.aitesakino - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    If DataTeigi.aitesakino + i > DataTeigi.aitesakimax Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        ' Each visible row causes one read call, so a page redraw makes up to 15
                        ' calls.
                        Snyusen.aitesakinyusen(3, DataTeigi.aitesakino + i, 0)
                        w_mei = Mid(DataTeigi.dummyaitesaki.mei, 1, 10)
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.aitesakino + i) + "(" + DataTeigi.dummyaitesaki.senkana + "):" + w_mei
                    End If
                Next
                hyoujikoumoku()
            ' Works like case 1, but reads through Snyusen.tekiyounyusen and takes the name and
            ' kana from DataTeigi.DescriptionBuffer.
            Case 2
                '摘要呼出し
                lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case keycode
                    Case Keys.Down
                        If DataTeigi.tekiyouno + 15 < DataTeigi.tekiyoumax Then
                            DataTeigi.tekiyouno = DataTeigi.tekiyouno + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Up
                        If DataTeigi.tekiyouno - 15 >= 0 Then
                            DataTeigi.tekiyouno = DataTeigi.tekiyouno - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    If DataTeigi.tekiyouno + i > DataTeigi.tekiyoumax Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        Snyusen.tekiyounyusen(3, DataTeigi.tekiyouno + i, 0)
                        w_mei = Mid(DataTeigi.DescriptionBuffer.mei, 1, 10)
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.tekiyouno + i) + "(" + DataTeigi.DescriptionBuffer.senkana + "):" + w_mei
                    End If
                Next
                hyoujikoumoku()
            ' Unlike lists 0 to 2, the account list is one-based: kamokuno is the index of the
            ' first row, row i shows hyoukamoku(kamokuno + i - 1), and the limit tests use <= and
            ' >= 1. Example with kamokumax 40: starting at 1, Down gives 16 and then 31, showing
            ' 31 to 45 with rows 41 to 45 blank. The next Down tests 46 <= 40 and beeps.
            Case 3
                '科目呼出し
                lblhyoudai.Text = "勘定科目"
                Select Case keycode
                    Case Keys.Down
                        If DataTeigi.kamokuno + 15 <= DataTeigi.kamokumax Then
                            DataTeigi.kamokuno = DataTeigi.kamokuno + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Up
                        If DataTeigi.kamokuno - 15 >= 1 Then
                            DataTeigi.kamokuno = DataTeigi.kamokuno - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    If DataTeigi.kamokuno + i - 1 > DataTeigi.kamokumax Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        ' kakunin = 1 sets iro to 1, which hyoujikoumoku shows in blue; any other
                        ' value is shown in red.
                        If DataTeigi.hyoukamoku(DataTeigi.kamokuno + i - 1).kakunin = 1 Then
                            DataTeigi.dummyhyouji(i).iro = 1
                        Else
                            DataTeigi.dummyhyouji(i).iro = 0
                        End If
                        w_mei = DataTeigi.hyoukamoku(DataTeigi.kamokuno + i - 1).hyoukamomei
                        ' The row shows kamokucode from the hyoukamoku entry, not its index,
                        ' followed by hyoukamomei uncut.
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.hyoukamoku(DataTeigi.kamokuno + i - 1).kamokucode) + ":" + w_mei
                    End If
                Next
                hyoujikoumoku()
            ' Tax categories use the same one-based paging as accounts, but the last index is the
            ' fixed 23 rather than a max field. From 1, Down moves to 16 (rows 16 to 23, the rest
            ' blank), and a further Down beeps because 31 > 23.
            Case 4
                lblhyoudai.Text = "消費税区分"
                Select Case keycode
                    Case Keys.Down
                        If DataTeigi.shouhino + 15 <= 23 Then
                            DataTeigi.shouhino = DataTeigi.shouhino + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Up
                        If DataTeigi.shouhino - 15 >= 1 Then
                            DataTeigi.shouhino = DataTeigi.shouhino - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    If DataTeigi.shouhino + i - 1 > 23 Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        w_mei = DataTeigi.shouhizeikubun(DataTeigi.shouhino + i - 1).shouhimei
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.shouhizeikubun(DataTeigi.shouhino + i - 1).shouhino) + ":" + w_mei
                    End If
                Next
                hyoujikoumoku()
        End Select
    End Sub
    ''' <summary>
    ''' Copies the 15 rows of DataTeigi.dummyhyouji into lblkamoku1 to lblkamoku15, so row i always
    ''' goes to the label with the same number. An iro of 1 gives blue text and every other value
    ''' gives red.
    ''' </summary>
    Sub hyoujikoumoku()
        Dim i As Integer
        For i = 1 To 15
            Select Case i
                Case 1
                    lblkamoku1.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku1.ForeColor = Color.Blue
                    Else
                        lblkamoku1.ForeColor = Color.Red
                    End If
                Case 2
                    lblkamoku2.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku2.ForeColor = Color.Blue
                    Else
                        lblkamoku2.ForeColor = Color.Red
                    End If
                Case 3
                    lblkamoku3.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku3.ForeColor = Color.Blue
                    Else
                        lblkamoku3.ForeColor = Color.Red
                    End If
                Case 4
                    lblkamoku4.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku4.ForeColor = Color.Blue
                    Else
                        lblkamoku4.ForeColor = Color.Red
                    End If
                Case 5
                    lblkamoku5.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku5.ForeColor = Color.Blue
                    Else
                        lblkamoku5.ForeColor = Color.Red
                    End If
                Case 6
                    lblkamoku6.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku6.ForeColor = Color.Blue
                    Else
                        lblkamoku6.ForeColor = Color.Red
                    End If
                Case 7
                    lblkamoku7.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku7.ForeColor = Color.Blue
                    Else
                        lblkamoku7.ForeColor = Color.Red
                    End If
                Case 8
                    lblkamoku8.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku8.ForeColor = Color.Blue
                    Else
                        lblkamoku8.ForeColor = Color.Red
                    End If
                Case 9
                    lblkamoku9.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku9.ForeColor = Color.Blue
                    Else
                        lblkamoku9.ForeColor = Color.Red
                    End If
                Case 10
                    lblkamoku10.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku10.ForeColor = Color.Blue
                    Else
                        lblkamoku10.ForeColor = Color.Red
                    End If
                Case 11
                    lblkamoku11.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku11.ForeColor = Color.Blue
                    Else
                        lblkamoku11.ForeColor = Color.Red
                    End If
                Case 12
                    lblkamoku12.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku12.ForeColor = Color.Blue
                    Else
                        lblkamoku12.ForeColor = Color.Red
                    End If
                Case 13
                    lblkamoku13.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku13.ForeColor = Color.Blue
                    Else
                        lblkamoku13.ForeColor = Color.Red
                    End If
                Case 14
                    lblkamoku14.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku14.ForeColor = Color.Blue
                    Else
                        lblkamoku14.ForeColor = Color.Red
                    End If
                Case 15
                    lblkamoku15.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku15.ForeColor = Color.Blue
                    Else
                        lblkamoku15.ForeColor = Color.Red
                    End If
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Startup order matters here: the instance check comes first, then the window sizing, then the
    ''' data loads, and only then the header labels that read DataTeigi.kaidata, which the loads
    ''' fill.
    ''' </summary>
    Private Sub frmprngurafu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim processName As String
        Dim objProcesses() As Process
        processName = Diagnostics.Process.GetCurrentProcess().ProcessName
        objProcesses = System.Diagnostics.Process.GetProcessesByName(processName)
        ' GetProcessesByName includes this process, so a UBound of 0 means it is alone. Any higher
        ' value means a second copy, and End stops the whole program before any data is read.
        If UBound(objProcesses) > 0 Then
            '二重起動のため終了します 
            Me.Close()
            Me.Dispose()
            End
        End If
        ' The client size is recorded before and after maximizing. DataTeigi.kakudai gets both
        ' pairs along with the form, so it can scale the controls from the design size to the
        ' screen size.
        DataTeigi.maeheight = Me.ClientSize.Height
        DataTeigi.maewidth = Me.ClientSize.Width
        Me.WindowState = FormWindowState.Maximized
        '２　現在の画面の大きさを求める
        DataTeigi.goheight = Me.ClientSize.Height
        DataTeigi.gowidth = Me.ClientSize.Width
        ''現在の画面の高さを現在の高さに設定
        Me.Height = DataTeigi.goheight
        ''現在の画面の幅を現在の幅に設定
        Me.Width = DataTeigi.gowidth
        DataTeigi.kakudai(Me, DataTeigi.maewidth, DataTeigi.maeheight, DataTeigi.gowidth, DataTeigi.goheight, 0.0)
        '３　現在のドライブが有るか調べる
        DataTeigi.drvkakunin()
        ' The load sequence runs Snyusen reads, then kzankeisan.kamokuzankousin after the account
        ' and journal reads with first argument 31, then kzankeisan.hojozankousin after the
        ' auxiliary read with 31 and the journal read with 54. Keep the updates after the reads
        ' that come just before them.
        Snyusen.datanyusen(4, 0)
        Snyusen.datanyusen(1, 0)
        Snyusen.datanyusen(2, 0)
        Snyusen.kamokunyusen(2, 0, 0)
        '科目マスターを呼び出す
        Snyusen.kamokunyusen(1, 0, 0)
        '補助残高の読み込み
        Snyusen.hojonyusen(0, 0, 0)
        Snyusen.kamokunyusen(31, 0, 0)
        Snyusen.siwakenyusen(31, 0)
        kzankeisan.kamokuzankousin()
        Snyusen.hojonyusen(31, 0, 0)
        Snyusen.siwakenyusen(54, 0)
        kzankeisan.hojozankousin()
        ' The account master is read again after kamokuflag becomes 1. This is the same
        ' flag-then-reload order the F9 handler uses, so the list starts in the mode whose label
        ' text is the one shown for flag 1.
        DataTeigi.kamokuflag = 1
        Snyusen.kamokunyusen(1, 0, 0)
        ' The sole-proprietor menu starts prngurafu.exe 4.
        If Trim(Command()) = "4" Then DataTeigi.kata = 3
        ' kata = 3 switches the header between daihyousha and shogo; PrintPage makes the same
        ' choice for the printed title.
        If DataTeigi.kata = 3 Then
            Me.hyoushogo.Text = "個人名： " + Trim(DataTeigi.kaidata.daihyousha)
        Else
            Me.hyoushogo.Text = "商号： " + Trim(DataTeigi.kaidata.shogo)
        End If
        Dim gannen As String
        Dim makkihi As String
        ' The start and end values of kaidata go through DataTeigi.gennentukihi as trimmed
        ' strings, and hyoujinendo shows them as a from-to range.
        gannen = DataTeigi.gennentukihi(Trim(Str(DataTeigi.kaidata.kaisihi)))
        makkihi = DataTeigi.gennentukihi(Trim(Str(DataTeigi.kaidata.kimatuhi)))
        Me.hyoujinendo.Text = "自：" + gannen + "-至：" + makkihi
        ' Both code boxes start at 0 and both name labels start empty, so nothing is resolved
        ' until Enter is pressed in a box.
        kamokunyu1.Text = 0
        kamokunyu2.Text = 0
        kamokumei1.Text = ""
        kamokumei2.Text = ""
    End Sub
    ''' <summary>
    ''' Only Enter is handled. Typing a value without pressing Enter leaves DataTeigi.tuki and
    ''' DataTeigi.nen unchanged for printing.
    ''' </summary>
    Private Sub tukinyu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tukinyu.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' A value of 0 or less skips the month setting and jumps to the print button, so
                ' the month from the last Enter is used.
                If tukinyu.Value <= 0 Then
                    Button1.Focus()
                Else
                    ' 13 is kept as entered, and PrintPage treats it as a special case. Anything
                    ' above 13 is replaced by characters 3 to 4 of kimatuhi.
                    If tukinyu.Value > 13 Then
                        tukinyu.Value = Val(Mid(DataTeigi.kaidata.kimatuhi, 3, 2))
                    End If
                    DataTeigi.tuki = tukinyu.Value
                    ' The period's start and end values are read as two-character fields: year in
                    ' characters 1 to 2 and month in characters 3 to 4. A month at or after the
                    ' start month takes the start year, and an earlier month takes the end year.
                    ' Example: a start whose month field is 04 puts months 4 to 13 in the start
                    ' year and months 1 to 3 in the year taken from kimatuhi.
                    If DataTeigi.tuki >= Val(Mid(DataTeigi.kaidata.kaisihi, 3, 2)) Then
                        DataTeigi.nen = Val(Mid(DataTeigi.kaidata.kaisihi, 1, 2))
                    Else
                        DataTeigi.nen = Val(Mid(DataTeigi.kaidata.kimatuhi, 1, 2))
                    End If
                End If
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Shared by both code boxes. Gaining focus shows the list, sets the label to match kamokuflag,
    ''' re-reads the account master, and redraws from the first row. Keycode 0 matches neither Down
    ''' nor Up, so no paging happens.
    ''' </summary>
    Private Sub kamokunyu1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kamokunyu1.GotFocus, kamokunyu2.GotFocus
        kamokuhyou.Visible = True
        Select Case DataTeigi.kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        Snyusen.kamokunyusen(1, 0, 0)
        DataTeigi.kamokuno = 1
        hyousentaku(3, 0)
    End Sub
    Private Sub kamokunyu1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles kamokunyu1.KeyDown, kamokunyu2.KeyDown
        Dim txtbox As TextBox
        Dim gamen As String
        Dim kamokucode As String
        Dim i As Integer
        kamokucode = ""
        txtbox = sender
        ' The box is identified from its control name: removing "kamokunyu" leaves "1" or "2", and
        ' every later branch switches on Val of that text.
        gamen = Trim(txtbox.Name.Replace("kamokunyu", ""))
        Select Case e.KeyCode
            ' F9 flips kamokuflag between 0 and 1 and re-reads the master. The list restarts at
            ' row 1 because the set of accounts shown can change with the flag.
            Case Keys.F9
                ''科目の表示切り替え
                Select Case DataTeigi.kamokuflag
                    Case 0
                        DataTeigi.kamokuflag = 1
                        Me.lblkamo.Text = "選択表示"
                    Case 1
                        DataTeigi.kamokuflag = 0
                        Me.lblkamo.Text = "全て表示"
                End Select
                Snyusen.kamokunyusen(1, 0, 0)
                DataTeigi.kamokuno = 1
                hyousentaku(3, 0)
            ' Down and Up page the account list by 15 rows through hyousentaku case 3.
            Case Keys.Down, Keys.Up
                hyousentaku(3, e.KeyCode)
            Case Keys.Enter
                Select Case Val(gamen)
                    Case 1
                        kamokucode = kamokunyu1.Value
                    Case 2
                        kamokucode = kamokunyu2.Value
                End Select
                DataTeigi.flag = 0
                ' A linear search over DataTeigi.kamoku(1 To 216) copies the first record whose
                ' kamokucode equals the typed value into senkamoku. DataTeigi.flag records whether
                ' a match was found.
                For i = 1 To 216
                    If Val(kamokucode) = DataTeigi.kamoku(i).kamokucode Then
                        DataTeigi.senkamoku = DataTeigi.kamoku(i)
                        DataTeigi.flag = 1
                        Exit For
                    End If
                Next
                ' Box 1 fills both names, copies its code into box 2, and sets both kode1 and
                ' kode2, so one account alone gives a single-account chart. Box 2 sets only kode2.
                ' The stored value is the record's kamokuno, which PrintPage uses as an index into
                ' DataTeigi.kamoku.
                If DataTeigi.flag = 1 Then
                    Select Case Val(gamen)
                        Case 1
                            kamokumei1.Text = DataTeigi.senkamoku.hyoukamomei
                            kamokumei2.Text = DataTeigi.senkamoku.hyoukamomei
                            kamokunyu2.Text = kamokunyu1.Value
                            teigigurafu.kode1 = DataTeigi.senkamoku.kamokuno
                            teigigurafu.kode2 = DataTeigi.senkamoku.kamokuno
                        Case 2
                            kamokumei2.Text = DataTeigi.senkamoku.hyoukamomei
                            teigigurafu.kode2 = DataTeigi.senkamoku.kamokuno
                        Case Else
                    End Select
                Else
                    ' With no match only the name label is cleared; kode1 and kode2 keep their
                    ' earlier values, so the chart still uses the last accounts that were found.
                    Select Case Val(gamen)
                        Case 1
                            kamokumei1.Text = ""
                        Case 2
                            kamokumei2.Text = ""
                    End Select
                End If
                ' Focus moves on whether or not a match was found: box 1 goes to box 2, and box 2
                ' goes to Button2.
                Select Case Val(gamen)
                    Case 1
                        kamokunyu2.Focus()
                    Case 2
                        Button2.Focus()
                End Select
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Hides the list whenever either box loses focus. Moving from box 1 to box 2 therefore hides
    ''' it and then shows it again through the GotFocus handler.
    ''' </summary>
    Private Sub kamokunyu1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kamokunyu1.LostFocus, kamokunyu2.LostFocus
        kamokuhyou.Visible = False
    End Sub
    ''' <summary>
    ''' Draws the whole chart on one page, since HasMorePages is never set. It adjusts
    ''' teigigurafu.purasumax and mainasumax while scaling and puts them back at the end.
    ''' </summary>
    Private Sub CsmDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles CsmDocument1.PrintPage
        ' Page positions below are given to the CsmDocument1 drawing calls as numbers plus koteh
        ' (5) and kotev (7). Every call also passes back w_koteh and w_kotev, which kihonsettei
        ' receives together with g before any drawing.
        Dim g As Graphics = e.Graphics
        Dim i, j As Single
        Dim k As Single
        Dim cnt As Double
        Dim penwidth As Single = 0.25F
        Dim w_koteh, w_kotev As Single
        Dim w_color As Integer
        Dim w_destfontSize As Integer = 10
        Dim w_destfont As New Font("ＭＳ Ｐ明朝", w_destfontSize, FontStyle.Regular)
        Dim pen As New Pen(Color.Black, penwidth)
        Dim strFormat As New StringFormat()
        Dim w_bold As Integer
        Dim w_under As Integer
        Dim w_suuji As Integer
        Dim gengouhi, nen, tuki As String
        Dim scolor As New SolidBrush(Color.Green)
        Dim w_hanni As Integer
        Dim stryoubidashi As String
        Dim sintext As String
        w_bold = 0
        w_under = 0
        w_suuji = 0
        CsmDocument1.kihonsettei(w_koteh, w_kotev, g)
        CsmDocument1.setfont(w_destfont, w_destfontSize, w_bold, w_under, w_suuji)
        DataTeigi.DriveRoot = "c:"
        DataTeigi.Sname = DataTeigi.DriveRoot + "\kosumodum"
        Dim kingaku As Long
        Dim scale As Long
        Dim saisu As Double
        Dim base As Double
        Dim maxnum As Long
        Dim typecode As String
        Dim tani As Single
        Dim topy As Long
        Dim sitayto As Integer
        Dim hyousu As Long
        Dim koteh As Single = 5
        Dim kotev As Single = 7
        Dim rectx, recty As Single
        Dim stringX As Double
        Dim senx1, seny1, senx2, seny2 As Single
        Dim w_purasumax As Long = teigigurafu.purasumax
        Dim w_mainasumax As Long = teigigurafu.mainasumax
        ' Three frames are drawn: the whole page at 11,10 to 279,195, the plot area at 52,25 to
        ' 258,160, and the table under the chart at 20,162 to 258,194.
        CsmDocument1.hyouRectangle(11 + koteh, 10 + kotev, 279 + koteh, 195 + kotev, w_color, w_bold, w_koteh, w_kotev, pen, scolor, g)
        '表作成
        CsmDocument1.hyouRectangle(52 + koteh, 25 + kotev, 258 + koteh, 160 + kotev, w_color, w_bold, w_koteh, w_kotev, pen, scolor, g)
        'グラフ科目表作成
        CsmDocument1.hyouRectangle(20 + koteh, 162 + kotev, 258 + koteh, 194 + kotev, w_color, w_bold, w_koteh, w_kotev, pen, scolor, g)

        ' The diagonal crosses the table's top-left cell, from 20,162 to 52,170, the corner where
        ' the month row meets the row-label column.
        CsmDocument1.hyouLine(20 + koteh, 162 + kotev, 52 + koteh, 170 + kotev, w_color, w_bold, w_koteh, w_kotev, pen, scolor, g)
        ' The table rows are 8 high: lines at y 170, 178 and 186 split it into a month row and one
        ' row per period, and these match the label and amount positions used further down.
        For cnt = 1 To 3
            recty = 162 + cnt * 8
            CsmDocument1.hyouLine(20 + koteh, recty + kotev, 258 + koteh, recty + kotev, w_color, w_bold, w_koteh, w_kotev, pen, scolor, g)
        Next
        ' Column lines run from x 52 to 239 in steps of 17. Each month's bars and amount sit at 17
        ' * cnt offsets inside these columns.
        For cnt = 1 To 12
            rectx = 35 + cnt * 17
            CsmDocument1.hyouLine(rectx + koteh, 162 + kotev, rectx + koteh, 194 + kotev, w_color, w_bold, w_koteh, w_kotev, pen, scolor, g)
        Next
        CsmDocument1.setfont(w_destfont, 14, 1, 0, 0)
        CsmDocument1.setsuumoji(0, strFormat)
        ' The title names one account when both codes are equal and "first-second" when they
        ' differ. Both codes index DataTeigi.kamoku directly, so they must be valid indexes into
        ' that array.
        If teigigurafu.kode1 = teigigurafu.kode2 Then
            stryoubidashi = Trim(DataTeigi.kamoku(teigigurafu.kode1).kamokumei)
            sintext = "  月 別 ３ 期 比 較 グラフ ***【 " + stryoubidashi + "】 "
            CsmDocument1.hyoujitext(100 + koteh, 12 + kotev, sintext, w_color, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
        Else
            Dim jikammoku, aitekamoku As String
            jikammoku = Trim(DataTeigi.kamoku(teigigurafu.kode1).kamokumei)
            aitekamoku = Trim(DataTeigi.kamoku(teigigurafu.kode2).kamokumei)
            sintext = "  月 別 ３ 期 比 較 グラフ***【 " + jikammoku + "-" + aitekamoku + "】 "
            CsmDocument1.hyoujitext(100 + koteh, 12 + kotev, sintext, w_color, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
        End If
        '表題作成
        '会社名
        CsmDocument1.setfont(w_destfont, 10, 0, 0, 0)
        If DataTeigi.kata = 3 Then
            sintext = "個人名： " + Trim(DataTeigi.kaidata.daihyousha)
            CsmDocument1.hyoujitext(25 + koteh, 20 + kotev, sintext, w_color, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
        Else
            sintext = "商号：" + DataTeigi.kaidata.shogo
            CsmDocument1.hyoujitext(25 + koteh, 20 + kotev, sintext, w_color, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
        End If
        '決算月
        Select Case DataTeigi.tuki
            ' w_hanni is the day number printed as the end of month tuki, with February fixed at
            ' 28. For tuki 13 no case matches, but that month takes its end date from kimatuhi
            ' instead.
            Case 1
                w_hanni = 31
            Case 2
                w_hanni = 28
            Case 3
                w_hanni = 31
            Case 4
                w_hanni = 30
            Case 5
                w_hanni = 31
            Case 6
                w_hanni = 30
            Case 7
                w_hanni = 31
            Case 8
                w_hanni = 31
            Case 9
                w_hanni = 30
            Case 10
                w_hanni = 31
            Case 11
                w_hanni = 30
            Case 12
                w_hanni = 31
        End Select
        '期間（自）
        gengouhi = Mid(DataTeigi.kaidata.kaisihi, 1, 2)
        ' kaisihi is split into three two-character fields printed as year, month and day, with
        ' single characters padded to two.
        nen = Mid(DataTeigi.kaidata.kaisihi, 3, 2)
        tuki = Mid(DataTeigi.kaidata.kaisihi, 5, 2)
        ' And binds tighter than Or, so the test is (year >= 31 And month >= 5) Or year >= 32, and
        ' a year that passes it drops by 30. Example: fields 31 and 05 give 1, padded to 01, and
        ' the second label is used. Fields 31 and 04 keep 31 and the first label.
        If Val(gengouhi) >= 31 And Val(nen) >= 5 Or Val(gengouhi) >= 32 Then
            gengouhi = LTrim(Str(Val(gengouhi) - 30))
        Else
            gengouhi = LTrim(gengouhi)
        End If
        If Len(gengouhi) = 1 Then
            gengouhi = "0" + gengouhi
        End If
        If Len(nen) = 1 Then
            nen = "0" + nen
        End If
        If Len(tuki) = 1 Then
            tuki = "0" + tuki
        End If
        ' The label is chosen from the adjusted year: 30 or more keeps the first label, and
        ' anything lower, including a value reduced by 30, gets the second.
        If Val(gengouhi) >= 30 Then
            sintext = "自　平成" & gengouhi & "年" & nen & "月" & tuki & "日" & " ～"
        Else
            sintext = "自　令和" & gengouhi & "年" & nen & "月" & tuki & "日" & " ～"
        End If
        CsmDocument1.hyoujitext(103 + koteh, 20 + kotev, sintext, w_color, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
        ' Month 13 prints kimatuhi as the end date with the adjustment suffix. Any other month
        ' builds the end date from DataTeigi.nen, DataTeigi.tuki and w_hanni.
        If DataTeigi.tuki = 13 Then
            '期間（至）
            gengouhi = Mid(DataTeigi.kaidata.kimatuhi, 1, 2)
            nen = Mid(DataTeigi.kaidata.kimatuhi, 3, 2)
            tuki = Mid(DataTeigi.kaidata.kimatuhi, 5, 2)
            If Val(gengouhi) >= 31 And Val(nen) >= 5 Or Val(gengouhi) >= 32 Then
                gengouhi = LTrim(Str(Val(gengouhi) - 30))
            Else
                gengouhi = LTrim(gengouhi)
            End If
            If Len(gengouhi) = 1 Then
                gengouhi = "0" + gengouhi
            End If
            If Len(nen) = 1 Then
                nen = "0" + nen
            End If
            If Len(tuki) = 1 Then
                tuki = "0" + tuki
            End If
            If Val(gengouhi) >= 30 Then
                sintext = "至　平成" & gengouhi & "年" & nen & "月" & tuki & "日（決算修正）"
            Else
                sintext = "至　令和" & gengouhi & "年" & nen & "月" & tuki & "日（決算修正）"
            End If
        Else
            ' Same adjustment as the start date, applied to DataTeigi.nen with the chosen month.
            ' Example: nen 31 and tuki 6 give year 01, month 06 and day 30.
            If DataTeigi.nen >= 31 And DataTeigi.tuki >= 5 Or DataTeigi.nen >= 32 Then
                gengouhi = LTrim(Str(DataTeigi.nen - 30))
            Else
                gengouhi = LTrim(Str(DataTeigi.nen))
            End If
            If Len(gengouhi) = 1 Then
                gengouhi = "0" + gengouhi
            End If
            nen = LTrim(Str(DataTeigi.tuki))
            If Len(nen) = 1 Then
                nen = "0" + nen
            End If
            tuki = LTrim(Str(w_hanni))
            If Len(tuki) = 1 Then
                tuki = "0" + tuki
            End If
            If Val(gengouhi) >= 30 Then
                sintext = "至　平成" & gengouhi & "年" & nen & "月" & tuki & "日"
            Else
                sintext = "至　令和" & gengouhi & "年" & nen & "月" & tuki & "日"
            End If
        End If
        CsmDocument1.hyoujitext(143 + koteh, 20 + kotev, sintext, w_color, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
        '単位
        '千円
        ''規模決定
        If CheckBox1.Checked = True Then
            ' Manual scale: each range value is replaced by the entered value when the current
            ' value is not greater than it.
            If teigigurafu.purasumax <= Val(Textex1.Value) Then
                teigigurafu.purasumax = Val(Textex1.Value)
            End If
            If teigigurafu.mainasumax <= Val(Textex2.Value) Then
                teigigurafu.mainasumax = Val(Textex2.Value)
            End If
            ' Textex3 gives the number of steps. An empty or zero entry takes the 6 steps of the
            ' automatic scale, since the Long scale cannot hold an infinite or NaN quotient.
            saisu = Val(Textex3.Value)
            If saisu = 0 Then saisu = 6
            scale = (teigigurafu.purasumax - teigigurafu.mainasumax) / saisu
        Else
            ' Automatic scale: a top not divisible by 5 becomes 6 times the rounded fifth.
            ' Assigning a Double to a Long rounds to nearest with ties to even. Example: 1234 / 5
            ' = 246.8, which rounds to 247 and gives a top of 1482, so the six-step span is 247
            ' per step.
            If teigigurafu.purasumax Mod 5 <> 0 Then
                hyousu = teigigurafu.purasumax / 5
                teigigurafu.purasumax = 6 * hyousu
            End If
            ' The Or makes any non-zero bottom pass this test, so it also becomes 6 times its
            ' rounded fifth. Example: -100 gives -20 and then -120. A zero bottom is left alone.
            If teigigurafu.mainasumax Mod 5 <> 0 Or teigigurafu.mainasumax <> 0 Then
                hyousu = teigigurafu.mainasumax / 5
                teigigurafu.mainasumax = 6 * hyousu
            End If
            ' Label9 shows the two adjusted range values on the form.
            Label9.Text = Str(teigigurafu.purasumax) & Str(teigigurafu.mainasumax)
            scale = (teigigurafu.purasumax - teigigurafu.mainasumax) / 6
        End If
        ' The step is cut down to its leading digit followed by zeros. Example: 247 has three
        ' characters, so typecode becomes "2" + "00", which is 200.
        saisu = Len(LTrim(Str(scale)))
        typecode = Mid(LTrim(Str(scale)), 1, 1)
        For cnt = 1 To saisu - 1
            typecode = typecode + "0"
        Next

        scale = Val(typecode)
        ' Example with top 1482, bottom 0 and step 200: hyousu = 7.41, which rounds to 7; tani =
        ' 24 / 7 ≈ 3.43; topy = 0; base = 0. When the step is 0 the whole block is skipped, so
        ' hyousu, tani and base stay 0 and no grid lines are drawn.
        If scale <> 0 Then
            hyousu = (teigigurafu.purasumax - teigigurafu.mainasumax) / scale
            tani = 24 / hyousu
            topy = teigigurafu.mainasumax / scale
            ' A non-zero bottom starts the axis one step below topy * scale. Example: bottom -120
            ' and step 200 give topy = -0.6, which rounds to -1, so the base is -400.
            If teigigurafu.mainasumax <> 0 Then
                base = (topy - 1) * scale
            Else
                base = 0
            End If
        End If
        CsmDocument1.setfont(w_destfont, 8, 0, 0, 0)
        CsmDocument1.setsuumoji(1, strFormat)
        ' The bottom axis label at y 160 shows base. Base then moves up one step per grid line.
        maxnum = base
        If maxnum = 0 Then
            CsmDocument1.hyoujinum(50 + koteh, 155 + kotev, maxnum, w_color, 12, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
        Else
            CsmDocument1.hyoujinum(50 + koteh, 155 + kotev, maxnum, w_color, 12, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
        End If
        base = base + scale
        ' sitayto is the y of the zero line that bars grow from. It stays 160 unless the loop
        ' below finds the grid line whose value is 0.
        sitayto = 160
        CsmDocument1.setfont(w_destfont, 8, 0, 0, 0)
        CsmDocument1.setsuumoji(0, strFormat)
        sintext = "〔 単位：千円 〕"
        CsmDocument1.hyoujitext(30 + koteh, 30 + kotev, sintext, w_color, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
        '罫線の作成　Ｙ軸
        CsmDocument1.setfont(w_destfont, 8, 0, 0, 0)
        CsmDocument1.setsuumoji(1, strFormat)
        For cnt = 1 To hyousu
            ' base is tested before it is raised for the next line, so the line labelled 0 sets
            ' sitayto. Example: base -400 with step 200 reaches 0 at cnt 2, giving sitayto = 160 -
            ' tani * 10.
            If base = 0 Then
                sitayto = 160 - tani * cnt * 5
            End If
            rectx = 160 - tani * cnt * 5
            CsmDocument1.setsen(pen, scolor, 2, 0.1) '計算表の分類別罫線
            CsmDocument1.hyouLine(52 + koteh, rectx + kotev, 258 + koteh, rectx + kotev, w_color, w_bold, w_koteh, w_kotev, pen, scolor, g)
            maxnum = base
            If maxnum = 0 Then
                CsmDocument1.hyoujinum(50 + koteh, Val(rectx) - 3 + kotev + 2, maxnum, w_color, 12, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
            Else
                CsmDocument1.hyoujinum(50 + koteh, Val(rectx) - 3 + kotev + 2, maxnum, w_color, 12, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
            End If
            base = base + scale

        Next
        CsmDocument1.setsen(pen, scolor, 0, 0.1) '計算表の分類別罫線
        ' Legend swatch for the current period, in colour code 4 and cross-hatched by the two
        ' loops below. Rows at y 180 and 188 use colours 1 and 2 with a single hatch direction,
        ' and each swatch matches the hatching of its bars.
        CsmDocument1.hyouRectangle(40 + koteh, 172 + kotev, 50 + koteh, 176 + kotev, 4, 0, w_koteh, w_kotev, pen, scolor, g)
        Dim leftx_1, leftx_2, lefty_1, lefty_2 As Single
        k = 1
        i = 1
        j = 1
        leftx_1 = 40 + koteh
        leftx_2 = 50 + koteh
        lefty_1 = 172 + kotev
        lefty_2 = 176 + kotev
        '縦３期グラフの作成
        Do
            ' This hatch loop draws one line per unit across the box. Lines first run from the
            ' left edge to the top edge, then from the bottom edge to the top edge, then from the
            ' bottom edge to the right edge. The loop exits once all three phases are past the
            ' box.
            If lefty_1 + k - 1 <= lefty_2 Then
                senx1 = leftx_1
                seny1 = lefty_1 + k
                senx2 = leftx_1 + k
                seny2 = lefty_1
                k = k + 1
            End If
            If lefty_1 + k - 1 > lefty_2 And leftx_1 + k - 1 <= leftx_2 Then
                senx1 = leftx_1 + j
                seny1 = lefty_2
                senx2 = leftx_1 + k - 1
                seny2 = lefty_1
                k = k + 1
                j = j + 1
            End If
            If lefty_1 + k - 1 > lefty_2 And leftx_1 + k - 1 > leftx_2 And leftx_1 + j - 1 <= leftx_2 Then
                senx1 = leftx_1 + j - 1
                seny1 = lefty_2
                senx2 = leftx_2
                seny2 = lefty_1 + i - 1
                i = i + 1
                j = j + 1
            End If
            CsmDocument1.hyouLine(senx1, seny1, senx2, seny2, 4, w_bold, w_koteh, w_kotev, pen, scolor, g)
            If lefty_1 + k - 1 > lefty_2 And leftx_1 + k - 1 > leftx_2 And leftx_1 + j - 1 > leftx_2 Then Exit Do
        Loop

        ' This second pass starts from the bottom-left corner and hatches in the other direction,
        ' which makes the current-period swatch cross-hatched.
        k = 1
        i = 1
        j = 1
        '縦３期グラフの作成
        Do
            If lefty_2 - k + 1 >= lefty_1 Then
                senx1 = leftx_1 + k
                seny1 = lefty_2
                senx2 = leftx_1
                seny2 = lefty_2 - k
                k = k + 1
            End If
            If lefty_2 - k + 1 < lefty_1 And leftx_1 + k - 2 <= leftx_2 Then
                senx1 = leftx_1 + k - 1
                seny1 = lefty_2
                senx2 = leftx_1 + j
                seny2 = lefty_1
                k = k + 1
                j = j + 1
            End If
            If lefty_1 - k + 1 < lefty_1 And leftx_1 + k - 2 > leftx_2 And leftx_1 + j <= leftx_2 Then
                senx1 = leftx_2
                seny1 = lefty_2 - i
                senx2 = leftx_1 + j - 1
                seny2 = lefty_1
                i = i + 1
                j = j + 1
            End If
            CsmDocument1.hyouLine(senx1, seny1, senx2, seny2, 4, w_bold, w_koteh, w_kotev, pen, scolor, g)
            If lefty_2 - k + 1 < lefty_1 And leftx_1 + k - 2 > leftx_2 And leftx_1 + j > leftx_2 Then Exit Do
        Loop


        '作表
        For cnt = 1 To 12
            ' Current-period bars take x 45 to 49 in each 17-wide month column. The previous
            ' period uses 41 to 45 and the one before uses 37 to 41, so the three bars sit side by
            ' side.
            leftx_1 = 45 + 17 * cnt
            leftx_2 = 49 + 17 * cnt
            ' Bar height is value / step * tani * 5, cut down by Int. Example: 600 with step 200
            ' and tani 3.43 gives 51.4, so the bar top is sitayto - 51.
            lefty_1 = sitayto - Int(teigigurafu.toudata(cnt) / scale * tani * 5)
            lefty_2 = sitayto
            kingaku = teigigurafu.toudata(cnt)
            base = 51
            stringX = 174
            ' The month's amount is written in the table row at y 174. The printed figure is the
            ' raw value, not the scaled height.
            CsmDocument1.hyoujinum(base + cnt * 17 + koteh, stringX + kotev, kingaku, w_color, 6, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
            ' For values of 1 or less the two y values are swapped, so the rectangle for a value
            ' below zero runs from the zero line down to its end.
            If teigigurafu.toudata(cnt) <= 1 Then
                lefty_2 = lefty_1
                lefty_1 = sitayto
            End If
            CsmDocument1.hyouRectangle(leftx_1 + koteh, lefty_1 + kotev, leftx_2 + koteh, lefty_2 + kotev, 4, 0, w_koteh, w_kotev, pen, scolor, g)
            '方眼
            If lefty_1 - lefty_2 > 2 Or lefty_1 - lefty_2 < -2 Then
                ' The hatch loops draw with hyouLine using the raw coordinates, so the koteh and
                ' kotev offsets are added to the corners first. Bars 2 units tall or less are left
                ' without hatching.
                leftx_1 = leftx_1 + koteh
                leftx_2 = leftx_2 + koteh
                lefty_1 = lefty_1 + kotev
                lefty_2 = lefty_2 + kotev
                k = 1
                i = 1
                j = 1
                Do
                    If leftx_2 - k + 1 >= leftx_1 Then
                        senx1 = leftx_2
                        seny1 = lefty_1 + k
                        senx2 = leftx_2 - k
                        seny2 = lefty_1
                        k = k + 1
                    End If
                    If leftx_2 - k + 1 < leftx_1 And lefty_1 + k - 2 <= lefty_2 Then
                        senx1 = leftx_2
                        seny1 = lefty_1 + k - 1
                        senx2 = leftx_1
                        seny2 = lefty_1 + j
                        k = k + 1
                        j = j + 1
                    End If
                    If leftx_2 - k < leftx_1 And lefty_1 + k - 2 > lefty_2 And leftx_2 - i >= leftx_1 Then
                        senx1 = leftx_2 - i
                        seny1 = lefty_2
                        senx2 = leftx_1
                        seny2 = lefty_1 + j - 1
                        i = i + 1
                        j = j + 1
                    End If
                    CsmDocument1.hyouLine(senx1, seny1, senx2, seny2, 4, w_bold, w_koteh, w_kotev, pen, scolor, g)
                    If leftx_2 - k + 1 < leftx_1 And lefty_1 + k - 1 > lefty_2 And leftx_2 - i < leftx_1 Then Exit Do
                Loop


                ' The second hatch pass uses the opposite diagonal, so current-period bars are
                ' cross-hatched like their legend swatch.
                k = 1
                i = 1
                j = 1
                Do
                    If leftx_1 + k <= leftx_2 Then
                        senx1 = leftx_1
                        seny1 = lefty_1 + k
                        senx2 = leftx_1 + k
                        seny2 = lefty_1
                        k = k + 1
                    End If
                    If leftx_1 + k > leftx_2 And lefty_1 + k - 2 <= lefty_2 Then
                        senx1 = leftx_1
                        seny1 = lefty_1 + k - 1
                        senx2 = leftx_2
                        seny2 = lefty_1 + j - 1
                        k = k + 1
                        j = j + 1
                    End If
                    If leftx_1 + k > leftx_2 And lefty_1 + k - 2 > lefty_2 And leftx_1 + i <= leftx_2 Then
                        senx1 = leftx_1 + i
                        seny1 = lefty_2
                        senx2 = leftx_2
                        seny2 = lefty_1 + j - 2
                        i = i + 1
                        j = j + 1
                    End If
                    CsmDocument1.hyouLine(senx1, seny1, senx2, seny2, 4, w_bold, w_koteh, w_kotev, pen, scolor, g)
                    If leftx_1 + k > leftx_2 And lefty_1 + k - 2 > lefty_2 And leftx_1 + i > leftx_2 Then Exit Do
                Loop

            End If
        Next
        ' Previous-period legend swatch in colour code 1, hatched in the single direction that its
        ' bars also use.
        CsmDocument1.hyouRectangle(40 + koteh, 180 + kotev, 50 + koteh, 184 + kotev, 1, 0, w_koteh, w_kotev, pen, scolor, g)
        k = 1
        i = 1
        j = 1
        leftx_1 = 40 + koteh
        leftx_2 = 50 + koteh
        lefty_1 = 180 + kotev
        lefty_2 = 184 + kotev
        '縦３期グラフの作成
        Do
            If lefty_1 + k - 1 <= lefty_2 Then
                senx1 = leftx_1
                seny1 = lefty_1 + k
                senx2 = leftx_1 + k
                seny2 = lefty_1
                k = k + 1
            End If
            If lefty_1 + k - 1 > lefty_2 And leftx_1 + k - 1 <= leftx_2 Then
                senx1 = leftx_1 + j
                seny1 = lefty_2
                senx2 = leftx_1 + k - 1
                seny2 = lefty_1
                k = k + 1
                j = j + 1
            End If
            If lefty_1 + k - 1 > lefty_2 And leftx_1 + k - 1 > leftx_2 And leftx_1 + j - 1 <= leftx_2 Then
                senx1 = leftx_1 + j - 1
                seny1 = lefty_2
                senx2 = leftx_2
                seny2 = lefty_1 + i - 1
                i = i + 1
                j = j + 1
            End If
            CsmDocument1.hyouLine(senx1, seny1, senx2, seny2, 1, w_bold, w_koteh, w_kotev, pen, scolor, g)
            If lefty_1 + k - 1 > lefty_2 And leftx_1 + k - 1 > leftx_2 And leftx_1 + j - 1 > leftx_2 Then Exit Do
        Loop


        '作表
        For cnt = 1 To 12
            ' Previous-period bars follow the same height and swap rules as the current period,
            ' with amounts written in the row at y 182.
            leftx_1 = 41 + 17 * cnt
            leftx_2 = 45 + 17 * cnt
            lefty_1 = sitayto - Int(teigigurafu.zendata(cnt) / scale * tani * 5)
            lefty_2 = sitayto
            kingaku = teigigurafu.zendata(cnt)
            base = 51
            stringX = 182
            CsmDocument1.hyoujinum(base + cnt * 17 + koteh, stringX + kotev, kingaku, w_color, 6, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
            If teigigurafu.zendata(cnt) <= 1 Then
                lefty_2 = lefty_1
                lefty_1 = sitayto
            End If
            CsmDocument1.hyouRectangle(leftx_1 + koteh, lefty_1 + kotev, leftx_2 + koteh, lefty_2 + kotev, 1, 0, w_koteh, w_kotev, pen, scolor, g)
            '方眼
            If lefty_1 - lefty_2 > 2 Or lefty_1 - lefty_2 < -2 Then
                leftx_1 = leftx_1 + koteh
                leftx_2 = leftx_2 + koteh
                lefty_1 = lefty_1 + kotev
                lefty_2 = lefty_2 + kotev
                k = 1
                i = 1
                j = 1
                Do
                    ' Only the top-left-starting hatch is used here, which matches the row at y
                    ' 180 in the legend.
                    If leftx_1 + k <= leftx_2 Then
                        senx1 = leftx_1
                        seny1 = lefty_1 + k
                        senx2 = leftx_1 + k
                        seny2 = lefty_1
                        k = k + 1
                    End If
                    If leftx_1 + k > leftx_2 And lefty_1 + k - 2 <= lefty_2 Then
                        senx1 = leftx_1
                        seny1 = lefty_1 + k - 1
                        senx2 = leftx_2
                        seny2 = lefty_1 + j - 1
                        k = k + 1
                        j = j + 1
                    End If
                    If leftx_1 + k > leftx_2 And lefty_1 + k - 2 > lefty_2 And leftx_1 + i <= leftx_2 Then
                        senx1 = leftx_1 + i
                        seny1 = lefty_2
                        senx2 = leftx_2
                        seny2 = lefty_1 + j - 2
                        i = i + 1
                        j = j + 1
                    End If
                    CsmDocument1.hyouLine(senx1, seny1, senx2, seny2, 1, w_bold, w_koteh, w_kotev, pen, scolor, g)
                    If leftx_1 + k > leftx_2 And lefty_1 + k - 2 > lefty_2 And leftx_1 + i > leftx_2 Then Exit Do
                Loop


            End If
        Next

        ' Legend swatch for the period before the previous one, in colour code 2, hatched only
        ' from the bottom-left corner.
        CsmDocument1.hyouRectangle(40 + koteh, 188 + kotev, 50 + koteh, 192 + kotev, 2, 0, w_koteh, w_kotev, pen, scolor, g)
        k = 1
        i = 1
        j = 1
        '縦３期グラフの作成
        leftx_1 = 40 + koteh
        leftx_2 = 50 + koteh
        lefty_1 = 188 + kotev
        lefty_2 = 192 + kotev
        '縦３期グラフの作成
        Do
            If lefty_2 - k + 1 >= lefty_1 Then
                senx1 = leftx_1 + k
                seny1 = lefty_2
                senx2 = leftx_1
                seny2 = lefty_2 - k
                k = k + 1
            End If
            If lefty_2 - k + 1 < lefty_1 And leftx_1 + k - 2 <= leftx_2 Then
                senx1 = leftx_1 + k - 1
                seny1 = lefty_2
                senx2 = leftx_1 + j
                seny2 = lefty_1
                k = k + 1
                j = j + 1
            End If
            If lefty_1 - k + 1 < lefty_1 And leftx_1 + k - 2 > leftx_2 And leftx_1 + j <= leftx_2 Then
                senx1 = leftx_2
                seny1 = lefty_2 - i
                senx2 = leftx_1 + j - 1
                seny2 = lefty_1
                i = i + 1
                j = j + 1
            End If
            CsmDocument1.hyouLine(senx1, seny1, senx2, seny2, 2, w_bold, w_koteh, w_kotev, pen, scolor, g)
            If lefty_2 - k + 1 < lefty_1 And leftx_1 + k - 2 > leftx_2 And leftx_1 + j > leftx_2 Then Exit Do
        Loop


        '作表
        For cnt = 1 To 12
            ' The y values are swapped here before the amount is written, but the swap only
            ' changes the drawing; the row at y 190 still shows the raw value.
            leftx_1 = 37 + 17 * cnt
            leftx_2 = 41 + 17 * cnt
            lefty_1 = sitayto - Int(teigigurafu.zenzendata(cnt) / scale * tani * 5)
            lefty_2 = sitayto
            If teigigurafu.zenzendata(cnt) <= 1 Then
                lefty_2 = lefty_1
                lefty_1 = sitayto
            End If


            kingaku = teigigurafu.zenzendata(cnt)
            base = 51
            stringX = 190
            CsmDocument1.hyoujinum(base + cnt * 17 + koteh, stringX + kotev, kingaku, w_color, 6, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
            CsmDocument1.hyouRectangle(leftx_1 + koteh, lefty_1 + kotev, leftx_2 + koteh, lefty_2 + kotev, 2, 0, w_koteh, w_kotev, pen, scolor, g)
            '方眼
            If lefty_1 - lefty_2 > 5 Or lefty_1 - lefty_2 < -5 Then
                ' This series is hatched only when the bar is more than 5 units tall, not 2, and
                ' only in the top-right-starting direction.
                leftx_1 = leftx_1 + koteh
                leftx_2 = leftx_2 + koteh
                lefty_1 = lefty_1 + kotev
                lefty_2 = lefty_2 + kotev
                k = 1
                i = 1
                j = 1
                Do
                    If leftx_2 - k + 1 >= leftx_1 Then
                        senx1 = leftx_2
                        seny1 = lefty_1 + k
                        senx2 = leftx_2 - k
                        seny2 = lefty_1
                        k = k + 1
                    End If
                    If leftx_2 - k + 1 < leftx_1 And lefty_1 + k - 2 <= lefty_2 Then
                        senx1 = leftx_2
                        seny1 = lefty_1 + k - 1
                        senx2 = leftx_1
                        seny2 = lefty_1 + j
                        k = k + 1
                        j = j + 1
                    End If
                    If leftx_2 - k < leftx_1 And lefty_1 + k - 2 > lefty_2 And leftx_2 - i >= leftx_1 Then
                        senx1 = leftx_2 - i
                        seny1 = lefty_2
                        senx2 = leftx_1
                        seny2 = lefty_1 + j - 1
                        i = i + 1
                        j = j + 1
                    End If
                    CsmDocument1.hyouLine(senx1, seny1, senx2, seny2, 2, w_bold, w_koteh, w_kotev, pen, scolor, g)
                    If leftx_2 - k + 1 < leftx_1 And lefty_1 + k - 1 > lefty_2 And leftx_2 - i < leftx_1 Then Exit Do
                Loop
            End If
        Next
        '月の表記をする
        CsmDocument1.setfont(w_destfont, 8, 0, 0, 0)
        CsmDocument1.setsuumoji(0, strFormat)
        ' Month headings come from teigigurafu.tukihyou and sit in the top table row at y 165, one
        ' per 17-wide column.
        For cnt = 1 To 12
            sintext = teigigurafu.tukihyou(cnt) + " 月"
            CsmDocument1.hyoujitext(38 + cnt * 17 + koteh, 165 + kotev, sintext, w_color, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
        Next
        sintext = "当期"
        CsmDocument1.hyoujitext(23 + koteh, 172 + kotev, sintext, w_color, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
        sintext = "前期"
        CsmDocument1.hyoujitext(23 + koteh, 180 + kotev, sintext, w_color, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
        sintext = "前々期"
        CsmDocument1.hyoujitext(23 + koteh, 188 + kotev, sintext, w_color, w_koteh, w_kotev, w_destfont, strFormat, 0, g)
        ' The range values are put back here so that another PrintPage call, such as printing from
        ' the preview, scales from the same stored values.
        teigigurafu.purasumax = w_purasumax
        teigigurafu.mainasumax = w_mainasumax
        strFormat.Dispose()
        pen.Dispose()
        scolor.Dispose()
        w_destfont.Dispose()
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Re-reads the chart data, forces landscape, and opens the print dialog with new default
    ''' PrinterSettings. On OK, only the printer name and copy count are copied to CsmDocument1.
    ''' Print then raises PrintPage, which draws one landscape page.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dlgResult As DialogResult
        Dim settings As New PrinterSettings
        ' Data is read again for each job.
        teigigurafu.gurahudatayomi()
        CsmDocument1.DefaultPageSettings.Landscape = True
        PrintDialog1.PrinterSettings = settings
        dlgResult = PrintDialog1.ShowDialog()
        If (dlgResult = DialogResult.OK) Then
            CsmDocument1.PrinterSettings.PrinterName = PrintDialog1.PrinterSettings.PrinterName
            CsmDocument1.PrinterSettings.Copies = PrintDialog1.PrinterSettings.Copies

            '文書名をペイントに表示されるように設定
            CsmDocument1.DocumentName = "印刷"

            'PrintDocument1のPrintメソッドを呼び出して印刷
            CsmDocument1.Print()
        End If
        ' Focus goes to Button2 whether the dialog was confirmed or cancelled.
        Button2.Focus()
    End Sub

    ''' <summary>
    ''' End stops the whole program at once without closing the form first.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    ''' <summary>
    ''' Preview follows the same path as printing: it re-reads the data and forces landscape, then
    ''' attaches CsmDocument1 so the preview draws through the same PrintPage handler.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        teigigurafu.gurahudatayomi()
        CsmDocument1.DefaultPageSettings.Landscape = True
        PrintPreviewDialog1.Document = CsmDocument1
        PrintPreviewDialog1.ShowDialog()
        Button2.Focus()
    End Sub
End Class
