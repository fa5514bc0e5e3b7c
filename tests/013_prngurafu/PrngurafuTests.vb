Imports System.Drawing.Printing
Imports gaikyoumenu
Imports prngurafu

''' <summary>
''' グラフの印刷 as the user runs it: month, account range, preview and print.
''' </summary>
Public Class PrngurafuTests
    Inherits TeigikesanKaisha

    ''' <summary>
    ''' A company for 2026-04 to 2027-03 with openings 現金 300,000 and 普通預金 700,000 and, in
    ''' 現金 and 預金, April +500,000, May -200,000, June -140,000, July -300,000; last April 現金
    ''' +123,456.
    ''' </summary>
    Private Shadows Sub kaisha()
        datashoki(0)
        kaidata.shogo = "テスト商事"
        kaidata.kaisihi = "260401"
        kaidata.kimatuhi = "270331"
        kaidata.kisuu = 2
        shokikamoku(0)
        kamokunyusen(3, 0, 0)
        Array.Clear(kamokuzan, 0, kamokuzan.Length)
        kamokuzan(0, 1).kingaku = 300000
        kamokuzan(0, 13).kingaku = 700000
        kamokuzan(0, 96).kingaku = 1000000
        kamokunyusen(32, 0, 0)
        siwakeire(4, 13, 500000, 105)
        siwakeire(5, 111, 200000, 1)
        siwakeire(6, 164, 140000, 13)
        siwakeire(7, 50, 300000, 13)
        datanyusen(3, 0)
        dummykamokuzan = New AccountBalanceRecord With {.kamokuno = 1, .karitukikei = 123456}
        kamokunyusen(7, 1, 4)
    End Sub

    Private Class BitmapController
        Inherits PrintController
        Public ReadOnly Pages As New List(Of Bitmap)
        Public Overrides Function OnStartPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs) As Graphics
            Dim b As New Bitmap(1169, 827)
            Pages.Add(b)
            Return Graphics.FromImage(b)
        End Function
    End Class

    ''' <summary>Clicks b and closes the modal window it opens (OK) once pages have been drawn.</summary>
    Private Shared Sub Kotaeru(ByVal b As Button, ByVal pages As Func(Of Integer))
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If d.Modal AndAlso (pages() > 0 OrElse Not TypeOf d Is PrintPreviewDialog) Then t.Stop() : d.DialogResult = DialogResult.OK
                               Next
                           End Sub
        t.Start()
        b.PerformClick()
        t.Stop()
    End Sub

    <Fact>
    Public Sub MonthAndRangePreviewAndPrintTheThreeYearChart()
        kaisha()
        Dim f As frmprngurafu = Global.prngurafu.My.MyProject.Forms.frmprngurafu
        f.Show()
        Application.DoEvents()
        f.tukinyu.Text = "6"
        Press(f.tukinyu, Keys.Enter)
        f.kamokunyu1.Text = "111"
        Press(f.kamokunyu1, Keys.Enter)
        f.kamokunyu2.Text = "131"
        Press(f.kamokunyu2, Keys.Enter)
        Assert.Equal("普通預金", Trim(f.kamokumei2.Text))

        Dim n As Integer = 0
        Dim yoko As Boolean
        AddHandler f.CsmDocument1.PrintPage, Sub(s, e)
                                                 n += 1
                                                 yoko = e.PageBounds.Width > e.PageBounds.Height
                                             End Sub
        Kotaeru(f.Button3, Function() n)
        ' The preview window may draw its page more than once; its page is landscape, as printed.
        Assert.True(n > 0)
        Assert.True(yoko)
        ' The bars: 現金 to 普通預金 month by month in thousands, up to June.
        Assert.Equal({500L, -200L, -140L, 0L}, teigigurafu.toudata.Skip(1).Take(4).ToArray())
        Assert.Equal(123L, teigigurafu.zendata(1))

        Dim pc As New BitmapController
        f.CsmDocument1.PrintController = pc
        Kotaeru(f.Button1, Function() pc.Pages.Count)
        Assert.Equal(1, pc.Pages.Count)
    End Sub

    Private Shared Function Png(ByVal b As Bitmap) As Byte()
        Using m As New IO.MemoryStream
            b.Save(m, Imaging.ImageFormat.Png)
            Return m.ToArray()
        End Using
    End Function

    ''' <summary>
    ''' The preview window's print button prints its document again without reading the data, so
    ''' a second Print must draw the same page. Then 最大値を設定する with a top and the number of
    ''' steps left at 0.
    ''' </summary>
    <Fact>
    Public Sub ReprintDrawsTheSamePageAndAManualTopNeedsNoSteps()
        kaisha()
        Dim f As frmprngurafu = Global.prngurafu.My.MyProject.Forms.frmprngurafu
        f.Show()
        Application.DoEvents()
        f.tukinyu.Text = "6"
        Press(f.tukinyu, Keys.Enter)
        f.kamokunyu1.Text = "111"
        Press(f.kamokunyu1, Keys.Enter)
        f.kamokunyu2.Text = "131"
        Press(f.kamokunyu2, Keys.Enter)
        Dim pc As New BitmapController
        f.CsmDocument1.PrintController = pc
        Kotaeru(f.Button1, Function() pc.Pages.Count)
        f.CsmDocument1.Print()
        Assert.Equal(Png(pc.Pages(0)), Png(pc.Pages(1)))

        f.CheckBox1.Checked = True
        f.Textex1.Value = "1000"
        Kotaeru(f.Button1, Function() pc.Pages.Count)
        Assert.Equal(3, pc.Pages.Count)
    End Sub
End Class
