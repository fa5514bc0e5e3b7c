Imports siwakenyu

''' <summary>
''' Drives frmsiwakenyu through focus and key presses the way a user types, then reads back what the
''' form wrote to suisiwake.dum and the company data.
''' </summary>
Public Class SiwakenyuTests
    Inherits WorkFolder

    ''' <summary>A company whose year runs 4 to 3, with 111 現金, 612 売上高 and 852 消耗品費 selected.</summary>
    Private Function Hiraku() As frmsiwakenyu
        datashoki(0)
        kaidata.kfile = "ke"
        kaidata.kaisihi = "310401"
        kaidata.kimatuhi = "320331"
        shokikamoku(0)
        ' Every account gets tax class 1 and its display name set to its own name, but only codes
        ' 111, 612 and 852 get kakunin = 1, so only those three count as selected.
        For i As Integer = 1 To 216
            kamoku(i).shouhino = 1
            kamoku(i).hyoukamomei = kamoku(i).kamokumei
            If {111, 612, 852}.Contains(kamoku(i).kamokucode) Then kamoku(i).kakunin = 1
        Next
        ' The account table and company data are loaded here, before New frmsiwakenyu, so the form
        ' is built after they are in place.
        kamokunyusen(3, 0, 0)
        datanyusen(3, 0)
        Dim f As New frmsiwakenyu
        f.Show()
        f.Activate()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Types row n from its day box on as a user does, stopping before the box named owari.</summary>
    Private Shared Sub Gyou(ByVal f As Form, ByVal n As Integer, ByVal owari As String, ByVal ParamArray atai() As String)
        ' The values come in pairs (box prefix, text), and each key takes the row number as a
        ' suffix: for row 1, "hinyu","5" gives d("hinyu1") = "5". An odd count of values makes
        ' atai(i + 1) run past the end.
        Dim d As New Dictionary(Of String, String)
        For i As Integer = 0 To atai.Length - 1 Step 2
            d(atai(i) & n) = atai(i + 1)
        Next
        ' A row is allowed at most 20 Enter presses. If it takes more, focus never reached the
        ' end, and the exception names the box where it stopped.
        For i As Integer = 1 To 20
            Dim c As Control = Focused(f)
            ' The owari box is tested before anything is typed, so it is left focused and
            ' untouched. An empty owari gives just the row number, which no box name equals, so
            ' the row runs on to tekiyoumei.
            If c.Name = owari & n Then Exit Sub
            ' Boxes with no value in d still get Enter, which keeps whatever they already show.
            If d.ContainsKey(c.Name) Then c.Text = d(c.Name)
            Press(c, Keys.Enter)
            ' This check comes after Press, so the Enter in the summary box is sent and the row is
            ' completed.
            If c.Name = "tekiyoumei" & n Then Exit Sub
        Next
        Throw New Exception("row " & n & " stuck at " & Focused(f).Name)
    End Sub

    Private Shared Sub Shiwake(ByVal f As Form, ByVal n As Integer, ByVal hi As String)
        ' This is a standard row: day hi, debit 852, credit 111 and 1000, with the summary ボールペン.
        ' It is typed through to the Enter in tekiyoumei.
        Gyou(f, n, "", "hinyu", hi, "karikamoku", "852", "kasikamoku", "111", "karikingaku", "1000", "tekiyoumei", "ボールペン")
    End Sub

    Private Sub Tuki(ByVal f As Form, ByVal m As Integer)
        K(f, "tukinyu").Focus()
        Application.DoEvents()
        Nyuryoku(f, "tukinyu", m.ToString())
    End Sub

    Private Function Kiroku(ByVal n As Integer) As TGsiwake
        Dim s As New TGsiwake
        Dim fn As Integer = FreeFile()
        ' Record n (counting from 1) is read with the record length of TGsiwake. The file is
        ' opened and closed on each call, so every read sees what the form has saved so far.
        FileOpen(fn, C("c:\kosumodum\suisiwake.dum"), OpenMode.Random, , , Len(s))
        FileGet(fn, s, n)
        FileClose(fn)
        Return s
    End Function

    Private Shared Function Kaisu() As Integer
        ' The company data is reloaded first, so the count is the stored one and not the value
        ' left in memory.
        datanyusen(4, 0)
        Return kaidata.maxsuisiwake
    End Function

    <Fact>
    Public Sub RowsAreRegisteredInSuisiwake()
        Dim f As frmsiwakenyu = Hiraku()
        Tuki(f, 4)
        ' Row 1 also fills aitesakimei. Only karikingaku is typed, yet the record holds 1000 on
        ' both sides.
        Gyou(f, 1, "", "hinyu", "5", "karikamoku", "852", "kasikamoku", "111", "karikingaku", "1000", "aitesakimei", "文具店", "tekiyoumei", "ボールペン")
        Assert.True(f.hinyu2.Focused)
        Shiwake(f, 2, "6")
        Dim s As TGsiwake = Kiroku(1)
        ' Month 4 comes from Tuki and day 5 from the row. flag and denno are both 1 for the first
        ' entry.
        Assert.Equal({1, 1, 4, 5, 852, 111, 1000, 1000}, {s.flag, s.denno, s.tuki, s.hi, s.karicode, s.kasicode, CInt(s.karikingaku), CInt(s.kasikingaku)})
        Assert.Equal("文具店", Trim(s.aitesaki))
        Assert.Equal("ボールペン", Trim(s.tekiyou))
        Assert.Equal(6, Kiroku(2).hi)
        Assert.Equal(2, Kaisu())
    End Sub

    <Fact>
    Public Sub NewMonthStartsEmptyAndItsRowSixIsANewEntry()
        Dim f As frmsiwakenyu = Hiraku()
        Tuki(f, 4)
        For n As Integer = 1 To 6
            Shiwake(f, n, n.ToString())
        Next
        ' Row 6 scrolled; going back up past row 1 brings April's entries down to row 6 again.
        For n As Integer = 1 To 6
            Press(Focused(f), Keys.Up)
        Next
        Assert.Equal("6", f.hinyu6.Text)
        CType(K(f, "Button2"), Button).PerformClick()
        Application.DoEvents()
        ' After Button2 the month box takes 5, and the form opens May with focus in row 1 and row
        ' 6 empty.
        Nyuryoku(f, "tukinyu", "5")
        Assert.True(f.hinyu1.Focused)
        Assert.Equal("", f.hinyu6.Text & f.karikamoku6.Text & f.tekiyoumei6.Text)
        ' Rows 1 to 5 only get a day and Down, never the row's Enter, so none of them is saved.
        ' The count rises from 6 to 7 through row 6 alone.
        For n As Integer = 1 To 5
            f.Controls.Find("hinyu" & n, True)(0).Text = "10"
            Press(Focused(f), Keys.Down)
        Next
        Shiwake(f, 6, "10")
        ' April's sixth entry is still record 6, and May's entry is added as record 7 instead of
        ' overwriting it.
        Assert.Equal({4, 6}, {Kiroku(6).tuki, Kiroku(6).hi})
        Assert.Equal({5, 10}, {Kiroku(7).tuki, Kiroku(7).hi})
        Assert.Equal(7, Kaisu())
    End Sub

    <Fact>
    Public Sub DateOrderShowsTheLatestDayLast()
        Dim f As frmsiwakenyu = Hiraku()
        Tuki(f, 4)
        Shiwake(f, 1, "20")
        Shiwake(f, 2, "5")
        Dim b As Button = CType(K(f, "hihyouji"), Button)
        ' The click switches to date order. The button then offers to switch back to entry order,
        ' and focus moves to Button2.
        b.PerformClick()
        Application.DoEvents()
        Assert.Equal("入力順の表示に変更", b.Text)
        Assert.True(K(f, "Button2").Focused)
        Tuki(f, 4)
        ' A month reopens with its last entry in row 1. In date order that is day 20, entered
        ' first; in entry order it is day 5.
        Assert.Equal("20", f.hinyu1.Text)
        b.PerformClick()
        Tuki(f, 4)
        Assert.Equal("5", f.hinyu1.Text)
    End Sub

    <Fact>
    Public Sub PartnerRegisteredInThePanelIsFoundByNumber()
        Dim f As frmsiwakenyu = Hiraku()
        Tuki(f, 4)
        Gyou(f, 1, "aitesakiban", "hinyu", "5", "karikamoku", "852", "kasikamoku", "111", "karikingaku", "1000")
        ' F1 in the partner number box opens the registration panel, with 1 offered in the focused
        ' box.
        Press(f.aitesakiban1, Keys.F1)
        Assert.Equal("1", Focused(f).Text)
        Nyuryoku(f, "aitesakinonyu", "1")
        Nyuryoku(f, "aitesakimeinyu", "文具店")
        Nyuryoku(f, "aitesakikananyu", "ﾌ")
        Assert.True(K(f, "aitesakicmd0").Focused)
        CType(K(f, "aitesakicmd0"), Button).PerformClick()
        Application.DoEvents()
        Assert.False(K(f, "koutouroku").Visible)
        ' Once the panel is closed, number 1 looks up the partner just saved and fills in its
        ' name. The reloaded company data counts one partner.
        Nyuryoku(f, "aitesakiban1", "1")
        Assert.Equal("文具店", f.aitesakimei1.Text)
        datanyusen(4, 0)
        Assert.Equal(1, kaidata.maxaitesaki)
    End Sub

    <Fact>
    Public Sub EntryWhoseSubAccountsWereDeletedShowsNoSubAccount()
        Dim f As frmsiwakenyu = Hiraku()
        For i As Integer = 1 To 216
            ' hojoflag = 1 on 111 and 852 makes their rows ask for a sub-account. Each account
            ' gets two: A and B under 852, C and D under 111.
            If {111, 852}.Contains(kamoku(i).kamokucode) Then kamoku(i).hojoflag = 1
        Next
        kaidata.maxhojo = 4
        HojoTouroku(1, 852, "A", 1)
        HojoTouroku(2, 852, "B", 1)
        HojoTouroku(3, 111, "C", 1)
        HojoTouroku(4, 111, "D", 1)
        hojonyusen(0, 0, 0)
        Tuki(f, 4)
        Gyou(f, 1, "", "hinyu", "5", "karikamoku", "852", "karihojo", "2", "kasikamoku", "111", "kasihojo", "2", "karikingaku", "1000", "tekiyoumei", "ボールペン")
        ' The record stores the overall number, not the one typed. List number 2 under 852 is B,
        ' which is 2, and list number 2 under 111 is D, which is 4.
        Assert.Equal({2, 4}, {Kiroku(1).karihojono, Kiroku(1).kasihojono})
        ' B and D are deleted in tourokunyu; the entry keeps their numbers.
        HojoTouroku(2, 852, "B", 9)
        HojoTouroku(4, 111, "D", 9)
        hojonyusen(0, 0, 0)
        Tuki(f, 4)
        Assert.Equal("852", f.karikamoku1.Text)
        ' With B and D gone, the row still shows account 852 but leaves both sub-account numbers
        ' and names blank.
        Assert.Equal({"", "", "", ""}, {Trim(f.karihojomei1.Text), f.karihojo1.Text, Trim(f.kasihojomei1.Text), f.kasihojo1.Text})
    End Sub

    <Fact>
    Public Sub UpInRowOneBlanksARowThatReceivesAnEmptyRecord()
        Dim f As frmsiwakenyu = Hiraku()
        Tuki(f, 4)
        Shiwake(f, 1, "5")
        Shiwake(f, 2, "6")
        ' The month opens with entry 2 in row 1; the user clicks row 4 and enters entry 3 there.
        Tuki(f, 4)
        f.hinyu4.Focus()
        Application.DoEvents()
        Shiwake(f, 4, "7")
        f.hinyu1.Focus()
        Application.DoEvents()
        Press(f.hinyu1, Keys.Up)
        ' Up in row 1 moves every row down one and brings entry 1 in at the top. The entry typed
        ' in row 4 lands in row 5, and row 4 becomes blank.
        Assert.Equal({"5", "6", "", "", "7"}, {f.hinyu1.Text, f.hinyu2.Text, f.hinyu3.Text, f.hinyu4.Text, f.hinyu5.Text})
        ' The whole of row 4 is emptied, including its summary, not just its day.
        Assert.Equal("", f.tekiyoumei4.Text)
    End Sub
End Class
