Imports System.IO
Imports kisyuzan

Public Class HojoKisyuzanTests
    Inherits ShinkiKaisha

    ''' <summary>
    ''' Sub-accounts SAFE A under 111 (record 1, debit side) and KAKE A under 411 (record 96, credit
    ''' side). 終了 ends the process, so the entries run in a second test runner on this working
    ''' folder (named in KKT_CHILD), and this runner reads touhozan0.dum and reopens the form.
    ''' </summary>
    <Fact>
    Public Sub SubAccountOpeningTakesItsAccountsSideAndTheTotalsShowOnReopening()
        Dim parent As String = Environment.GetEnvironmentVariable("KKT_CHILD")
        If parent Is Nothing Then
            Kaisha()
            kaidata.maxhojo = 2
            For i As Integer = 1 To 2
                datashoki(2)
                AuxiliaryBuffer.kakunin = 1
                AuxiliaryBuffer.hojono = i
                AuxiliaryBuffer.kamokuno = If(i = 1, 1, 96)
                AuxiliaryBuffer.kamokucode = If(i = 1, 111, 411)
                AuxiliaryBuffer.senkana = "ｱ"
                AuxiliaryBuffer.mei = If(i = 1, "SAFE A", "KAKE A")
                hojonyusen(2, 0, 0)
            Next
            datanyusen(3, 0)
            Kodomo(NameOf(SubAccountOpeningTakesItsAccountsSideAndTheTotalsShowOnReopening))
            Dim r As New TGhojozan
            FileOpen(9, "c:\kosumodum\touhozan0.dum", OpenMode.Random, , , Len(r))
            FileGet(9, r, 1)
            Assert.Equal(30000L, r.kingaku)
            FileGet(9, r, 2)
            Assert.Equal(30000L, r.kingaku)
            FileClose(9)
            Dim g As frmkisyuzan = Global.kisyuzan.My.MyProject.Forms.frmkisyuzan
            g.Show()
            Application.DoEvents()
            Assert.Equal({"30,000", "30,000"}, {g.goukeikari.Text, g.goukeikasi.Text})
            Assert.Equal(30000L, hojozan(4, 1).kingaku)
            Return
        End If
        Directory.Delete(Folder, True)
        Environment.CurrentDirectory = parent
        Dim f As frmkisyuzan = Global.kisyuzan.My.MyProject.Forms.frmkisyuzan
        f.Show()
        Application.DoEvents()
        For Each k As String() In {New String() {"111", "30000", "0"}, New String() {"411", "0", "30000"}}
            Nyuryoku(f, "kamokunyu", k(0))
            Nyuryoku(f, "karinyu", k(1))
            Nyuryoku(f, "kasinyu", k(2))
            f.hojokamonyu.Focus()
            Nyuryoku(f, "hojokamonyu", k(0))
            Nyuryoku(f, "hojonyu", "1")
            Nyuryoku(f, "hojokarinyu", k(1))
            Nyuryoku(f, "hojokasinyu", k(2))
            f.kamokunyu.Focus()
        Next
        f.Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' SAFE A and SAFE B under 111, KAKE A under 411. After 111's list of two, 411's list has one
    ''' entry, so list number 2 is past it: it neither shows nor edits SAFE B.
    ''' </summary>
    <Fact>
    Public Sub ListNumberPastTheSubAccountsListEditsNoOtherSubAccount()
        Kaisha()
        kaidata.maxhojo = 3
        HojoTouroku(1, 111, "SAFE A", 1)
        HojoTouroku(2, 111, "SAFE B", 1)
        HojoTouroku(3, 411, "KAKE A", 1)
        datanyusen(3, 0)
        Dim f As frmkisyuzan = Global.kisyuzan.My.MyProject.Forms.frmkisyuzan
        f.Show()
        Application.DoEvents()
        f.hojokamonyu.Focus()
        Nyuryoku(f, "hojokamonyu", "111")
        Nyuryoku(f, "hojonyu", "2")
        Assert.Equal("SAFE B", Trim(f.sehojomei.Text))
        f.hojokamonyu.Focus()
        Nyuryoku(f, "hojokamonyu", "411")
        Nyuryoku(f, "hojonyu", "2")
        Assert.NotEqual("SAFE B", Trim(f.sehojomei.Text))
        Nyuryoku(f, "hojokarinyu", "5000")
        Assert.Equal(0L, CLng(hojozan(0, 2).karitukikei))
    End Sub
End Class
