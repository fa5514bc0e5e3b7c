Imports gaikyoumenu
Imports gaikyoutukibetu

''' <summary>月別売上高の科目設定 opened again after its 登録 (whose file step the test makes itself).</summary>
Public Class TukibetuYomikomiTests
    Inherits WorkFolder

    <Fact>
    Public Sub ReopenedItShowsTheMappingSavedLast()
        shokikamoku(0)
        For i As Integer = 1 To 216
            kamoku(i).kakunin = 1
            kamoku(i).hyoukamomei = kamoku(i).kamokumei
        Next
        kamokunyusen(3, 0, 0)
        ' The monthly mapping that the overview menu's first open writes.
        gaikyoudatasyoki(2)
        gaikyounyusen(5, 0)
        Dim f As New frmgaikyoutukibetu
        f.Show()
        Application.DoEvents()
        Assert.Equal("618", f.madekamokunyu1.Text)
        f.madekamokunyu1.Text = "612"
        Press(f.madekamokunyu1, Keys.Enter)
        gaikyounyusen(5, 0)
        f.Dispose()

        f = New frmgaikyoutukibetu
        f.Show()
        Application.DoEvents()
        Assert.Equal("612", f.madekamokunyu1.Text)
    End Sub
End Class
