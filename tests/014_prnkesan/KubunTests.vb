Imports System.Reflection
Imports prnkesan

''' <summary>frmkesan's method boxes (区分) of notes 1 to 8, left blank.</summary>
Public Class KubunTests
    Inherits TeigikesanKaisha

    Private Shared Sub Nyuryoku(ByVal box As Control, ByVal text As String)
        box.Text = text
        box.GetType().GetMethod("OnLostFocus", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub BlankMethodBoxIsTakenAsZero()
        kaisha()
        Dim f As frmkesan = Global.prnkesan.My.MyProject.Forms.frmkesan
        f.Show()
        Application.DoEvents()
        Nyuryoku(f.kubunnyu1, "2")
        Nyuryoku(f.kubunnyu1, "")
        Assert.Equal(0, ksnyusen.tyuukidata(1).sentakuban)
        Assert.Equal("", Trim(f.tyuukinyu1.Text))
    End Sub
End Class
