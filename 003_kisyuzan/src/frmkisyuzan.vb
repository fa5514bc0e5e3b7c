' Lets the user key in opening debit and credit month totals for accounts, and for the auxiliary
' entries under an account, with a 15-row lookup panel beside the input boxes. Load fills the
' shared DataTeigi tables through Snyusen and kzankeisan, then starts at kamokunyu. An account
' code typed there loads its amounts into karinyu and kasinyu, and leaving either box writes both
' amounts back and recomputes the totals. For auxiliary entries, hojokamonyu picks the account,
' hojonyu picks the entry, and hojokarinyu and hojokasinyu edit its amounts. DataTeigi holds all
' shared state: senkamoku, hojorenban, kamokuzan(0, n) and hojozan(0, n). Button1 derives signed
' balances for both tables, passes them to Snyusen and ends the program.
Imports CsmCtl
Public Class frmkisyuzan

    ''' <summary>
    ''' Redraws the 15-row lookup panel for one list: 0 auxiliary, 1 counterparty, 2 description, 3
    ''' account, 4 tax category. A keycode of PageUp or PageDown first moves that list's start index
    ''' by 15, beeping instead at either end; any other keycode, as the 0 the callers pass, just
    ''' redraws the current page. Each row is written to dummyhyouji(1..15), and hyoujikoumoku then
    ''' copies those rows to the labels.
    ''' </summary>
    Sub hyousentaku(ByVal hyousyu As Integer, ByVal keycode As Integer)
        Dim hyouzi As String
        Dim x As Integer

        Select Case hyousyu
            Case 0
                lblhyoudai.Text = "補　助"
                lblkirikae.Text = ""
                Select Case keycode
                    Case Keys.PageDown
                        ' Lists 0 to 2 keep a zero-based start, so a page shows entries start+1 to
                        ' start+15. For example, with hojomax = 20 and hojono = 0, PageDown passes
                        ' because 15 < 20 and sets hojono to 15. A second PageDown beeps because
                        ' 30 is not below 20.
                        If DataTeigi.hojono + 15 < DataTeigi.hojomax Then
                            DataTeigi.hojono = DataTeigi.hojono + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        If DataTeigi.hojono - 15 >= 0 Then
                            DataTeigi.hojono = DataTeigi.hojono - 15
                        Else
                            Beep()
                        End If
                End Select
                For x = 1 To 15
                    ' Slots past the end get a blank name but keep the colour they had before.
                    ' With hojono = 15 and hojomax = 20, slots 6 to 15 are blanked.
                    If DataTeigi.hojono + x > DataTeigi.hojomax Then
                        DataTeigi.dummyhyouji(x).mei = Space(10)
                    Else
                        ' Only the first 10 characters of the name are kept. Str puts a leading
                        ' space before a positive number, so entry 5 with kana X shows as " 5(X):"
                        ' followed by the name.
                        hyouzi = Mid(DataTeigi.hyouhojo(DataTeigi.hojono + x).mei, 1, 10)
                        DataTeigi.dummyhyouji(x).iro = 1
                        DataTeigi.dummyhyouji(x).mei = Str(DataTeigi.hojono + x) & "(" & _
                        DataTeigi.hyouhojo(DataTeigi.hojono + x).senkana & "):" & hyouzi
                    End If
                Next
                hyoujikoumoku()
            Case 1
                lblhyoudai.Text = "相手先"
                lblkirikae.Text = "F.1=登録/F.9=切替"
                Select Case keycode
                    Case Keys.PageDown
                        If DataTeigi.aitesakino + 15 < DataTeigi.aitesakimax Then
                            DataTeigi.aitesakino = DataTeigi.aitesakino + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        If DataTeigi.aitesakino - 15 >= 0 Then
                            DataTeigi.aitesakino = DataTeigi.aitesakino - 15
                        Else
                            Beep()
                        End If
                End Select
                For x = 1 To 15
                    If DataTeigi.aitesakino + x > DataTeigi.aitesakimax Then
                        DataTeigi.dummyhyouji(x).mei = Space(10)
                    Else
                        ' Counterparty names are not read from a table here. Each visible row is
                        ' fetched one at a time into dummyaitesaki and read back right after the
                        ' call.
                        Snyusen.aitesakinyusen(3, DataTeigi.aitesakino + x, 0)
                        hyouzi = Mid(DataTeigi.dummyaitesaki.mei, 1, 10)
                        DataTeigi.dummyhyouji(x).iro = 1
                        DataTeigi.dummyhyouji(x).mei = Str(DataTeigi.aitesakino + x) & "(" & _
                        DataTeigi.dummyaitesaki.senkana & "):" & hyouzi
                    End If
                Next
                hyoujikoumoku()
            Case 2
                lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = "F.1=登録/F.9=切替"
                Select Case keycode
                    Case Keys.PageDown
                        If DataTeigi.tekiyouno + 15 < DataTeigi.tekiyoumax Then
                            DataTeigi.tekiyouno = DataTeigi.tekiyouno + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        If DataTeigi.tekiyouno - 15 >= 0 Then
                            DataTeigi.tekiyouno = DataTeigi.tekiyouno - 15
                        Else
                            Beep()
                        End If
                End Select

                For x = 1 To 15
                    If DataTeigi.tekiyouno + x > DataTeigi.tekiyoumax Then
                        DataTeigi.dummyhyouji(x).mei = Space(10)
                    Else
                        ' The row is read from DescriptionBuffer right after this call, so the call has
                        ' to come before the read.
                        Snyusen.tekiyounyusen(3, DataTeigi.tekiyouno + x, 0)
                        hyouzi = Mid(DataTeigi.DescriptionBuffer.mei, 1, 10)
                        DataTeigi.dummyhyouji(x).iro = 1
                        DataTeigi.dummyhyouji(x).mei = Str(DataTeigi.tekiyouno + x) & "(" & _
                        DataTeigi.DescriptionBuffer.senkana & "):" & hyouzi
                    End If
                Next

                hyoujikoumoku()
            Case 3
                lblhyoudai.Text = "勘定科目"
                lblkirikae.Text = "F.9=切替"
                Select Case keycode
                    Case Keys.PageDown
                        ' Accounts use a one-based start, so a page shows entries kamokuno to
                        ' kamokuno+14. For example, with kamokumax = 40 the start moves 1 → 16 →
                        ' 31. Another PageDown then beeps because 46 > 40, and on the page
                        ' starting at 31, slots 11 to 15 are blank.
                        If DataTeigi.kamokuno + 15 <= DataTeigi.kamokumax Then
                            DataTeigi.kamokuno = DataTeigi.kamokuno + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        If DataTeigi.kamokuno - 15 >= 1 Then
                            DataTeigi.kamokuno = DataTeigi.kamokuno - 15
                        Else
                            Beep()
                        End If
                End Select
                For x = 1 To 15
                    If DataTeigi.kamokuno + x - 1 > DataTeigi.kamokumax Then
                        DataTeigi.dummyhyouji(x).mei = Space(10)
                    Else
                        ' This is the only list whose colour varies: entries with kakunin = 1 show
                        ' blue (iro 1) and all others red.
                        If DataTeigi.hyoukamoku(DataTeigi.kamokuno + x - 1).kakunin = 1 Then
                            DataTeigi.dummyhyouji(x).iro = 1
                        Else
                            DataTeigi.dummyhyouji(x).iro = 0
                        End If
                        hyouzi = DataTeigi.hyoukamoku(DataTeigi.kamokuno + x - 1).hyoukamomei
                        DataTeigi.dummyhyouji(x).mei = Str(DataTeigi.hyoukamoku(DataTeigi.kamokuno + x - 1).kamokucode) & ":" & hyouzi
                    End If
                Next
                hyoujikoumoku()
            Case 4
                lblhyoudai.Text = "消費税区分"
                lblkirikae.Text = ""
                Select Case keycode
                    Case Keys.PageDown
                        ' The tax category list has a fixed upper bound of 23 entries instead of a
                        ' max field, so its pages start at 1 and 16.
                        If DataTeigi.shouhino + 15 <= 23 Then
                            DataTeigi.shouhino = DataTeigi.shouhino + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        If DataTeigi.shouhino - 15 >= 1 Then
                            DataTeigi.shouhino = DataTeigi.shouhino - 15
                        Else
                            Beep()
                        End If
                End Select
                For x = 1 To 15
                    If DataTeigi.shouhino + x - 1 > 23 Then
                        DataTeigi.dummyhyouji(x).mei = Space(10)
                    Else
                        hyouzi = DataTeigi.shouhizeikubun(DataTeigi.shouhino + x - 1).shouhimei
                        DataTeigi.dummyhyouji(x).iro = 1
                        DataTeigi.dummyhyouji(x).mei = Str(DataTeigi.shouhizeikubun(DataTeigi.shouhino + x - 1).shouhino) & ":" & hyouzi
                    End If
                Next
                hyoujikoumoku()
        End Select
    End Sub

    ''' <summary>
    ''' Copies each dummyhyouji slot to the label of the same number, colouring it blue when iro is
    ''' 1 and red for any other value. Any change to the panel's row count must be matched here and
    ''' in every loop in hyousentaku.
    ''' </summary>
    Sub hyoujikoumoku()
        Dim x As Integer
        For x = 1 To 15
            Select Case x
                Case 1
                    lblkamoku1.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku1.ForeColor = Color.Blue
                    Else
                        lblkamoku1.ForeColor = Color.Red
                    End If
                Case 2
                    lblkamoku2.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku2.ForeColor = Color.Blue
                    Else
                        lblkamoku2.ForeColor = Color.Red
                    End If
                Case 3
                    lblkamoku3.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku3.ForeColor = Color.Blue
                    Else
                        lblkamoku3.ForeColor = Color.Red
                    End If
                Case 4
                    lblkamoku4.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku4.ForeColor = Color.Blue
                    Else
                        lblkamoku4.ForeColor = Color.Red
                    End If
                Case 5
                    lblkamoku5.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku5.ForeColor = Color.Blue
                    Else
                        lblkamoku5.ForeColor = Color.Red
                    End If
                Case 6
                    lblkamoku6.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku6.ForeColor = Color.Blue
                    Else
                        lblkamoku6.ForeColor = Color.Red
                    End If
                Case 7
                    lblkamoku7.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku7.ForeColor = Color.Blue
                    Else
                        lblkamoku7.ForeColor = Color.Red
                    End If
                Case 8
                    lblkamoku8.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku8.ForeColor = Color.Blue
                    Else
                        lblkamoku8.ForeColor = Color.Red
                    End If
                Case 9
                    lblkamoku9.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku9.ForeColor = Color.Blue
                    Else
                        lblkamoku9.ForeColor = Color.Red
                    End If
                Case 10
                    lblkamoku10.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku10.ForeColor = Color.Blue
                    Else
                        lblkamoku10.ForeColor = Color.Red
                    End If
                Case 11
                    lblkamoku11.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku11.ForeColor = Color.Blue
                    Else
                        lblkamoku11.ForeColor = Color.Red
                    End If

                Case 12
                    lblkamoku12.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku12.ForeColor = Color.Blue
                    Else
                        lblkamoku12.ForeColor = Color.Red
                    End If
                Case 13
                    lblkamoku13.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku13.ForeColor = Color.Blue
                    Else
                        lblkamoku13.ForeColor = Color.Red
                    End If
                Case 14
                    lblkamoku14.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku14.ForeColor = Color.Blue
                    Else
                        lblkamoku14.ForeColor = Color.Red
                    End If
                Case 15
                    lblkamoku15.Text = DataTeigi.dummyhyouji(x).mei
                    If DataTeigi.dummyhyouji(x).iro = 1 Then
                        lblkamoku15.ForeColor = Color.Blue
                    Else
                        lblkamoku15.ForeColor = Color.Red
                    End If
            End Select
        Next
    End Sub
   
    Private Sub frmkisyuzan_Load1(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim processName As String = Process.GetCurrentProcess().ProcessName
        Dim ps() As System.Diagnostics.Process = System.Diagnostics.Process.GetProcessesByName(processName)
        ' GetProcessesByName includes this process, so an upper bound above 0 means another copy
        ' is already running. In that case this copy closes and ends.
        If UBound(ps) > 0 Then
            Me.Close()
            Me.Dispose()
            End
        End If

        ' The client size is read before and after maximising, and both sizes are passed to
        ' kakudai so it can scale the layout from the designed size to the screen size.
        Dim sssize As Size
        sssize = Me.ClientSize
        DataTeigi.maeheight = sssize.Height
        DataTeigi.maewidth = sssize.Width

        WindowState = FormWindowState.Maximized
        sssize = Me.ClientSize
        DataTeigi.goheight = sssize.Height
        DataTeigi.gowidth = sssize.Width

        'ヘッダーのところ
        Me.Height = DataTeigi.goheight
        Me.Width = DataTeigi.gowidth
        'レイアウトを適切に設定
        DataTeigi.kakudai(Me, DataTeigi.maewidth, DataTeigi.maeheight, DataTeigi.gowidth, DataTeigi.goheight, 0.0F)

        ' The data is set up in a fixed order. The account balances are refreshed by
        ' kamokuzankousin only after kamokunyusen(31) and siwakenyusen(31) have run. The auxiliary
        ' balances are refreshed by hojozankousin only after hojonyusen(31) and siwakenyusen(54).
        DataTeigi.drvkakunin()
        Snyusen.datanyusen(4, 0)
        DataTeigi.kamokuflag = 1
        DataTeigi.kamokuno = 1
        Snyusen.kamokunyusen(2, 0, 0)
        Snyusen.kamokunyusen(1, 0, 0)

        Snyusen.hojonyusen(0, 0, 0)


        Snyusen.kamokunyusen(31, 0, 0)

        Snyusen.siwakenyusen(31, 0)
        kzankeisan.kamokuzankousin()
        Snyusen.hojonyusen(31, 0, 0)
        Snyusen.siwakenyusen(54, 0)
        kzankeisan.hojozankousin()

        ' dataokikae(0) clears every entry box, so the form starts with no account or auxiliary
        ' entry chosen.
        DataTeigi.tuki = 0
        dataokikae(0)

        karigoukei.Value = 0
        kasigoukei.Value = 0
        sagaku.Value = 0

        Dim snen As String
        ' Trim strips the leading space that Str adds to the start value before it is formatted
        ' for the label.
        snen = Trim(Str(DataTeigi.kaidata.kaisihi))
        Label2.Text = "期首：" & DataTeigi.gennentukihi(snen)

        ' zankeisan must run first, because the three total boxes are filled from the karitoutal
        ' and kasitoutal it leaves. The difference box is debit minus credit.
        kzankeisan.zankeisan(0, 0)

        ' Load fills the same total boxes that later edits refresh.
        goukeikari.Text = DataTeigi.karitoutal
        goukeikasi.Text = DataTeigi.kasitoutal
        goukeisagaku.Text = DataTeigi.karitoutal - DataTeigi.kasitoutal

        ' The page indexes are reset and the account list is reloaded with kamokuflag 1, the same
        ' order F9 uses. Focusing kamokunyu then fires its GotFocus, which shows and fills the
        ' panel.
        DataTeigi.kamokuno = 0
        DataTeigi.hojono = 0
        DataTeigi.kamokuflag = 1
        Snyusen.kamokunyusen(1, 0, 0)
        'コントロールの初期化
        kamokunyu.Focus()
    End Sub

    ''' <summary>
    ''' Turns each account's month totals into one signed balance, hands the account table and then
    ''' the auxiliary table to Snyusen, and ends the program. Auxiliary amounts edited on this form
    ''' reach Snyusen only through this handler.
    ''' </summary>
    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim x As Integer
       
        For x = 1 To 216
            Select Case x
                ' Accounts in these number ranges take debit minus credit, and all others take
                ' credit minus debit. For example, debit 1000 and credit 300 give 700 for account
                ' 5, but -700 for account 80.
                Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                    DataTeigi.kamokuzan(0, x).kingaku = DataTeigi.kamokuzan(0, x).karitukikei - DataTeigi.kamokuzan(0, x).kasitukikei
                Case Else
                    DataTeigi.kamokuzan(0, x).kingaku = -DataTeigi.kamokuzan(0, x).karitukikei + DataTeigi.kamokuzan(0, x).kasitukikei
            End Select
        Next
        Snyusen.kamokunyusen(32, 0, 0)
        For x = 1 To DataTeigi.kaidata.maxhojo
            ' Each auxiliary entry is signed by the account number it belongs to, using the same
            ' ranges as the account loop, so an entry and its account agree in sign.
            Select Case DataTeigi.hojozan(0, x).kamokuno
                Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                    DataTeigi.hojozan(0, x).kingaku = DataTeigi.hojozan(0, x).karitukikei - DataTeigi.hojozan(0, x).kasitukikei
                Case Else
                    DataTeigi.hojozan(0, x).kingaku = -DataTeigi.hojozan(0, x).karitukikei + DataTeigi.hojozan(0, x).kasitukikei
            End Select
        Next
        ' End stops the whole program right after the call, so nothing placed after it in this
        ' handler would run.
        Snyusen.hojonyusen(32, 0, 0)
        End


    End Sub
  
    ''' <summary>
    ''' Resets screen fields or shared buffers by kind. Kind 0 clears the entry boxes, and kinds 2
    ''' to 4 zero the auxiliary, counterparty and description buffers, padding their text with
    ''' spaces to 1 and 24, 24 or 32 characters. Any other value does nothing.
    ''' </summary>
    Private Sub dataokikae(ByVal syurui As Integer)
        Select Case syurui
            Case 0
                kamokunyu.Text = ""
                kamokumei.Text = ""
                karinyu.Text = 0
                kasinyu.Text = 0
                hojonyu.Text = 0
                sehojomei.Text = ""
                hojokarinyu.Text = 0
                hojokasinyu.Text = 0
            Case 2
                DataTeigi.AuxiliaryBuffer.kakunin = 0
                DataTeigi.AuxiliaryBuffer.hojono = 0
                DataTeigi.AuxiliaryBuffer.hojo = 0
                DataTeigi.AuxiliaryBuffer.kamokuno = 0
                DataTeigi.AuxiliaryBuffer.kamokucode = 0
                DataTeigi.AuxiliaryBuffer.senkana = Space(1)
                DataTeigi.AuxiliaryBuffer.mei = Space(24)
            Case 3
                DataTeigi.dummyaitesaki.kakunin = 0
                DataTeigi.dummyaitesaki.aitesakino = 0
                DataTeigi.dummyaitesaki.kamokuno = 0
                DataTeigi.dummyaitesaki.kamokucode = 0
                DataTeigi.dummyaitesaki.senkana = Space(1)
                DataTeigi.dummyaitesaki.mei = Space(24)
            Case 4
                DataTeigi.DescriptionBuffer.kakunin = 0
                DataTeigi.DescriptionBuffer.DescriptionNumber = 0
                DataTeigi.DescriptionBuffer.kamokuno = 0
                DataTeigi.DescriptionBuffer.kamokucode = 0
                DataTeigi.DescriptionBuffer.senkana = Space(1)
                DataTeigi.DescriptionBuffer.mei = Space(32)
        End Select
    End Sub
    ''' <summary>
    ''' Entering the account box shows the panel at the account list's first page, labelled for the
    ''' current kamokuflag.
    ''' </summary>
    Private Sub kamokunyu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kamokunyu.GotFocus
        kamokuhyou.Visible = True
        Select Case DataTeigi.kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        DataTeigi.kamokuno = 1
        hyousentaku(3, 0)
    End Sub
    Private Sub kamokunyu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles kamokunyu.KeyDown

        Dim x As Integer
        Dim y As Integer
   
        Select Case e.KeyCode
            Case Keys.F9
                '切り替えを減らし表示方法を一緒に
                Select Case DataTeigi.kamokuflag
                    ' F9 flips kamokuflag between 0 and 1, changes the label to match, then
                    ' reloads the list and redraws from page one. The reload must come after the
                    ' flag changes.
                    Case 0
                        DataTeigi.kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        DataTeigi.kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                Snyusen.kamokunyusen(1, 0, 0)
                DataTeigi.kamokuno = 1
                hyousentaku(3, 0)
            Case Keys.PageUp, Keys.PageDown
                hyousentaku(3, e.KeyCode)

            Case Keys.Enter, Keys.Down
                ' Val turns an empty or non-numeric entry into 0. In that case focus moves to
                ' Button1 and no account is looked up.
                If Val(kamokunyu.Value) = 0 Then
                    Button1.Focus()
                    Exit Sub
                End If
                x = 0
                ' The typed value is a code, not an index. The first kamoku row whose kamokucode
                ' matches is used, and its record becomes senkamoku. If no row matches, both boxes
                ' are cleared and focus stays here.
                For y = 1 To 216
                    If Val(kamokunyu.Value) = DataTeigi.kamoku(y).kamokucode Then
                        kamokumei.Text = DataTeigi.kamoku(y).hyoukamomei
                        DataTeigi.senkamoku = DataTeigi.kamoku(y)
                        x = 1
                        Exit For
                    End If
                Next

                If x = 0 Then
                    kamokunyu.Text = ""
                    kamokumei.Text = ""
                Else
                    ' Balances are indexed by the account's kamokuno, not by the code typed. The
                    ' stored debit and credit totals are shown so they can be edited.
                    DataTeigi.dummykamokuzan = DataTeigi.kamokuzan(0, DataTeigi.senkamoku.kamokuno)
                    karinyu.Text = DataTeigi.dummykamokuzan.karitukikei
                    kasinyu.Text = DataTeigi.dummykamokuzan.kasitukikei
                    karinyu.Focus()
                End If
        End Select
    End Sub

    Private Sub kamokunyu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kamokunyu.LostFocus
        kamokuhyou.Visible = False
    End Sub
    ''' <summary>
    ''' Both amount boxes are read, so leaving either one stores the debit and credit together.
    ''' kingaku is reset to 0 because Button1 derives it later.
    ''' </summary>
    Private Sub kasinyu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kasinyu.LostFocus
        DataTeigi.dummykamokuzan.kakunin = 1
        DataTeigi.dummykamokuzan.kamokuno = DataTeigi.senkamoku.kamokuno
        DataTeigi.dummykamokuzan.karitukikei = Val(karinyu.Value)
        DataTeigi.dummykamokuzan.kasitukikei = Val(kasinyu.Value)
        DataTeigi.dummykamokuzan.kingaku = 0
        ' The edited record replaces the account's slot in kamokuzan(0, n) before Snyusen is
        ' called with that number, and before the totals are recomputed.
        DataTeigi.kamokuzan(0, DataTeigi.senkamoku.kamokuno) = DataTeigi.dummykamokuzan
        Snyusen.kamokunyusen(6, DataTeigi.senkamoku.kamokuno, 0)
        kzankeisan.zankeisan(0, 0)
        ' Only this handler refreshes the total boxes after an edit. After that it returns focus
        ' to the account box for the next code.
        goukeikari.Text = DataTeigi.karitoutal
        goukeikasi.Text = DataTeigi.kasitoutal
        goukeisagaku.Text = DataTeigi.karitoutal - DataTeigi.kasitoutal
        kamokunyu.Focus()
    End Sub

    ''' <summary>
    ''' The auxiliary list is loaded for the account code typed in hojokamonyu, so that box should
    ''' be filled first. The panel then starts at the first page.
    ''' </summary>
    Private Sub hojonyu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles hojonyu.GotFocus
        kamokuhyou.Visible = True
        Snyusen.hojonyusen(1, hojokamonyu.Value, 0)
        DataTeigi.hojono = 0
        hyousentaku(0, 0)
    End Sub

    Private Sub hojonyu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles hojonyu.KeyDown
        Dim hojostr As String
        Select Case e.KeyCode
            Case Keys.PageUp, Keys.PageDown
                hyousentaku(0, e.KeyCode)
            Case Keys.Enter
                hojostr = hojonyu.Value
                ' Val turns an empty or non-numeric entry into 0, which is handled by the else
                ' branch below.
                DataTeigi.hojorenban = Val(hojostr)
                ' Only 1 to hojomax index this account's list; hyouhojo past hojomax holds an
                ' earlier list. Any other number, as zero or an empty entry, loads nothing and
                ' clears the name, and the amounts go to the unused hojozan(0, 0). hyouhojo maps the
                ' typed list number to the hojozan index through its hojono.
                If DataTeigi.hojorenban >= 1 And DataTeigi.hojorenban <= DataTeigi.hojomax Then
                    sehojomei.Text = DataTeigi.hyouhojo(DataTeigi.hojorenban).mei
                    hojokarinyu.Text = DataTeigi.hojozan(0, DataTeigi.hyouhojo(DataTeigi.hojorenban).hojono).karitukikei
                    hojokasinyu.Text = DataTeigi.hojozan(0, DataTeigi.hyouhojo(DataTeigi.hojorenban).hojono).kasitukikei
                Else
                    DataTeigi.hojorenban = 0
                    sehojomei.Text = ""
                End If
        End Select

    End Sub


    Private Sub hojonyu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles hojonyu.LostFocus
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Entering the box reloads the stored credit for the chosen entry, so text typed earlier but
    ''' not confirmed with Enter is replaced.
    ''' </summary>
    Private Sub hojokasinyu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles hojokasinyu.GotFocus
        hojokasinyu.Text = DataTeigi.hojozan(0, DataTeigi.hyouhojo(DataTeigi.hojorenban).hojono).kasitukikei
    End Sub

    Private Sub hojokasikingaku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles hojokasinyu.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Only Enter stores the credit into hojozan. Leaving the box without pressing
                ' Enter keeps the old value.
                DataTeigi.hojozan(0, DataTeigi.hyouhojo(DataTeigi.hojorenban).hojono).kasitukikei = Val(hojokasinyu.Value)
        End Select
    End Sub

    ''' <summary>
    ''' Leaving the credit box always sends focus back to hojonyu. Its GotFocus then reloads the
    ''' list, so the next auxiliary entry can be chosen.
    ''' </summary>
    Private Sub hojokasinyu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles hojokasinyu.LostFocus
        hojonyu.Focus()
    End Sub
    ''' <summary>
    ''' The auxiliary account box shows the same account panel as kamokunyu and starts at the first
    ''' page.
    ''' </summary>
    Private Sub hojokamonyu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles hojokamonyu.GotFocus
        kamokuhyou.Visible = True
        Select Case DataTeigi.kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        DataTeigi.kamokuno = 1
        hyousentaku(3, 0)
    End Sub
    Private Sub hojokamonyu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles hojokamonyu.KeyDown
        Dim x As Integer
        Dim y As Integer
        Select Case e.KeyCode
            Case Keys.F9
                '切り替えを減らし表示方法を一緒に
                Select Case DataTeigi.kamokuflag
                    Case 0
                        DataTeigi.kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        DataTeigi.kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                Snyusen.kamokunyusen(1, 0, 0)
                DataTeigi.kamokuno = 1
                hyousentaku(3, 0)
            Case Keys.PageUp, Keys.PageDown
                hyousentaku(3, e.KeyCode)

            ' This uses the same lookup as kamokunyu, by the first matching code, and also sets
            ' senkamoku. A match only moves focus to hojonyu and loads no amounts. A value of 0
            ' sends focus to Button1.
            Case Keys.Enter, Keys.Down
                If Val(hojokamonyu.Value) = 0 Then
                    Button1.Focus()
                    Exit Sub
                End If
                x = 0
                For y = 1 To 216
                    If Val(hojokamonyu.Value) = DataTeigi.kamoku(y).kamokucode Then
                        hokamokumei.Text = DataTeigi.kamoku(y).hyoukamomei
                        DataTeigi.senkamoku = DataTeigi.kamoku(y)
                        x = 1
                        Exit For
                    End If
                Next

                If x = 0 Then
                    hojokamonyu.Text = ""
                    hokamokumei.Text = ""
                Else
                    hojonyu.Focus()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Entering the box reloads the stored debit for the entry chosen by hojorenban, replacing any
    ''' text typed earlier but not confirmed with Enter.
    ''' </summary>
    Private Sub hojokarinyu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles hojokarinyu.GotFocus
        hojokarinyu.Text = DataTeigi.hojozan(0, DataTeigi.hyouhojo(DataTeigi.hojorenban).hojono).karitukikei

    End Sub

    Private Sub hojokarinyu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles hojokarinyu.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Only Enter writes the typed debit into hojozan. Nothing is sent to Snyusen here.
                DataTeigi.hojozan(0, DataTeigi.hyouhojo(DataTeigi.hojorenban).hojono).karitukikei = Val(hojokarinyu.Value)
        End Select
    End Sub

    ''' <summary>
    ''' This stores the same record as kasinyu_LostFocus, so moving from debit to credit already
    ''' saves both amounts. It leaves the total boxes as they are.
    ''' </summary>
    Private Sub karinyu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles karinyu.LostFocus
        DataTeigi.dummykamokuzan.kakunin = 1
        DataTeigi.dummykamokuzan.kamokuno = DataTeigi.senkamoku.kamokuno
        DataTeigi.dummykamokuzan.karitukikei = Val(karinyu.Value)
        DataTeigi.dummykamokuzan.kasitukikei = Val(kasinyu.Value)
        DataTeigi.dummykamokuzan.kingaku = 0
        DataTeigi.kamokuzan(0, DataTeigi.senkamoku.kamokuno) = DataTeigi.dummykamokuzan
        Snyusen.kamokunyusen(6, DataTeigi.senkamoku.kamokuno, 0)
        kzankeisan.zankeisan(0, 0)
    End Sub

End Class
