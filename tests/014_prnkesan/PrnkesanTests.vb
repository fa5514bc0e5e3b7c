Imports System.Drawing.Printing
Imports System.Reflection
Imports gaikyoumenu
Imports prnkesan

''' <summary>
''' 決算書の印刷 as the user runs it: the notes form, 次へ, the two equity-change pages, 印刷.
''' </summary>
Public Class PrnkesanTests
    Inherits TeigikesanKaisha

    Private Shared Sub Yobu(ByVal ctl As Control, ByVal name As String)
        ctl.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctl, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Types into a box and leaves it.</summary>
    Private Shared Sub Nyuryoku(ByVal box As Control, ByVal text As String)
        box.Text = text
        Yobu(box, "OnLostFocus")
    End Sub

    ''' <summary>frmkesan shown, as the program starts it.</summary>
    Private Shared Function Kesan() As frmkesan
        Dim f As frmkesan = Global.prnkesan.My.MyProject.Forms.frmkesan
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>frmkesan, note 1 ticked with method 2, then 次へ to the first equity page.</summary>
    Private Function Tyuuki() As frmhendou1
        kaisha()
        Dim f As frmkesan = Kesan()
        Yobu(f.Check1, "OnClick")
        Nyuryoku(f.kubunnyu1, "2")
        Assert.Equal("先入先出法による原価法", Trim(f.tyuukinyu1.Text))
        f.Button1.PerformClick()
        Application.DoEvents()
        Return Global.prnkesan.My.MyProject.Forms.frmhendou1
    End Function

    Private Class BitmapController
        Inherits PrintController
        Public ReadOnly Pages As New List(Of Bitmap)
        Public Overrides Function OnStartPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs) As Graphics
            Dim b As New Bitmap(827, 1169)
            Pages.Add(b)
            Dim g As Graphics = Graphics.FromImage(b)
            g.Clear(Color.White)
            Return g
        End Function
    End Class

    ''' <summary>A method box (区分) left blank is taken as 0.</summary>
    <Fact>
    Public Sub BlankMethodBoxIsTakenAsZero()
        kaisha()
        Dim f As frmkesan = Kesan()
        Nyuryoku(f.kubunnyu1, "2")
        Nyuryoku(f.kubunnyu1, "")
        Assert.Equal(0, ksnyusen.tyuukidata(1).sentakuban)
        Assert.Equal("", Trim(f.tyuukinyu1.Text))
    End Sub

    ''' <summary>A corporate company's ticked note 1 keeps choice 1 and its text when box 1 is passed.</summary>
    <Fact>
    Public Sub TickedNoteKeepsItsChoiceWhenItsBoxIsPassed()
        kaisha()
        kaidata.kfile = "KB"
        datanyusen(3, 0)
        Dim f As frmkesan = Kesan()
        Yobu(f.Check1, "OnClick")
        Yobu(f.kubunnyu1, "OnLostFocus")
        Assert.Equal(1, ksnyusen.tyuukidata(1).sentakuban)
        Assert.NotEqual("", Trim(f.tyuukinyu1.Text))
    End Sub

    <Fact>
    Public Sub NotesAndEquityEntriesAreKeptInTheirFiles()
        Dim h1 As frmhendou1 = Tyuuki()
        ' The opening of 資本金 comes from its balance.
        Assert.Equal(800000L, ksnyusen.hendoudata(1))
        Nyuryoku(h1.hendounyu2, "100000")
        Assert.Equal(900000L, ksnyusen.hendoudata(10))
        h1.Button2.PerformClick()
        Application.DoEvents()
        Dim h2 As frmhendou2 = Global.prnkesan.My.MyProject.Forms.frmhendou2
        ' 繰越利益 opens at 200,000; 当期純利益 is 130,000.
        Assert.Equal(200000L, ksnyusen.hendoudata(51))
        Assert.Equal(130000L, ksnyusen.hendoudata(55))
        Nyuryoku(h2.hendounyu2, "-5000")
        h2.Button3.PerformClick()
        Application.DoEvents()

        Array.Clear(ksnyusen.tyuukidata, 0, 19)
        Array.Clear(ksnyusen.hendoudata, 0, 112)
        ksnyusen.kessannyusen(1)
        ksnyusen.kessannyusen(3)
        Assert.True(ksnyusen.tyuukidata(1).insatukakunin)
        Assert.Equal(2, ksnyusen.tyuukidata(1).sentakuban)
        Assert.Equal("先入先出法による原価法", Trim(ksnyusen.tyuukidata(1).sentakumoji))
        Assert.False(ksnyusen.tyuukidata(2).insatukakunin)
        Assert.Equal(100000L, ksnyusen.hendoudata(2))
        Assert.Equal(-5000L, ksnyusen.hendoudata(52))
    End Sub

    <Fact>
    Public Sub PrintGivesSevenPagesAndABalancedSheet()
        Dim h1 As frmhendou1 = Tyuuki()
        h1.Button2.PerformClick()
        Application.DoEvents()
        Dim h2 As frmhendou2 = Global.prnkesan.My.MyProject.Forms.frmhendou2
        Dim pc As New BitmapController
        h2.CsmDocument1.PrintController = pc
        OshiteKotaeru(h2.Button1)
        ' Cover, balance sheet, profit and loss, 販管費, 製造原価, equity changes, notes.
        Assert.Equal(7, pc.Pages.Count)
        Assert.Equal(1210000L, teigikesan.karigoukei4)
        Assert.Equal(1210000L, teigikesan.kasigoukei3)
        Assert.Equal(80000L, teigikesan.kasigoukei1)
    End Sub

    ''' <summary>
    ''' A year closed with 利益準備金 10,000 and その他有価証券評価差額金 50,000: the right column runs
    ''' 負債の部 (rows 0 to 4), a blank row, 純資産の部 and 株主資本, 資本金, 利益剰余金, 利益準備金, その他利益剰余金,
    ''' 繰越利益剰余金, 評価・換算差額等, その他有価証券評価差額金 and 純資産合計 on row 15. The grand totals
    ''' leave it the two blank rows that the asset column's last row gets, on row 18.
    ''' </summary>
    <Fact>
    Public Sub BalanceSheetTotalsStayBelowEveryNetAssetsRow()
        kaisha()
        siwakeire(13, 64, 50000, 102)
        siwakeire(13, 216, 10000, 99)
        datanyusen(3, 0)
        Kesan().Button1.PerformClick()
        Application.DoEvents()
        Global.prnkesan.My.MyProject.Forms.frmhendou1.Button2.PerformClick()
        Application.DoEvents()
        Dim h2 As frmhendou2 = Global.prnkesan.My.MyProject.Forms.frmhendou2
        h2.CsmDocument1.PrintController = New BitmapController
        Dim goukeigyou As Integer = 0
        AddHandler h2.CsmDocument1.PrintPage, Sub()
                                                   If ksnyusen.insatuyousi = 2 Then goukeigyou = teigikesan.maxprngyou
                                               End Sub
        OshiteKotaeru(h2.Button1)
        Assert.Equal(50000L, teigikesan.kasityuukei7)
        Assert.Equal(18, goukeigyou)
    End Sub

    <Fact>
    Public Sub MissingFilesReadAsZerosAndRecordsRoundTrip()
        ksnyusen.tyuukidata(18).kingaku = 7
        ksnyusen.hendoudata(111) = 7
        ksnyusen.kessannyusen(1)
        ksnyusen.kessannyusen(3)
        Assert.Equal(0L, ksnyusen.tyuukidata(18).kingaku)
        Assert.Equal(0L, ksnyusen.hendoudata(111))
        ksnyusen.tyuukidata(18).kingaku = 1234567
        ksnyusen.tyuukidata(8).sentakumoji = "税抜経理方式による"
        ksnyusen.hendoudata(111) = -42
        ksnyusen.kessannyusen(2)
        ksnyusen.kessannyusen(4)
        Array.Clear(ksnyusen.tyuukidata, 0, 19)
        Array.Clear(ksnyusen.hendoudata, 0, 112)
        ksnyusen.kessannyusen(1)
        ksnyusen.kessannyusen(3)
        Assert.Equal(1234567L, ksnyusen.tyuukidata(18).kingaku)
        Assert.Equal("税抜経理方式による", Trim(ksnyusen.tyuukidata(8).sentakumoji))
        Assert.Equal(-42L, ksnyusen.hendoudata(111))
    End Sub
End Class
