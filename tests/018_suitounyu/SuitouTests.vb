Imports suitounyu

''' <summary>
''' Drives frmsuitou, the cash book, through the keyboard. It checks the running balances on screen
''' and the entries written to suisiwake.dum.
''' </summary>
Public Class SuitouTests
    Inherits WorkFolder

    ''' <summary>A company whose year runs 4 to 3, 111 現金 opening at 100,000.</summary>
    Private Function Hiraku() As frmsuitou
        datashoki(0)
        kaidata.kfile = "ke"
        kaidata.kaisihi = "310401"
        kaidata.kimatuhi = "320331"
        shokikamoku(0)
        ' Every account is marked kakunin = 1. Only code 111 gets an opening balance in
        ' kamokuzan(0, i), 100000; all other accounts open at 0.
        For i As Integer = 1 To 216
            kamoku(i).shouhino = 1
            kamoku(i).hyoukamomei = kamoku(i).kamokumei
            kamoku(i).kakunin = 1
            kamokuzan(0, i).kamokuno = i
            kamokuzan(0, i).kingaku = If(kamoku(i).kamokucode = 111, 100000, 0)
        Next
        kamokunyusen(3, 0, 0)
        kamokunyusen(32, 0, 0)
        datanyusen(3, 0)
        Dim f As New frmsuitou
        f.Show()
        f.Activate()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function V(ByVal f As Form, ByVal name As String) As String
        ' This reads Value rather than Text. Text carries comma grouping and shows 0 as blank,
        ' while Value gives plain digits, as CsmCtlTests shows.
        Return CType(K(f, name), CsmCtl.textex).Value
    End Function

    ''' <summary>Month, account 111 and tax class 1 in the header.</summary>
    Private Shared Sub Tuki(ByVal f As Form, ByVal m As Integer)
        K(f, "tukinyu").Focus()
        Application.DoEvents()
        Nyuryoku(f, "tukinyu", m.ToString())
        Nyuryoku(f, "suikamokunyu", "111")
        Nyuryoku(f, "suishounyu", "1")
    End Sub

    ''' <summary>Types row n from its day box to the Enter in its 出金 box, as a user does.</summary>
    Private Shared Sub Gyou(ByVal f As Form, ByVal n As Integer, ByVal hi As String, ByVal kamoku As String, ByVal nyukin As String, ByVal shukin As String)
        Dim d As New Dictionary(Of String, String) From {{"hinyu", hi}, {"karikamoku", kamoku}, {"karikingaku", nyukin}, {"kasikingaku", shukin}}
        ' A row is allowed at most 20 Enter presses, and the exception names the box where focus
        ' stuck.
        For i As Integer = 1 To 20
            Dim c As Control = Focused(f)
            ' The row number is removed from the box name, so the name matches the dictionary
            ' keys.
            Dim name As String = c.Name.Replace(n.ToString(), "")
            If d.ContainsKey(name) Then c.Text = d(name)
            Press(c, Keys.Enter)
            ' The row ends after the Enter in its 出金 box, even when that box is left blank.
            If name = "kasikingaku" Then Exit Sub
        Next
        Throw New Exception("row " & n & " stuck at " & Focused(f).Name)
    End Sub

    Private Function Kiroku(ByVal n As Integer) As TGsiwake
        Dim s As New TGsiwake
        Dim fn As Integer = FreeFile()
        FileOpen(fn, C("c:\kosumodum\suisiwake.dum"), OpenMode.Random, , , Len(s))
        FileGet(fn, s, n)
        FileClose(fn)
        Return s
    End Function

    <Fact>
    Public Sub CashRowsInAndOutWithTheRunningBalance()
        Dim f As frmsuitou = Hiraku()
        Tuki(f, 4)
        Assert.Equal("100000", V(f, "tukishozan"))
        Assert.True(K(f, "hinyu1").Focused)
        Gyou(f, 1, "10", "612", "5000", "")
        ' 100000 opening plus 5000 in gives 105000. After that, 2000 out leaves 103000.
        Assert.Equal("105000", V(f, "zannyu1"))
        Gyou(f, 2, "12", "852", "", "2000")
        Assert.Equal("103000", V(f, "zannyu2"))
        Assert.True(K(f, "hinyu3").Focused)
        Dim s As TGsiwake = Kiroku(1)
        ' Cash received is stored with 111 as debit and the typed account as credit. A payment is
        ' stored the other way round, with 852 as debit and 111 as credit.
        Assert.Equal({1, 4, 10, 111, 612, 5000, 5000}, {s.flag, s.tuki, s.hi, s.karicode, s.kasicode, CInt(s.karikingaku), CInt(s.kasikingaku)})
        s = Kiroku(2)
        Assert.Equal({1, 4, 12, 852, 111, 2000, 2000}, {s.flag, s.tuki, s.hi, s.karicode, s.kasicode, CInt(s.karikingaku), CInt(s.kasikingaku)})
    End Sub

    <Fact>
    Public Sub MonthReopensWithItsLastEntryAndTheNextStartsFromItsClose()
        Dim f As frmsuitou = Hiraku()
        Tuki(f, 4)
        Gyou(f, 1, "10", "612", "5000", "")
        Gyou(f, 2, "12", "852", "", "2000")
        CType(K(f, "Button2"), Button).PerformClick()
        Application.DoEvents()
        Tuki(f, 4)
        Assert.Equal("100000", V(f, "tukishozan"))
        ' April reopens at its opening balance of 100000. Row 1 shows the last entry (day 12) with
        ' its balance of 103000, and focus waits in row 2.
        Assert.Equal({"12", "852", "2000", "103000"}, {K(f, "hinyu1").Text, K(f, "karikamoku1").Text, V(f, "kasikingaku1"), V(f, "zannyu1")})
        Assert.True(K(f, "hinyu2").Focused)
        CType(K(f, "Button2"), Button).PerformClick()
        Application.DoEvents()
        Tuki(f, 5)
        ' May opens at April's closing balance of 103000.
        Assert.Equal("103000", V(f, "tukishozan"))
        Assert.True(K(f, "hinyu1").Focused)
    End Sub

    <Fact>
    Public Sub PlusKeepsTheDayTypedInTheRowAndFillsABlankOneFromAbove()
        Dim f As frmsuitou = Hiraku()
        Tuki(f, 4)
        Gyou(f, 1, "10", "612", "5000", "")
        K(f, "hinyu2").Text = "12"
        Press(K(f, "hinyu2"), Keys.Add)
        ' Plus keeps a day that is already typed in the row.
        Assert.Equal("12", K(f, "hinyu2").Text)
        Gyou(f, 2, "", "852", "", "2000")
        Press(K(f, "hinyu3"), Keys.Add)
        ' Plus in a blank day box copies the day from the row above, 12, and moves focus on to the
        ' account box.
        Assert.Equal("12", K(f, "hinyu3").Text)
        Assert.True(K(f, "karikamoku3").Focused)
        Assert.Equal(12, Kiroku(2).hi)
    End Sub

    <Fact>
    Public Sub UnknownAccountBeepsAndZeroGoesToTheEndButton()
        Dim f As frmsuitou = Hiraku()
        K(f, "tukinyu").Focus()
        Application.DoEvents()
        Nyuryoku(f, "tukinyu", "4")
        Nyuryoku(f, "suikamokunyu", "100")
        ' 100 is not an account, so focus stays in the box and no name is shown.
        Assert.True(K(f, "suikamokunyu").Focused)
        Assert.Equal("", K(f, "suikamomei").Text)
        Nyuryoku(f, "suikamokunyu", "0")
        ' Account 0 sends focus to Button3 and colours it red.
        Assert.True(K(f, "Button3").Focused)
        Assert.Equal(Color.Red, K(f, "Button3").BackColor)
    End Sub
End Class
