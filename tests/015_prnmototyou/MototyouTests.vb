Imports prnmototyou

Public Class MototyouTests
    Inherits WorkFolder

    Private Shared Function No(ByVal code As Integer) As Integer
        For i As Integer = 1 To 216
            If kamoku(i).kamokucode = code Then Return i
        Next
        Return 0
    End Function

    ''' <summary>
    ''' A company whose year runs 4 to 3, with sub-accounts 1 and 2 under 111 現金 and the entries
    ''' {month, day, debit, debit sub-account, credit, credit sub-account, amount} in suisiwake.dum.
    ''' </summary>
    Private Sub Kaisha(ByVal ParamArray d()() As Integer)
        datashoki(0)
        kaidata.shogo = "テスト商事"
        kaidata.kaisihi = "310401"
        kaidata.kimatuhi = "320331"
        shokikamoku(0)
        kamoku(No(111)).hojoflag = 1
        kamokunyusen(3, 0, 0)
        For h As Integer = 1 To 2
            datashoki(2)
            AuxiliaryBuffer.kakunin = 1 : AuxiliaryBuffer.hojono = h : AuxiliaryBuffer.kamokucode = 111
            AuxiliaryBuffer.kamokuno = No(111) : AuxiliaryBuffer.senkana = "ｱ" : AuxiliaryBuffer.mei = "口座" & h
            hojonyusen(2, 0, 0)
            hojozan(0, h).kamokuno = No(111) : hojozan(0, h).hojono = h
        Next
        kaidata.maxhojo = 2
        hojonyusen(32, 0, 0)
        FileOpen(9, "c:\kosumodum\suisiwake.dum", OpenMode.Random, , , Len(siwake))
        For n As Integer = 1 To d.Length
            datashoki(1)
            siwake.flag = 1 : siwake.denno = n : siwake.tuki = d(n - 1)(0) : siwake.hi = d(n - 1)(1)
            siwake.karicode = d(n - 1)(2) : siwake.karicodeno = No(d(n - 1)(2)) : siwake.karihojono = d(n - 1)(3)
            siwake.kasicode = d(n - 1)(4) : siwake.kasicodeno = No(d(n - 1)(4)) : siwake.kasihojono = d(n - 1)(5)
            siwake.karikingaku = d(n - 1)(6) : siwake.kasikingaku = d(n - 1)(6)
            FilePut(9, siwake, n)
        Next
        FileClose(9)
        kaidata.maxsuisiwake = d.Length
        datanyusen(3, 0)
    End Sub

    Private Shared Function Hiraku() As frmmotoprn
        Dim f As frmmotoprn = Global.prnmototyou.My.MyProject.Forms.frmmotoprn
        f.Show()
        f.Activate()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>The month range and the account range as a user types them (Enter on each account).</summary>
    Private Shared Sub Hani(ByVal f As frmmotoprn, ByVal tuki1 As Integer, ByVal tuki2 As Integer, ByVal kamoku1 As Integer, ByVal kamoku2 As Integer)
        f.tukinyu1.Focus()
        f.tukinyu1.Text = tuki1
        f.tukinyu2.Focus()
        f.tukinyu2.Text = tuki2
        f.kamokunyu1.Focus()
        f.kamokunyu1.Text = kamoku1
        Press(f.kamokunyu1, Keys.Enter)
        f.kamokunyu2.Focus()
        f.kamokunyu2.Text = kamoku2
        Press(f.kamokunyu2, Keys.Enter)
    End Sub

    ''' <summary>Clicks a print or preview button, answers its dialog and counts the pages printed.</summary>
    Private Shared Function Insatu(ByVal b As Button, ByVal doc As Drawing.Printing.PrintDocument) As Integer
        Dim n As Integer
        AddHandler doc.BeginPrint, Sub() n = 0
        AddHandler doc.PrintPage, Sub() n += 1
        doc.PrintController = New Drawing.Printing.PreviewPrintController
        OshiteKotaeru(b)
        Return n
    End Function

    <Fact>
    Public Sub GeneralLedgerPrintsOneLedgerPerAccountWithEntries()
        Kaisha({4, 1, 111, 0, 612, 0, 1000}, {5, 2, 111, 0, 612, 0, 2000}, {6, 3, 111, 0, 612, 0, 4000}, {6, 4, 852, 0, 111, 0, 500})
        Dim f As frmmotoprn = Hiraku()
        f.Button1.PerformClick()
        Hani(f, 4, 6, 111, 618)
        ' 111 and 612 have entries, 852 is outside the range; nothing after 612 adds a page.
        Assert.Equal(2, Insatu(f.Button5, f.CsmDocument1))
        Assert.Equal(7000L, maezandata)
        Assert.Equal(kamokuzan(6, No(612)).kingaku, maezandata)
        Assert.Equal(0L, karitoutal)
        Assert.Equal(4000L, kasitoutal)
    End Sub

    <Fact>
    Public Sub SubLedgerPrintsBothSubAccounts()
        Kaisha({4, 1, 111, 1, 612, 0, 1000}, {5, 1, 111, 2, 612, 0, 2000}, {6, 2, 111, 1, 612, 0, 300}, {6, 3, 852, 0, 111, 2, 50})
        Dim f As frmmotoprn = Hiraku()
        f.Button2.PerformClick()
        Hani(f, 4, 6, 111, 111)
        f.hojonyu1.Focus()
        f.hojonyu1.Text = "1"
        f.hojonyu2.Focus()
        f.hojonyu2.Text = "2"
        f.Button7.Focus()
        Application.DoEvents()
        ' The first sub-account has entries in the last month; the second must still print.
        Assert.Equal(2, Insatu(f.Button7, f.CsmDocument2))
        Assert.Equal(2, suikamoku.hojono)
        Assert.Equal(1950L, maezandata)
        Assert.Equal(hojozan(6, 2).kingaku, maezandata)
    End Sub

    <Fact>
    Public Sub ThirtyEightRowsWithoutFrameFitThirtyEntriesOnOnePage()
        Dim d As New List(Of Integer())
        For i As Integer = 1 To 30
            d.Add({4, 1 + i Mod 28, 111, 0, 612, 0, 100})
        Next
        Kaisha(d.ToArray())
        Dim f As frmmotoprn = Hiraku()
        f.Button1.PerformClick()
        Hani(f, 4, 4, 612, 612)
        Assert.Equal(2, Insatu(f.Button5, f.CsmDocument1))
        Assert.Equal(3000L, kasitoutal)
        f.Button4.PerformClick()
        f.Button3.PerformClick()
        Assert.Equal(1, Insatu(f.Button5, f.CsmDocument1))
        Assert.Equal(38, gyousuu)
        Assert.Equal(3000L, maezandata)
    End Sub

    <Fact>
    Public Sub StartMonth13AndEndMonth4PrintMonth13AndEnd()
        Kaisha({4, 1, 111, 0, 612, 0, 1000}, {13, 2, 111, 0, 612, 0, 2000}, {13, 3, 852, 0, 111, 0, 500})
        Dim f As frmmotoprn = Hiraku()
        f.Button1.PerformClick()
        Hani(f, 13, 4, 111, 618)
        ' The month walk ends at 13 as at the end month: month 13 of 111 and of 612, nothing more.
        Assert.Equal(2, Insatu(f.Button7, f.CsmDocument1))
        Assert.Equal(3000L, maezandata)
        Assert.Equal(2000L, kasitoutal)
    End Sub

    ''' <summary>Types a code into an account field and presses Enter on it.</summary>
    Private Shared Sub Nyuryoku(ByVal t As TextBox, ByVal code As Integer)
        t.Focus()
        t.Text = code
        Press(t, Keys.Enter)
    End Sub

    <Fact>
    Public Sub AccountRangePrintsWhatTheFieldsShow()
        Kaisha({4, 1, 111, 0, 612, 0, 1000}, {5, 2, 852, 0, 111, 0, 500})
        Dim f As frmmotoprn = Hiraku()
        f.Button1.PerformClick()
        Hani(f, 4, 6, 111, 852)
        Assert.Equal(3, Insatu(f.Button7, f.CsmDocument1))
        ' A new start below the shown end keeps that end: 612 and 852.
        Nyuryoku(f.kamokunyu1, 612)
        Assert.Equal("852", f.kamokunyu2.Text)
        Assert.Equal(2, Insatu(f.Button7, f.CsmDocument1))
        ' An end below the start becomes the start, in the field, its name and the range: 612 alone
        ' (a range that runs backwards prints one page too, the one that says nothing is due).
        Nyuryoku(f.kamokunyu2, 111)
        Assert.Equal("612", f.kamokunyu2.Text)
        Assert.Equal(f.kamokumei1.Text, f.kamokumei2.Text)
        Assert.Equal(1, Insatu(f.Button7, f.CsmDocument1))
        Assert.Equal(1000L, maezandata)
        ' An unknown end code falls back to 111 in the end field, and so to the start; the start field
        ' keeps 612.
        Nyuryoku(f.kamokunyu2, 500)
        Assert.Equal("612", f.kamokunyu1.Text)
        Assert.Equal("612", f.kamokunyu2.Text)
        Assert.Equal(1, Insatu(f.Button7, f.CsmDocument1))
        Assert.Equal(1000L, maezandata)
    End Sub
End Class
