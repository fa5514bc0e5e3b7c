Imports prnsiwake

Public Class SiwakeprnTests
    Inherits WorkFolder

    Private Shared Function No(ByVal code As Integer) As Integer
        For i As Integer = 1 To 216
            If kamoku(i).kamokucode = code Then Return i
        Next
        Return 0
    End Function

    ''' <summary>A company whose year runs 4 to 3.</summary>
    Private Sub Kaisha()
        datashoki(0)
        kaidata.shogo = "テスト商事"
        kaidata.kaisihi = "310401"
        kaidata.kimatuhi = "320331"
        shokikamoku(0)
        kamokunyusen(3, 0, 0)
    End Sub

    ''' <summary>
    ''' Entries {month, day, debit, credit, amount, voucher number, debit tax class, credit tax
    ''' class} into densiwake.dum or suisiwake.dum; returns their count.
    ''' </summary>
    Private Shared Function Kiroku(ByVal mei As String, ByVal ParamArray d()() As Integer) As Integer
        FileOpen(9, "c:\kosumodum\" & mei & ".dum", OpenMode.Random, , , Len(siwake))
        For n As Integer = 1 To d.Length
            datashoki(1)
            siwake.flag = 1 : siwake.denno = n : siwake.tuki = d(n - 1)(0) : siwake.hi = d(n - 1)(1)
            siwake.karicode = d(n - 1)(2) : siwake.karicodeno = No(d(n - 1)(2))
            siwake.kasicode = d(n - 1)(3) : siwake.kasicodeno = No(d(n - 1)(3))
            siwake.karikingaku = d(n - 1)(4) : siwake.kasikingaku = d(n - 1)(4) : siwake.denban = d(n - 1)(5)
            siwake.karishouhino = d(n - 1)(6) : siwake.kasishouhino = d(n - 1)(7)
            FilePut(9, siwake, n)
        Next
        FileClose(9)
        Return d.Length
    End Function

    Private Shared Function Hiraku(ByVal tuki1 As Integer, ByVal tuki2 As Integer) As frmsiwakeprn
        Dim f As frmsiwakeprn = Global.prnsiwake.My.MyProject.Forms.frmsiwakeprn
        f.Show()
        f.Activate()
        Application.DoEvents()
        f.tukinyu1.Focus()
        f.tukinyu1.Text = tuki1
        f.tukinyu2.Focus()
        f.tukinyu2.Text = tuki2
        f.Button1.Focus()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Clicks a print or preview button and answers its dialog; gives the debit total standing at
    ''' the end of each page (a month's total stays until the next month's first page).
    ''' </summary>
    Private Shared Function Insatu(ByVal b As Button, ByVal doc As Drawing.Printing.PrintDocument) As String
        Dim pages As New List(Of Long)
        AddHandler doc.BeginPrint, Sub() pages.Clear()
        AddHandler doc.PrintPage, Sub() pages.Add(karitoutal)
        doc.PrintController = New Drawing.Printing.PreviewPrintController
        Kotaeru(b)
        Return String.Join(",", pages)
    End Function

    ''' <summary>Clicks b and answers OK to the modal windows it opens.</summary>
    Private Shared Sub Kotaeru(ByVal b As Button)
        Dim t As New Timer With {.Interval = 500}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If d.Modal Then d.DialogResult = DialogResult.OK
                               Next
                           End Sub
        t.Start()
        b.PerformClick()
        t.Stop()
    End Sub

    ''' <summary>
    ''' Clicks 印刷の実行 with the printer printing to a PostScript file; gives the right edge, in
    ''' points, of all that its first page draws (ghostscript's bbox).
    ''' </summary>
    Private Shared Function Migihasi(ByVal b As Button, ByVal doc As Drawing.Printing.PrintDocument) As Double
        doc.PrinterSettings.PrintToFile = True
        doc.PrinterSettings.PrintFileName = IO.Path.GetFullPath("insatu.ps")
        Kotaeru(b)
        Dim p As Process = Process.Start(New ProcessStartInfo("gs", "-q -dNOPAUSE -dBATCH -sDEVICE=bbox insatu.ps") With {.UseShellExecute = False, .RedirectStandardError = True})
        Dim bbox As String = p.StandardError.ReadToEnd().Split({vbLf}, StringSplitOptions.None).First(Function(l) l.StartsWith("%%HiResBoundingBox"))
        Return Val(bbox.Split(" "c)(3))
    End Function

    ''' <summary>
    ''' Two voucher entries (densiwake) in month 4; 24 sequential entries (suisiwake) in month 4 and
    ''' one in month 5. Each month starts a page, 23 rows a page, 合計 after its last entry.
    ''' </summary>
    <Theory>
    <InlineData("Button1", "3000")>
    <InlineData("Button2", "575,600,500")>
    <InlineData("Button3", "575,3600,500")>
    <InlineData("Button4", "1050,1100")>
    Public Sub JournalTotalsPerOrder(ByVal junban As String, ByVal goukei As String)
        Kaisha()
        kaidata.maxdensiwake = Kiroku("densiwake", {4, 28, 111, 612, 1000, 2, 0, 0}, {4, 28, 111, 612, 2000, 1, 0, 0})
        Dim sui As New List(Of Integer())
        sui.Add({5, 1, 852, 111, 500, 0, 0, 0})
        For i As Integer = 1 To 24
            sui.Add({4, 1 + i, 852, 111, 25, 0, 0, 0})
        Next
        kaidata.maxsuisiwake = Kiroku("suisiwake", sui.ToArray())
        datanyusen(3, 0)
        Dim f As frmsiwakeprn = Hiraku(4, 5)
        CType(f.Controls.Find(junban, True)(0), Button).PerformClick()
        Assert.Equal(goukei, Insatu(f.Button9, f.CsmDocument1))
        Assert.Equal(25, kaidata.maxsuisiwake)
    End Sub

    <Fact>
    Public Sub PrintAfterAPreviewGoesToThePrinter()
        Kaisha()
        kaidata.maxsuisiwake = Kiroku("suisiwake", {4, 1, 111, 612, 55000, 0, 0, 0})
        datanyusen(3, 0)
        Dim f As frmsiwakeprn = Hiraku(4, 4)
        f.Button1.PerformClick()
        Kotaeru(f.Button9)
        Assert.True(Migihasi(f.Button7, f.CsmDocument1) > 400)
    End Sub

    ''' <summary>
    ''' Sales of 1100 at 10% on 23 accounts: 22 rows fill the first page of the sales section, the
    ''' 23rd goes on a second page, and the section's tax total still holds all 23, also when the
    ''' preview is printed.
    ''' </summary>
    <Fact>
    Public Sub TaxListSalesSectionGoesOnToASecondPage()
        Kaisha()
        Dim uri As New List(Of Integer())
        For Each i As Integer In Enumerable.Range(1, 216).Where(Function(n) n <> 47 AndAlso n <> 90 AndAlso kamoku(n).kamokucode <> 0 AndAlso kamoku(n).kamokucode <> 111).Take(23)
            uri.Add({4, 1, 111, kamoku(i).kamokucode, 1100, 0, 0, 7})
        Next
        kaidata.maxsuisiwake = Kiroku("suisiwake", uri.ToArray())
        datanyusen(3, 0)
        Dim f As frmsiwakeprn = Hiraku(4, 4)
        f.Button5.PerformClick()
        Dim s As frmshouhiprn = Global.prnsiwake.My.MyProject.Forms.frmshouhiprn
        s.Button3.PerformClick()
        Dim pages As Integer = 0
        AddHandler s.CsmDocument1.BeginPrint, Sub() pages = 0
        AddHandler s.CsmDocument1.PrintPage, Sub() pages += 1
        s.CsmDocument1.PrintController = New Drawing.Printing.PreviewPrintController
        Kotaeru(s.Button9)
        Assert.Equal(2, pages)
        Assert.Equal(2300L, prnsiwa.sasihikisyouhizei)
        ' The preview window's print button prints the document again, from its first page.
        s.CsmDocument1.PrintController = New Drawing.Printing.PreviewPrintController
        s.CsmDocument1.Print()
        Assert.Equal(2, pages)
        Assert.Equal(2300L, prnsiwa.sasihikisyouhizei)
    End Sub

    <Fact>
    Public Sub TaxListOpensFromTheJournalFormAndPrintsItsCategories()
        Kaisha()
        kaidata.maxsuisiwake = Kiroku("suisiwake", {4, 1, 111, 612, 55000, 0, 0, 7}, {4, 2, 852, 111, 11000, 0, 17, 0})
        datanyusen(3, 0)
        Dim f As frmsiwakeprn = Hiraku(4, 4)
        f.Button5.PerformClick()
        Application.DoEvents()
        Dim s As frmshouhiprn = Global.prnsiwake.My.MyProject.Forms.frmshouhiprn
        Assert.False(f.Visible)
        Assert.True(s.Visible)
        s.Button3.PerformClick()
        ' On the printer's page the widest text, the heading 消費税額, ends over its amounts, which
        ' end at 190 mm (539 pt), inside the A4 width.
        Assert.InRange(Migihasi(s.Button7, s.CsmDocument1), 530, 545)
        ' 10% sales of 55000 hold 5000 tax and 10% purchases of 11000 hold 1000.
        Assert.Equal(4000L, prnsiwa.sasihikisyouhizei)
        s.Button8.PerformClick()
        Assert.True(f.Visible)
    End Sub
End Class
