Imports System.Runtime.InteropServices
Imports keirifd

''' <summary>
''' keirifd is started as each menu mode starts it. The tests then check the company folder and
''' files it writes, or the record it edits.
''' </summary>
Public Class KeirifdTests
    Inherits WorkFolder

    ' Command() reads the process's arguments, which Mono keeps in the runtime: setting them starts
    ' keirifd as the menu's Shell does, with the mode after the program name.
    <DllImport("__Internal")>
    Private Shared Function mono_runtime_set_main_args(ByVal argc As Integer, ByVal argv As String()) As Integer
    End Function

    ''' <summary>
    ''' These are the runner's own arguments, taken when the instance is built, so that Dispose can
    ''' restore them after Start has replaced them.
    ''' </summary>
    Private ReadOnly runnerArgs As String() = Environment.GetCommandLineArgs()
    ''' <summary>
    ''' kshogo.kei is read from this folder after keirifd saves the company that Fill entered.
    ''' </summary>
    Private Const Folder26 As String = "c:\Ginkeiri\26keiri\R2603テスト商"

    ''' <summary>
    ''' Command() gives the mode. "1" and "2" show 新規 and "3" shows 修正. Show, Activate and DoEvents
    ''' let Load and the first focus run before the test types.
    ''' </summary>
    Private Shared Function Start(ByVal mode As String) As frmkeirifd
        mono_runtime_set_main_args(2, New String() {"keirifd.exe", mode})
        Dim f As New frmkeirifd
        f.Show()
        f.Activate()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Sub Fill(ByVal f As frmkeirifd)
        f.sdatanyu1.Text = "7"
        f.mdatanyu1.Text = "株式会社テスト商事"
        f.sdatanyu2.Focus()
        ' Pressing Enter on the start date fills the closing date, so 250401 gives 260331.
        f.sdatanyu2.Text = "250401"
        Press(f.sdatanyu2, Keys.Enter)
        f.sdatanyu4.Text = "1"
    End Sub

    ''' <summary>
    ''' The first record of a random-access file is read with record length Len(TGkaisha). File
    ''' number 9 is fixed, so it must not already be open.
    ''' </summary>
    Private Shared Function Kaisha(ByVal path As String) As TGkaisha
        Dim k As New TGkaisha
        FileOpen(9, path, OpenMode.Random, , , Len(k))
        FileGet(9, k, 1)
        FileClose(9)
        Return k
    End Function

    Public Overrides Sub Dispose()
        ' Later tests in the same process see the runner's arguments again, not keirifd's.
        mono_runtime_set_main_args(runnerArgs.Length, runnerArgs)
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub NewCorporateCompanyGetsItsFolderAndEmptyFiles()
        ' A leftover hojo.dum is written first, and the new company's hojo.kei must still come out
        ' empty.
        IO.File.WriteAllText(C("c:\kosumodum\hojo.dum"), "last company")
        Dim f = Start("1")
        Assert.Equal("新規", f.Label22.Text)
        Fill(f)
        Assert.Equal("260331", f.sdatanyu3.Text)
        f.Button1.PerformClick()
        ' Fname is emptied, so the folder that is checked next is the one drvkakunin sets.
        Fname = ""
        drvkakunin()
        Assert.Equal(Folder26, Fname)
        Dim k = Kaisha(Folder26 & "\kshogo.kei")
        Assert.Equal("KB", k.kfile)
        Assert.Equal("株式会社テスト商事", Trim(k.shogo))
        Assert.Equal("260331", k.kimatuhi)
        Assert.Equal(1, k.kisuu)
        ' There are 216 fixed-length account records, and each month file from k0 to k13 also
        ' holds 216 balance records.
        Assert.Equal(216 * Len(dummykamoku), New IO.FileInfo(C(Folder26 & "\kamoku.kei")).Length)
        For m As Integer = 0 To 13
            Assert.Equal(216 * Len(dummykamokuzan), New IO.FileInfo(C(Folder26 & "\touzan.k" & m)).Length)
            Assert.Equal(216 * Len(dummykamokuzan), New IO.FileInfo(C(Folder26 & "\zen1zan.k" & m)).Length)
        Next
        ' A new company starts with no entries and no sub-accounts.
        Assert.Equal(0, New IO.FileInfo(C(Folder26 & "\siwake.sui")).Length)
        Assert.Equal(0, New IO.FileInfo(C(Folder26 & "\hojo.kei")).Length)
        kamokunyusen(2, 0, 0)
        Assert.Equal("現　金", Trim(kamoku(1).kamokumei))
        ' Account 163 opens its list at 163, which matches the first triple of the chart-order
        ' test.
        Assert.Equal(163, kamoku(163).denhyouno)
    End Sub

    <Fact>
    Public Sub NewSoleProprietorIsMarkedKe()
        Dim f = Start("2")
        Assert.Equal("新規", f.Label22.Text)
        Fill(f)
        f.Button1.PerformClick()
        Assert.Equal("ke", Kaisha(Folder26 & "\kshogo.kei").kfile)
    End Sub

    <Fact>
    Public Sub EditShowsTheCompanyAndSavesTheChangeKeepingTheCounters()
        datashoki(0)
        kaidata.kfile = "KB"
        kaidata.shogo = "株式会社テスト商事"
        kaidata.kaisihi = "250401"
        kaidata.kimatuhi = "260331"
        kaidata.kisuu = 3
        kaidata.maxsuisiwake = 5
        kaidata.gyousyu = "2"
        kaidata.yuu1 = "100"
        kaidata.yuu2 = "0001"
        datanyusen(3, 0)
        datashoki(0)
        Dim f = Start("3")
        Assert.Equal("修正", f.Label22.Text)
        Assert.Equal("株式会社テスト商事", Trim(f.mdatanyu1.Text))
        Assert.Equal("260331", f.sdatanyu3.Text)
        Assert.Equal("小売業", f.Combo1.Text)
        f.mdatanyu1.Text = "株式会社テスト物産"
        f.Button1.PerformClick()
        datashoki(0)
        datanyusen(4, 0)
        Assert.Equal("株式会社テスト物産", Trim(kaidata.shogo))
        Assert.Equal("KB", kaidata.kfile)
        Assert.Equal(5, kaidata.maxsuisiwake)
        Assert.Equal(3, kaidata.kisuu)
        Assert.Equal("100-0001", kaidata.yuu1 & "-" & kaidata.yuu2)
    End Sub

    <Fact>
    Public Sub TheThreeListsNumberTheAccountsInChartOrder()
        ' The array is cleared, so every denhyouno checked comes from shokikamoku and
        ' densikamokusettei alone.
        Array.Clear(kamoku, 0, kamoku.Length)
        shokikamoku(0)
        densikamokusettei()
        ' Each triple gives the first record, the last record and the number that the first record
        ' takes. For example, records 163 to 195 start at 163.
        For Each r As Integer() In {New Integer() {163, 195, 163}, New Integer() {127, 159, 127}, New Integer() {27, 95, 27}}
            ' mae starts one below the expected first number, so the first listed account passes
            ' the strict "greater than" check.
            Dim mae As Integer = r(2) - 1
            For i As Integer = r(0) To r(1)
                ' The numbered spare accounts (…１, …２, …３) are not in the lists.
                If "１２３".IndexOf(Right(Trim(kamoku(i).kamokumei), 1)) < 0 Then
                    Assert.True(kamoku(i).denhyouno > mae, "account " & i)
                    mae = kamoku(i).denhyouno
                End If
            Next
            Assert.Equal(r(2), kamoku(r(0)).denhyouno)
        Next
    End Sub

    <Fact>
    Public Sub GyousyuPickedWithDownAndEnterIsSaved()
        Dim f = Start("1")
        Fill(f)
        f.Combo1.Focus()
        ' The pick made by the two Downs is the one that is saved as gyousyu "1".
        Press(f.Combo1, Keys.Down)
        Press(f.Combo1, Keys.Down)
        ' Enter as Mono's message loop hands it on: WM_KEYDOWN, then the WM_CHAR it makes.
        For Each m As Message In {Message.Create(f.Combo1.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero), Message.Create(f.Combo1.Handle, &H102, New IntPtr(13), IntPtr.Zero)}
            ' WndProc is protected, so reflection is used to make the ComboBox handle each message
            ' itself.
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.Combo1, New Object() {m})
        Next
        ' After Enter, focus moves on to ydatanyu1.
        Assert.True(f.ydatanyu1.Focused)
        f.Button1.PerformClick()
        Assert.Equal("1", Kaisha(Folder26 & "\kshogo.kei").gyousyu)
    End Sub
End Class
