Imports tourokunyu

Public Class HojoTourokuTests
    Inherits ShinkiKaisha

    ''' <summary>補助科目登録 of 111: the offered list number, a name, 登録.</summary>
    Private Shared Sub Touroku(ByVal f As frmtouroku, ByVal no As String, ByVal mei As String)
        ' In the account box, Enter moves focus to the number box, which must offer the next free
        ' number: 1 the first time, 2 after one save.
        f.Button2.PerformClick()
        f.hojokamokunyu.Text = "111"
        Press(f.hojokamokunyu, Keys.Enter)
        Assert.Same(f.hojononyu, f.ActiveControl)
        Assert.Equal(no, f.hojononyu.Value)
        ' Focus is moved to each box before it is filled or clicked, the way a user would, so each
        ' box's focus events run in order.
        f.hojomeinyu.Focus()
        f.hojomeinyu.Text = mei
        f.hojobtn1.Focus()
        f.hojobtn1.PerformClick()
    End Sub

    <Fact>
    Public Sub TwoSubAccountsSavedInOneRunAreListedWithTheirOwnNumbers()
        Kaisha()
        Dim f As frmtouroku = Global.tourokunyu.My.MyProject.Forms.frmtouroku
        f.Show()
        Application.DoEvents()
        Touroku(f, "1", "SAFE A")
        Touroku(f, "2", "SAFE B")
        f.Button2.PerformClick()
        f.hojokamokunyu.Text = "111"
        Press(f.hojokamokunyu, Keys.Enter)
        ' After 111 is selected again, entries 1 to hojomax of hyouhojo hold both sub-accounts in
        ' order, each as its number followed by its trimmed name.
        Assert.Equal({"1SAFE A", "2SAFE B"}, Enumerable.Range(1, hojomax).Select(Function(i) hyouhojo(i).hojo & Trim(hyouhojo(i).mei)).ToArray())
    End Sub
End Class
