Imports System.IO
Imports gaikyoumenu
Imports gaikyoutukibetu

''' <summary>
''' 月別売上高の科目設定 as the overview menu starts it. Its 登録・終了 saves, backs up to the
''' company folder and ends the process (End), so the test makes the two file steps itself.
''' </summary>
Public Class GaikyoutukibetuTests
    Inherits WorkFolder

    ''' <summary>Every account shown, and the monthly mapping that the overview menu's first open writes.</summary>
    Private Sub SubeteNoKamoku()
        shokikamoku(0)
        For i As Integer = 1 To 216
            kamoku(i).kakunin = 1
            kamoku(i).hyoukamomei = kamoku(i).kamokumei
        Next
        kamokunyusen(3, 0, 0)
        gaikyoudatasyoki(2)
        gaikyounyusen(5, 0)
    End Sub

    <Fact>
    Public Sub MonthlyMappingShowsItsNameAndIsSavedInTheCompanyFolder()
        Dim co As String = Path.Combine(Folder, "co")
        Directory.CreateDirectory(co)
        File.WriteAllText(C("c:\Ginkeiri\kedatabasho.txt"), """" & co & """" & vbCrLf)
        Fname = ""
        SubeteNoKamoku()
        Dim f As New frmgaikyoutukibetu
        f.Show()
        Application.DoEvents()
        Assert.Equal("売上高", Trim(f.karasekamokumei1.Text))
        f.gaimienyu1.Text = "商品"
        f.karakamokunyu3.Text = "741"
        Press(f.karakamokunyu3, Keys.Enter)
        Assert.Equal(741, gaitukibetu1(3).kamokucode)
        Assert.Equal("外注加工費", Trim(f.karasekamokumei3.Text))
        Assert.Equal("商品", f.gaimienyu1.Text)

        gaikyounyusen(5, 0)
        gaikyounyusen(11, 0)
        Assert.True(File.Exists(Path.Combine(co, "gaikyutuki.kei")))
        gaitukibetu1(3).kamokucode = 0
        gaikyounyusen(4, 0)
        Assert.Equal(741, gaitukibetu1(3).kamokucode)
    End Sub

    ''' <summary>Opened again after its 登録, it shows the mapping saved last.</summary>
    <Fact>
    Public Sub ReopenedItShowsTheMappingSavedLast()
        SubeteNoKamoku()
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
