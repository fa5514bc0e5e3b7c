Imports System.IO
Imports tourokunyu

Public Class ToutourokuTests
    Inherits ShinkiKaisha

    Private Function Hyouji() As frmtouroku
        Kaisha()
        Dim f As frmtouroku = Global.tourokunyu.My.MyProject.Forms.frmtouroku
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>補助科目登録 of 111 and the sub-account number; the form loads that entry when the number is left.</summary>
    Private Shared Sub Hojosentaku(ByVal f As frmtouroku, ByVal no As Integer)
        f.Button2.PerformClick()
        f.hojokamokunyu.Text = "111"
        Press(f.hojokamokunyu, Keys.Enter)
        Assert.Same(f.hojononyu, f.ActiveControl)
        ' The number is typed, and focus then leaves for the name box.
        f.hojononyu.Text = no
        f.hojomeinyu.Focus()
    End Sub

    ''' <summary>The live sub-accounts of 111 as hojo.dum holds them.</summary>
    Private Shared Function Hojo111() As String()
        ' Sub-accounts are read back with hojonyusen rather than from the form's boxes, so the
        ' check covers what was saved.
        hojonyusen(0, 0, 0)
        hojonyusen(1, 111, 0)
        Return Enumerable.Range(1, hojomax).Select(Function(i) Trim(hyouhojo(i).mei)).ToArray()
    End Function

    <Fact>
    Public Sub SubAccountIsRegisteredAndDeleted()
        Dim f As frmtouroku = Hyouji()
        Hojosentaku(f, 1)
        f.hojomeinyu.Text = "Ａ銀行"
        f.hyouhomeinyu.Focus()
        f.hyouhomeinyu.Text = "Ａ銀"
        f.hojobtn1.Focus()
        f.hojobtn1.PerformClick()
        Assert.Equal({"Ａ銀行"}, Hojo111())

        Hojosentaku(f, 1)
        ' Reselecting number 1 loads the saved name into the form.
        Assert.Equal("Ａ銀行", Trim(f.hojomeinyu.Text))
        ' Button4 on the loaded entry deletes it, which leaves 111 with no sub-accounts.
        f.Button4.PerformClick()
        Assert.Empty(Hojo111())
    End Sub
End Class
