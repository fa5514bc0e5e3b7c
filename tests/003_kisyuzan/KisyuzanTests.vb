Imports System.IO
Imports kisyuzan

''' <summary>
''' Drives the opening-balance form through its own key handling, then checks both the on-screen
''' totals and the balance record written for account 111.
''' </summary>
Public Class KisyuzanTests
    Inherits ShinkiKaisha

    Private Function Hyouji() As frmkisyuzan
        Kaisha()
        Dim f As frmkisyuzan = Global.kisyuzan.My.MyProject.Forms.frmkisyuzan
        f.Show()
        ' DoEvents lets the form process its pending messages before any box is filled.
        Application.DoEvents()
        Return f
    End Function

    Private Shared Sub Kamoku(ByVal f As frmkisyuzan, ByVal code As String, ByVal kari As String, ByVal kasi As String)
        f.kamokunyu.Text = code
        Press(f.kamokunyu, Keys.Enter)
        f.karinyu.Text = kari
        Press(f.karinyu, Keys.Enter)
        f.kasinyu.Text = kasi
        Press(f.kasinyu, Keys.Enter)
        ' After Enter in the credit box, focus must come back to the account code box, ready for
        ' the next account.
        Assert.Same(f.kamokunyu, f.ActiveControl)
    End Sub

    <Fact>
    Public Sub OpeningBalancesAreWrittenAndTotalled()
        Dim f As frmkisyuzan = Hyouji()
        Kamoku(f, "111", "50000", "0")
        Kamoku(f, "131", "0", "20000")
        Assert.Equal("50,000", f.goukeikari.Text)
        Assert.Equal("20,000", f.goukeikasi.Text)
        Dim r As New DataTeigi.AccountBalanceRecord
        FileOpen(9, "c:\kosumodum\toukamozan0.dum", OpenMode.Random, , , Len(r))
        FileGet(9, r, 1)
        FileClose(9)
        ' Record 1 of toukamozan0.dum belongs to account 111, so its debit holds the 50000 typed.
        Assert.Equal(50000L, CLng(r.karitukikei))
    End Sub

    <Fact>
    Public Sub PageDownOnTheSubAccountsAccountPagesTheList()
        Dim f As frmkisyuzan = Hyouji()
        f.hojokamonyu.Focus()
        ' F9 switches the list to all accounts, which gives PageDown something to page through.
        Press(f.hojokamonyu, Keys.F9)
        Assert.Equal("全て表示", f.lblkamo.Text)
        Dim mae As String = f.lblkamoku1.Text
        Press(f.hojokamonyu, Keys.PageDown)
        Assert.NotEqual(mae, f.lblkamoku1.Text)
        Press(f.hojokamonyu, Keys.PageUp)
        Assert.Equal(mae, f.lblkamoku1.Text)
    End Sub
End Class
