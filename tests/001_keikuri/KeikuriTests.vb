''' <summary>
''' Runs the year-end carry-over program as a separate mono process against a company it first
''' writes to disk, then reads back the new year's company record and balances. Kurikosi builds the
''' old year (accounts, month journals, opening balances, one pending entry) before it starts the
''' program, so every check follows a complete run. Zan reads one balance record from the new
''' folder.
''' </summary>
Public Class KeikuriTests
    Inherits WorkFolder

    ''' <summary>
    ''' Folder where the carried-over company is expected: Zan reads from it, and drvkakunin must
    ''' report it.
    ''' </summary>
    Private Const Shin As String = "c:\Ginkeiri\R26keiri\R2603テスト"

    ''' <summary>
    ''' A company of the year to 250331 in its folder and in the work folder, as the menu leaves it:
    ''' opening cash 1000 against 200 on account <paramref name="futai"/> and 800 capital (96), and
    ''' one sale (105) of 500 in cash in May. Then keikuri runs as the menu starts it.
    ''' </summary>
    Private Sub Kurikosi(ByVal kfile As String, ByVal futai As Integer, ByVal arg As String, Optional ByVal kimatuhi As String = "250331")
        Fname = "c:\Ginkeiri\25keiri\R2503テスト"
        IO.Directory.CreateDirectory(C(Fname))
        FileOpen(1, "c:\Ginkeiri\kedatabasho.txt", OpenMode.Output)
        Write(1, Fname)
        FileClose(1)
        datashoki(0)
        kaidata.kfile = kfile
        kaidata.shogo = "株式会社テスト"
        kaidata.kaisihi = "240401"
        kaidata.kimatuhi = kimatuhi
        kaidata.kisuu = 1
        kaidata.maxsuisiwake = 1
        datanyusen(3, 0)
        shokikamoku(0)
        kamokunyusen(3, 0, 0)
        For tuki = 0 To 13
            siwakenyusen(5, 0)
        Next
        kamokunyusen(31, 0, 0)
        ' Opening balances agree: 1000 debit in record 1 against 200 in record futai plus 800 in
        ' record 96.
        kamokuzan(0, 1).kingaku = 1000
        kamokuzan(0, futai).kingaku = 200
        kamokuzan(0, 96).kingaku = 800
        kamokunyusen(32, 0, 0)
        datashoki(1)
        ' The one entry debits record 1 and credits record 105 by 500 in month 5, which matches
        ' maxsuisiwake = 1.
        siwake.flag = 1
        siwake.tuki = 5
        siwake.karicodeno = 1
        siwake.karikingaku = 500
        siwake.kasicodeno = 105
        siwake.kasikingaku = 500
        FileOpen(1, "c:\kosumodum\suisiwake.dum", OpenMode.Random, , , Len(siwake))
        FilePut(1, siwake, 1)
        FileClose(1)

        Dim p As New Process
        p.StartInfo.FileName = "mono"
        p.StartInfo.Arguments = """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "keikuri.exe") & """ " & arg
        p.StartInfo.WorkingDirectory = Folder
        p.StartInfo.UseShellExecute = False
        p.Start()
        ' Waits at most 60 seconds; a non-zero exit code fails the test before any file is read.
        If Not p.WaitForExit(60000) Then p.Kill()
        Assert.Equal(0, p.ExitCode)
    End Sub

    Private Shared Function Zan(ByVal no As Integer) As AccountBalanceRecord
        Dim z As New AccountBalanceRecord
        FileOpen(9, Shin & "\touzan.k0", OpenMode.Random, , , Len(z))
        FileGet(9, z, no)
        FileClose(9)
        Return z
    End Function

    <Fact>
    Public Sub CorporateCarryOverOpensTheNextYearWithLastYearsClosingBalances()
        ' Cash 1000 + 500 = 1500 opens the new year; the 500 credited to record 105 leaves that
        ' record at zero and appears in record 216.
        Kurikosi("KB", 104, "3")
        ' Cleared so that the assertion sees only what drvkakunin sets.
        Fname = ""
        drvkakunin()
        Assert.Equal(Shin, Fname)
        FileOpen(9, Shin & "\kshogo.kei", OpenMode.Random, , , Len(kaidata))
        FileGet(9, kaidata, 1)
        FileClose(9)
        Assert.Equal("250401", kaidata.kaisihi)
        Assert.Equal("260331", kaidata.kimatuhi)
        Assert.Equal(2, kaidata.kisuu)
        Assert.Equal(0, kaidata.maxsuisiwake)
        Assert.Equal(Len(siwake), New IO.FileInfo(C(Shin & "\siwake.sui")).Length)
        Assert.Equal(1500, Zan(1).kingaku)
        Assert.Equal(1500, Zan(1).karitukikei)
        Assert.Equal(800, Zan(96).kasitukikei)
        Assert.Equal(200, Zan(104).kasitukikei)
        Assert.Equal(105, Zan(105).kamokuno)
        Assert.Equal(0, Zan(105).kingaku)
        Assert.Equal(216, Zan(216).kamokuno)
        Assert.Equal(500, Zan(216).kingaku)
        Assert.Equal(500, Zan(216).kasitukikei)
    End Sub

    <Fact>
    Public Sub AFebruaryCloseIntoALeapYearEndsOnThe29th()
        ' The close given falls on the 28th of February; the next one falls on the 29th, and its
        ' company record is read from a folder other than Shin.
        Kurikosi("KB", 104, "3", "050228")
        FileOpen(9, "c:\Ginkeiri\R06keiri\R0602テスト\kshogo.kei", OpenMode.Random, , , Len(kaidata))
        FileGet(9, kaidata, 1)
        FileClose(9)
        Assert.Equal("050301", kaidata.kaisihi)
        Assert.Equal("060229", kaidata.kimatuhi)
    End Sub

    <Fact>
    Public Sub SoleProprietorCarryOverPutsTheNetAssetsInRecord96()
        ' 1500 cash less the 200 in record 95 leaves 1300 in record 96, which is the 800 opening
        ' plus the 500 earned; record 97 is left at zero.
        Kurikosi("ke", 95, "4")
        Assert.Equal(1500, Zan(1).karitukikei)
        Assert.Equal(200, Zan(95).kasitukikei)
        Assert.Equal(96, Zan(96).kamokuno)
        Assert.Equal(1300, Zan(96).kingaku)
        Assert.Equal(1300, Zan(96).kasitukikei)
        Assert.Equal(97, Zan(97).kamokuno)
        Assert.Equal(0, Zan(97).kingaku)
    End Sub
End Class
