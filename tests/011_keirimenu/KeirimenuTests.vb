Imports System.IO
Imports keirimenu

Public Class KeirimenuTests
    Inherits WorkFolder

    ''' <summary>A company folder under the working folder, named in c:\Ginkeiri\kedatabasho.txt.</summary>
    Private Function Company(ByVal kfile As String) As String
        ' The company folder is made under the working folder, so each test gets a fresh one.
        Dim co As String = Path.Combine(Folder, "co")
        Directory.CreateDirectory(co)
        datashoki(0)
        kaidata.kfile = kfile
        kaidata.kaisihi = "060401"
        kaidata.kimatuhi = "070331"
        datanyusen(3)
        File.Copy(C("c:\kosumodum\kshogo.dum"), Path.Combine(co, "kshogo.kei"))
        ' The folder is written in double quotes and followed by CRLF.
        ' ChosenDataFolderIsSavedAndShown expects the file to start with this quoted form.
        File.WriteAllText(C("c:\Ginkeiri\kedatabasho.txt"), """" & co & """" & vbCrLf)
        Return co
    End Function

    ''' <summary>Clicks a button and answers the message box it shows; gives the box's caption.</summary>
    Private Shared Function ClickAnswering(ByVal b As Button) As String
        ' Stays Nothing when no modal box appears before PerformClick returns. When several boxes
        ' appear, the caption of the last one closed is kept.
        Dim caption As String = Nothing
        Dim t As New Timer With {.Interval = 200}
        ' PerformClick blocks while a message box runs its own message loop, and the timer ticks
        ' inside that loop every 200 ms. Closing each modal form there lets the click return.
        AddHandler t.Tick,
            Sub()
                For Each m As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                    caption = m.Text
                    m.Close()
                Next
            End Sub
        t.Start()
        b.PerformClick()
        ' The timer is disposed only after the click has returned, so it cannot close a box opened
        ' later in the test.
        t.Dispose()
        Return caption
    End Function

    ''' <summary>The start form, as Program.Main runs it: the default instance.</summary>
    Private Function Menu() As frmkaisentaku
        ' This uses the My.Forms default instance, so code in the program that names frmkaisentaku
        ' reaches the same form the test holds.
        Dim f As frmkaisentaku = Global.keirimenu.My.MyProject.Forms.frmkaisentaku
        f.Show()
        ' Lets Load and the first paint run before the test clicks anything.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' 日別残の確認 starts hibetuzan.exe, copied with the dll it loads into the install folder: its
    ''' Load, which runs only when that dll loads from the exe's folder, opens c:\kosumodum\toukamozan0.dum.
    ''' </summary>
    <Fact>
    Public Sub MenuButtonStartsItsProgramFromTheInstallFolder()
        Dim co As String = Company("")
        ' "C:" is used as an ordinary path segment, so the install folder lands inside the working
        ' folder.
        Dim inst As String = Path.Combine(Folder, "C:", "Program Files", "銀河シリーズ", "かんたん経理")
        Directory.CreateDirectory(inst)
        For Each n As String In {"hibetuzan.exe", "CsmCtl.dll"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, n), Path.Combine(inst, n))
        Next
        Dim f As frmkaisentaku = Menu()
        ' The button caption adds the folder read from kedatabasho.txt to the label text.
        Assert.Equal("経理メニュー・・・" & co, f.Button1.Text)
        f.Button1.PerformClick()
        Dim m As frmkeirimenu = Application.OpenForms.OfType(Of frmkeirimenu)().Single()
        Assert.Equal(co, m.Label5.Text)
        ' Nothing here means no message box appeared, so the program was started without an error.
        Assert.Null(ClickAnswering(m.Button4))
        Dim filled As String = C("c:\kosumodum\toukamozan0.dum")
        ' Polls for up to 300 × 100 ms = 30 s while the started program's Load creates the file.
        For i As Integer = 1 To 300
            If File.Exists(filled) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' The started program is found by its command line and ended.
        For Each d As String In Directory.GetDirectories("/proc")
            Dim cmd As String = ""
            Try
                cmd = File.ReadAllText(d & "/cmdline")
            Catch ex As IOException
            End Try
            If cmd.Contains(Folder) AndAlso cmd.Contains("hibetuzan.exe") Then Process.GetProcessById(CInt(Path.GetFileName(d))).Kill()
        Next
        ' The assertion comes after the kill loop, so a missing file still leaves no process
        ' running.
        Assert.True(File.Exists(filled))
    End Sub

    <Fact>
    Public Sub ProgramOutsideTheBuildCannotBeStarted()
        Company("")
        ' Unlike the first test, nothing is copied into the install folder here, so Button5
        ' reports an エラー box.
        Menu().Button1.PerformClick()
        Dim m As frmkeirimenu = Application.OpenForms.OfType(Of frmkeirimenu)().Single()
        Assert.Equal("エラー", ClickAnswering(m.Button5))
    End Sub

    <Fact>
    Public Sub SoleProprietorCompanyOpensTheKojinMenu()
        Dim co As String = Company("ke")
        Menu().Button1.PerformClick()
        Dim m As frmkojinmenu = Application.OpenForms.OfType(Of frmkojinmenu)().Single()
        Assert.Equal(co, m.Label5.Text)
        Assert.Empty(Application.OpenForms.OfType(Of frmkeirimenu)())
    End Sub

    <Fact>
    Public Sub ChosenCorporateCompanyOpensTheCorporateMenuAfterASoleProprietor()
        Company("")
        ' The work folder still holds the sole proprietor used last.
        kaidata.kfile = "ke"
        datanyusen(3)
        Menu().Button1.PerformClick()
        Assert.Single(Application.OpenForms.OfType(Of frmkeirimenu)())
        Assert.Empty(Application.OpenForms.OfType(Of frmkojinmenu)())
    End Sub

    <Fact>
    Public Sub ChosenDataFolderIsSavedAndShown()
        Dim f As frmkaisentaku = Menu()
        f.Button2.PerformClick()
        Dim b As frmbasho = Application.OpenForms.OfType(Of frmbasho)().Single()
        ' Label2 is set directly instead of going through a folder dialog.
        b.Label2.Text = Path.Combine(Folder, "data")
        b.Button1.PerformClick()
        Assert.True(b.IsDisposed)
        Assert.Same(f, Application.OpenForms.OfType(Of frmkaisentaku)().Single())
        Assert.StartsWith("""" & Path.Combine(Folder, "data") & """", File.ReadAllText(C("c:\Ginkeiri\kedatabasho.txt")))
        ' Button6 rereads kedatabasho.txt and rebuilds Button1's caption.
        f.Button6.PerformClick()
        Assert.Equal("経理メニュー・・・" & Path.Combine(Folder, "data"), f.Button1.Text)
    End Sub

    <Fact>
    Public Sub BackupCopiesTheCompanyFilesToTheChosenFolder()
        Dim co As String = Company("")
        Dim names As New List(Of String) From {"gaidata.kei", "kamoku.kei", "hojo.kei", "aitesaki.kei", "tekiyou.kei", "siwake.den", "siwake.sui"}
        For Each s As String In {"touzan.k", "touzan.h", "zen1zan.k", "zen2zan.k", "zen1zan.h", "zen2zan.h"}
            ' Adds suffixes 0 to 13 to each of the six stems: 7 + 6 × 14 = 91 files in all.
            names.AddRange(Enumerable.Range(0, 14).Select(Function(i) s & i))
        Next
        For Each n As String In names
            File.WriteAllText(Path.Combine(co, n), n)
        Next
        Dim bak As String = Path.Combine(Folder, "bak")
        Menu().Button3.PerformClick()
        Dim f As frmcsvyomi = Application.OpenForms.OfType(Of frmcsvyomi)().Single()
        ' A folder that is gone is reported, and the form stays for another choice.
        f.Label2.Text = bak
        Assert.Equal("エラー", ClickAnswering(f.Button1))
        Assert.False(f.IsDisposed)
        Directory.CreateDirectory(bak)
        Assert.Equal("データのバックアップ", ClickAnswering(f.Button1))
        Assert.True(f.IsDisposed)
        Assert.Equal(File.ReadAllBytes(Path.Combine(co, "kshogo.kei")), File.ReadAllBytes(Path.Combine(bak, "kshogo.kei")))
        ' The test never writes shouhiku.kei, so only the backup can have created it.
        Assert.True(File.Exists(Path.Combine(bak, "shouhiku.kei")))
        For Each n As String In names
            Assert.Equal(n, File.ReadAllText(Path.Combine(bak, n)))
        Next
    End Sub

    <Fact>
    Public Sub WithAMenuOpenTheMenuButtonAndTheBackupKeepWhatWasEntered()
        File.WriteAllText(Path.Combine(Company(""), "siwake.sui"), "")
        Dim f As frmkaisentaku = Menu()
        f.Button1.PerformClick()
        ' This is written while the menu is open. The second click must not reload the company
        ' over it.
        File.WriteAllText(C("c:\kosumodum\suisiwake.dum"), "row")
        f.Button1.PerformClick()
        Assert.Single(Application.OpenForms.OfType(Of frmkeirimenu)())
        Assert.Equal("row", File.ReadAllText(C("c:\kosumodum\suisiwake.dum")))
        Dim bak As String = Path.Combine(Folder, "bak")
        Directory.CreateDirectory(bak)
        f.Button3.PerformClick()
        Dim b As frmcsvyomi = Application.OpenForms.OfType(Of frmcsvyomi)().Single()
        b.Label2.Text = bak
        ClickAnswering(b.Button1)
        Assert.Equal("row", File.ReadAllText(Path.Combine(bak, "siwake.sui")))
    End Sub

    ''' <summary>
    ''' 経理メニュー while another process has this program's name: the menu closes in its Load,
    ''' and the selection screen stays.
    ''' </summary>
    <Fact>
    Public Sub MenuButtonWithAnotherProcessOfThisNameLeavesTheSelectionScreen()
        Company("")
        Dim name As String = Process.GetCurrentProcess().ProcessName
        Dim twin As String = Path.Combine(Folder, name)
        ' Copies /bin/sleep under this process's name, so the process list shows a second process
        ' with that name.
        Process.Start("cp", "/bin/sleep """ & twin & """").WaitForExit()
        Dim p As Process = Process.Start(twin, "60")
        ' There is no time limit; the loop waits until both processes are listed.
        Do While Process.GetProcessesByName(name).Length < 2
            Threading.Thread.Sleep(50)
        Loop
        Try
            Dim f As frmkaisentaku = Menu()
            f.Button1.PerformClick()
            ' This also passes when no frmkeirimenu is open at all.
            Assert.All(Application.OpenForms.OfType(Of frmkeirimenu)(), Sub(m) Assert.True(m.IsDisposed))
            Assert.Same(f, Application.OpenForms.OfType(Of frmkaisentaku)().Single())
        Finally
            ' Finally kills the sleeping twin even when an assertion fails.
            p.Kill()
        End Try
    End Sub
End Class
