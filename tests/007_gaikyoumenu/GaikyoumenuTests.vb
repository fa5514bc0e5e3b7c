Imports System.IO
Imports System.Reflection
Imports gaikyoumenu

''' <summary>
''' The overview menu as the corporate menu's 法人概況書 button starts it. The menu's 終了 ends the
''' process (End), so the tests make its two file steps themselves.
''' </summary>
Public Class GaikyoumenuTests
    Inherits WorkFolder

    ''' <summary>
    ''' A corporate company for 2026-04 to 2027-03 in a folder named in kedatabasho.txt, with its
    ''' work files in c:\kosumodum as the main menu leaves them: in May 売上高 (612, record 105)
    ''' takes 5,000,000 in cash.
    ''' </summary>
    Private Function Company() As String
        Dim co As String = Path.Combine(Folder, "co")
        Directory.CreateDirectory(co)
        datashoki(0)
        kaidata.shogo = "テスト商事"
        kaidata.kaisihi = "260401"
        kaidata.kimatuhi = "270331"
        shokikamoku(0)
        For i As Integer = 1 To 216
            kamoku(i).kakunin = 1
            kamoku(i).hyoukamomei = kamoku(i).kamokumei
        Next
        kamokunyusen(3, 0, 0)
        datashoki(1)
        kaidata.maxsuisiwake = 1
        siwake.denno = 1
        siwake.densort = 1
        siwake.flag = 1
        siwake.tuki = 5
        siwake.hi = 10
        siwake.karicodeno = 1
        siwake.karicode = 111
        siwake.karikingaku = 5000000
        siwake.kasicodeno = 105
        siwake.kasicode = 612
        siwake.kasikingaku = 5000000
        siwakenyusen(2, 0)
        datanyusen(3, 0)
        File.WriteAllText(C("c:\Ginkeiri\kedatabasho.txt"), """" & co & """" & vbCrLf)
        Return co
    End Function

    ''' <summary>The menu as the program starts it: its default instance, shown.</summary>
    Private Shared Function Menu() As frmgaikyoumenu
        Dim m As frmgaikyoumenu = gaikyoumenu.My.MyProject.Forms.frmgaikyoumenu
        m.Show()
        Application.DoEvents()
        Return m
    End Function

    Private Shared Sub LostFocus(ByVal ctl As Control)
        ctl.GetType().GetMethod("OnLostFocus", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctl, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub FiguresEnteredComeBackOnTheNextStart()
        Dim co As String = Company()
        Dim m As frmgaikyoumenu = Menu()
        Assert.True(File.Exists(Path.Combine(co, "gaidata.kei")))
        m.Button1.PerformClick()
        Assert.False(m.Visible)
        Dim d As frmgaidatanyu = Application.OpenForms.OfType(Of frmgaidatanyu)().Single()
        d.Textex1.Text = "12000000"
        d.Textex2.Text = "6000000"
        Dim tuki() As CsmCtl.textex = {d.Textex9, d.Textex10, d.Textex11, d.Textex12, d.Textex13, d.Textex14, d.Textex15, d.Textex16, d.Textex17, d.Textex18, d.Textex19, d.Textex20}
        Dim suu() As CsmCtl.textex = {d.suu1, d.suu2, d.suu3, d.suu4, d.suu5, d.suu6, d.suu7, d.suu8, d.suu9, d.suu10, d.suu11, d.suu12}
        For i As Integer = 0 To 11
            tuki(i).Text = CStr(10000 + i)
            suu(i).Text = "3"
        Next
        LostFocus(d.Textex20)
        LostFocus(d.suu12)
        Assert.Equal("120066", d.Textex21.Value)
        Assert.Equal("36", d.suukei.Value)
        d.Button1.PerformClick()
        Assert.True(m.Visible)
        ' 終了 of the menu: save, back up, End.
        gaikyounyusen(1, 0)
        gaikyounyusen(11, 0)

        ' The next start: the main menu has copied the .kei files back, the menu reads them.
        m.Dispose()
        For Each f As String In Directory.GetFiles(C("c:\kosumodum"), "gai*.dum")
            File.Delete(f)
        Next
        gaikyoudata = New TGgaikyoudata
        Menu().Button1.PerformClick()
        d = Application.OpenForms.OfType(Of frmgaidatanyu)().Single()
        Assert.Equal("12,000,000", d.Textex1.Text)
        Assert.Equal("6,000,000", d.Textex2.Text)
        Assert.Equal("10011", d.Textex20.Value)
        Assert.Equal("120066", d.Textex21.Value)
        Assert.Equal("36", d.suukei.Value)
    End Sub

    ''' <summary>
    ''' The month names that 月別売上高の科目設定 saves with its mapping go into the company folder
    ''' with the backup and come back after the restore at the next start.
    ''' </summary>
    <Fact>
    Public Sub MonthNamesAreBackedUpAndRestored()
        Fname = Path.Combine(Folder, "co")
        Directory.CreateDirectory(Fname)
        gaitukimei(1) = "商品"
        gaitukimei(5) = "製品売上"
        gaikyounyusen(5, 0)
        gaikyounyusen(11, 0)
        File.Delete(C("c:\kosumodum\gaikyumei.dum"))
        Array.Clear(gaitukimei, 0, gaitukimei.Length)
        gaikyounyusen(10, 0)
        gaikyounyusen(4, 0)
        Assert.Equal("商品", gaitukimei(1))
        Assert.Equal("製品売上", gaitukimei(5))
    End Sub

    ''' <summary>The first PDF the PDF printer writes after since.</summary>
    Private Shared Function PdfFile(ByVal since As Date) As String
        Dim folders() As String = {Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF"), "/var/spool/cups-pdf"}
        For i As Integer = 1 To 150
            For Each d As String In folders.Where(Function(x) Directory.Exists(x))
                For Each f As String In Directory.GetFiles(d, "*.pdf", SearchOption.AllDirectories)
                    If File.GetLastWriteTime(f) >= since Then
                        Threading.Thread.Sleep(1000)
                        Return f
                    End If
                Next
            Next
            Threading.Thread.Sleep(200)
        Next
        Return Nothing
    End Function

    ''' <summary>The text that ends at x mm and stands below y mm on the page, without spaces.</summary>
    Private Shared Function Kiritori(ByVal pdf As String, ByVal x As Double, ByVal y As Double) As String
        Dim pt As Func(Of Double, Integer) = Function(mm) CInt(mm * 72 / 25.4)
        Dim a As String = String.Format("-x {0} -y {1} -W {2} -H {3} ""{4}"" -", pt(x - 30), pt(y - 1), pt(35), pt(6), pdf)
        Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", a) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim t As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return System.Text.RegularExpressions.Regex.Replace(t, "\s", "")
    End Function

    <Fact>
    Public Sub FrontPrintsTheSalesFromTheBalancesAndTheTaxableSales()
        Company()
        Dim m As frmgaikyoumenu = Menu()
        m.Button1.PerformClick()
        Dim d As frmgaidatanyu = Application.OpenForms.OfType(Of frmgaidatanyu)().Single()
        d.Textex1.Text = "12000000"
        d.Button1.PerformClick()
        m.Button4.PerformClick()
        Assert.False(m.Visible)
        Dim f As frminsatu = Application.OpenForms.OfType(Of frminsatu)().Single()
        ' The print dialog is answered with OK: the page goes to the PDF printer.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each w As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                   t.Stop()
                                   w.AcceptButton.PerformClick()
                               Next
                           End Sub
        Dim since As Date = Now.AddSeconds(-1)
        t.Start()
        f.Button1.PerformClick()
        t.Dispose()
        Dim pdf As String = PdfFile(since)
        ' In thousands where frminsatu draws them: 売上（収入）金額 5,000,000 from the May entry on
        ' the first row of the left block, 当期課税売上高 12,000,000 at the right.
        Assert.Equal("5000", Kiritori(pdf, 106 - 9, 160 + 6.35))
        Assert.Equal("12000", Kiritori(pdf, 195 - 9, 141))
    End Sub
End Class
