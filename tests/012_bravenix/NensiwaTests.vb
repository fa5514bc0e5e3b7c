Imports System.IO
Imports bravenix

Public Class NensiwaTests
    Inherits ShinkiKaisha

    ''' <summary>
    ''' Types into the fields as a user does: each field the form moves to gets its value (fields not
    ''' named keep what the form puts in) and Enter, up to Enter on the field named last.
    ''' </summary>
    Private Shared Sub Nyuryoku(ByVal f As Form, ByVal ParamArray kv() As String)
        ' kv holds name/value pairs. Each Enter moves focus, and up to 30 presses are allowed
        ' before the throw below.
        For n As Integer = 1 To 30
            Dim c As TextBox = f.ActiveControl
            ' Row fields end in their row number, so "tukinyu1" to "tukinyu6" all match the name
            ' "tukinyu".
            Dim mei As String = c.Name.TrimEnd("123456".ToCharArray())
            Dim i As Integer = Array.IndexOf(kv, mei)
            If i >= 0 Then c.Text = kv(i + 1)
            Press(c, Keys.Enter)
            ' Stops after Enter on the field named in the last pair, wherever it falls in the
            ' form's field order.
            If i = kv.Length - 2 Then Exit Sub
        Next
        Throw New Exception("input did not reach " & kv(kv.Length - 2))
    End Sub

    ''' <summary>One entry on the current row: month, day 10, accounts (tax classes), amount, description.</summary>
    Private Shared Sub Gyou(ByVal f As frmnensiwa, ByVal tuki As Integer, ByVal kari As String, ByVal karishou As String, ByVal kasi As String, ByVal kasishou As String, ByVal kin As Long, ByVal tekiyou As String)
        ' The Integer and Long values become strings in this list. Only tekiyoumei needs to come
        ' last, because it ends the typing.
        Dim kv As New List(Of String) From {"tukinyu", tuki, "hinyu", "10", "karikamoku", kari, "kasikamoku", kasi, "karikingaku", kin, "kasikingaku", kin, "tekiyoumei", tekiyou}
        ' Index 6 is just after the karikamoku pair, at indexes 4 and 5.
        If karishou IsNot Nothing Then kv.InsertRange(6, {"karishou", karishou})
        ' Inserting at IndexOf + 2 places kasishou after the kasikamoku pair, even when karishou
        ' has already shifted it.
        If kasishou IsNot Nothing Then kv.InsertRange(kv.IndexOf("kasikamoku") + 2, {"kasishou", kasishou})
        Nyuryoku(f, kv.ToArray())
    End Sub

    Private Function Hyouji() As frmnensiwa
        Kaisha()
        Dim f As frmnensiwa = Global.bravenix.My.MyProject.Forms.frmnensiwa
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Kiroku(ByVal n As Integer) As DataTeigi.TGsiwake
        Dim r As New DataTeigi.TGsiwake
        ' Reads record n, counted from 1, by random access with the record length of TGsiwake on
        ' file number 9.
        FileOpen(9, "c:\kosumodum\suisiwake.dum", OpenMode.Random, , , Len(r))
        FileGet(9, r, n)
        FileClose(9)
        Return r
    End Function

    ''' <summary>Prints pages into bitmaps.</summary>
    Private Class BitmapController
        Inherits Drawing.Printing.PrintController
        Public ReadOnly Pages As New List(Of Bitmap)
        Public Overrides Function OnStartPage(ByVal document As Drawing.Printing.PrintDocument, ByVal e As Drawing.Printing.PrintPageEventArgs) As Graphics
            ' 827 × 1169 pixels at 100 dpi is 8.27 × 11.69 in, A4 portrait. One page unit, 1/100
            ' in, is one pixel.
            Dim b As New Bitmap(827, 1169)
            b.SetResolution(100, 100)
            Pages.Add(b)
            Return Graphics.FromImage(b)
        End Function
    End Class

    ''' <summary>Clicks a print button and answers the print dialog with OK; the pages go to bitmaps.</summary>
    Private Shared Function Insatu(ByVal f As frmnensiwa, ByVal b As Button) As BitmapController
        Dim pc As New BitmapController
        ' With this controller, printing draws into bitmaps instead of sending pages to a printer.
        f.CsmDocument1.PrintController = pc
        OshiteKotaeru(b)
        Return pc
    End Function

    <Fact>
    Public Sub EnterOnTheDescriptionRegistersTheEntry()
        Dim f As frmnensiwa = Hyouji()
        Gyou(f, 4, "111", Nothing, "411", Nothing, 5000, "売上")
        ' After Enter on the description, focus moves to the month field of row 2.
        Assert.Same(f.tukinyu2, f.ActiveControl)
        Dim r As DataTeigi.TGsiwake = Kiroku(1)
        Assert.Equal(1, r.flag)
        Assert.Equal(4, r.tuki)
        Assert.Equal(111, r.karicode)
        Assert.Equal(411, r.kasicode)
        Assert.Equal(5000L, r.karikingaku)
        Assert.Equal("売上", Trim(r.tekiyou))
        ' Reloads the company record to check that the entry count was saved.
        datanyusen(4, 0)
        Assert.Equal(1, kaidata.maxsuisiwake)
    End Sub

    <Fact>
    Public Sub SearchByAmountListsTheEntriesWithTotals()
        Dim f As frmnensiwa = Hyouji()
        Gyou(f, 4, "111", Nothing, "411", Nothing, 5000, "売上Ａ")
        Gyou(f, 5, "111", Nothing, "411", Nothing, 3000, "売上Ｂ")
        Gyou(f, 6, "111", Nothing, "411", Nothing, 5000, "売上Ｃ")
        f.Button2.PerformClick()
        Application.DoEvents()
        Nyuryoku(Global.bravenix.My.MyProject.Forms.frmkensaku, "kskarikingaku", "5000", "kstekiyoumei", "")
        Application.DoEvents()
        ' Only the 5000 entries, 売上Ａ and 売上Ｃ, are listed: 5000 × 2 = 10,000.
        Assert.Equal(2, tukimax)
        Assert.Equal("10,000", f.Textex1.Text)
        Assert.Equal("10,000", f.Textex2.Text)
        Assert.Equal("売上Ｃ", Trim(f.tekiyoumei1.Text))
    End Sub

    <Fact>
    Public Sub PrintOfTheListedEntriesPrintsTheirTotals()
        Dim f As frmnensiwa = Hyouji()
        For i As Integer = 1 To 3
            Gyou(f, 4 + i, "111", Nothing, "411", Nothing, 1000 * i, "売上")
        Next
        Dim pc As BitmapController = Insatu(f, f.Button1)
        Assert.Single(pc.Pages)
        ' 1000 + 2000 + 3000 = 6000.
        Assert.Equal(6000L, karitoutal)
        ' 合計 goes on row 4 (y 76 mm), its debit total ending at x 164 mm.
        Dim sumi = Function(x1 As Integer, x2 As Integer) Enumerable.Range(x1, x2 - x1).Any(Function(x) Enumerable.Range(300, 15).Any(Function(y) pc.Pages(0).GetPixel(x, y).GetBrightness() < 0.5))
        Assert.True(sumi(600, 645))
        Assert.Equal(6000L, kasitoutal)
    End Sub

    ''' <summary>An entry deleted with F4 leaves its record flagged 9 in the list the print walks.</summary>
    <Fact>
    Public Sub PrintAfterADeletionPrintsEachEntryOnce()
        Dim f As frmnensiwa = Hyouji()
        For i As Integer = 1 To 3
            Gyou(f, 4 + i, "111", Nothing, "411", Nothing, 1000 * i, "売上")
        Next
        f.tukinyu1.Focus()
        ' F4 on row 1 deletes the 1000 entry, so the totals fall to 2000 + 3000 = 5000.
        Press(f.tukinyu1, Keys.F4)
        Assert.Equal(9, Kiroku(1).flag)
        Insatu(f, f.Button1)
        Assert.Equal(5000L, karitoutal)
        Assert.Equal(5000L, kasitoutal)
    End Sub

    <Fact>
    Public Sub TaxPrintListsOnlyClasses7And17()
        Dim f As frmnensiwa = Hyouji()
        Gyou(f, 4, "111", Nothing, "411", "7", 1100, "課税売上")
        Gyou(f, 5, "111", Nothing, "411", Nothing, 2000, "その他")
        Gyou(f, 6, "411", "17", "111", Nothing, 3300, "課税仕入")
        Dim pc As BitmapController = Insatu(f, f.Button5)
        Assert.Single(pc.Pages)
        Assert.Equal(2, tukimax)
        ' Only the class 7 and class 17 entries count: 1100 + 3300 = 4400. The 2000 entry is left
        ' out.
        Assert.Equal(4400L, karitoutal)
        siwakenyusen(1, 2)
        Assert.Equal("課税仕入", Trim(siwake.tekiyou))
    End Sub

    ''' <summary>
    ''' After a search the six rows are cleared; F4 on the emptied row 6 must delete nothing, even
    ''' when row 6 showed an entry before the search.
    ''' </summary>
    <Fact>
    Public Sub F4OnRowSixAfterASearchDeletesNothing()
        Dim f As frmnensiwa = Hyouji()
        For i As Integer = 1 To 7
            ' Seven entries of 100 to 700, all in month 4; only six fit on screen.
            Gyou(f, 4, "111", Nothing, "411", Nothing, 100 * i, "売上")
        Next
        f.tukinyu1.Focus()
        ' Up scrolls the rows so that row 6 shows the seventh entry, 700.
        Press(f.tukinyu1, Keys.Up)
        Assert.Equal("700", f.karikingaku6.Text)
        f.Button2.PerformClick()
        Application.DoEvents()
        ' Only the 100 entry matches, so row 6 is empty after the search.
        Nyuryoku(Global.bravenix.My.MyProject.Forms.frmkensaku, "kskarikingaku", "100", "kstekiyoumei", "")
        f.tukinyu6.Focus()
        Press(f.tukinyu6, Keys.F4)
        ' Record 7, which row 6 showed before the search, must still have flag 1.
        Assert.Equal(1, Kiroku(7).flag)
    End Sub

    <Fact>
    Public Sub EntryWhoseSubAccountWasDeletedShowsNoSubAccount()
        Kaisha()
        For i As Integer = 1 To 216
            ' Turns on sub-accounts for account 852 among the 216 accounts.
            If kamoku(i).kamokucode = 852 Then kamoku(i).hojoflag = 1
        Next
        kamokunyusen(3, 0, 0)
        kaidata.maxhojo = 2
        HojoTouroku(1, 852, "A", 1)
        HojoTouroku(2, 852, "B", 1)
        datanyusen(3, 0)
        Dim f As frmnensiwa = Global.bravenix.My.MyProject.Forms.frmnensiwa
        f.Show()
        Application.DoEvents()
        ' This entry uses sub-account 2, B, the one deleted later.
        Nyuryoku(f, "tukinyu", "4", "hinyu", "10", "karikamoku", "852", "karihojo", "2", "kasikamoku", "111", "karikingaku", "1000", "kasikingaku", "1000", "tekiyoumei", "X")
        ' Six more entries push the 852 entry off the six rows. The two presses of Up below bring
        ' it back to row 1.
        For i As Integer = 2 To 7
            Gyou(f, 4, "111", Nothing, "411", Nothing, 100 * i, "売上")
        Next
        ' B is deleted in tourokunyu; the entry keeps its number. Up on row 1 pages back to it.
        HojoTouroku(2, 852, "B", 9)
        hojonyusen(0, 0, 0)
        f.tukinyu1.Focus()
        Press(f.tukinyu1, Keys.Up)
        Press(f.tukinyu1, Keys.Up)
        ' The account stays, while the sub-account number and name are blank.
        Assert.Equal({"852", "", ""}, {f.karikamoku1.Text, f.karihojo1.Text, Trim(f.karihojomei1.Text)})
    End Sub
End Class
