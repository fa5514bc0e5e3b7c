Imports System.IO
Imports hyoujikamoku

Public Class HyoujikamokuTests
    Inherits WorkFolder

    ''' <summary>
    ''' 終了 ends the process (ProjectData.EndApp), so the form runs in a second test runner on this
    ''' working folder (named in KKT_CHILD), and this runner reads kamoku.dum after it has ended.
    ''' </summary>
    <Fact>
    Public Sub ToggledFlagIsWrittenToKamokuDumOnExit()
        Dim parent As String = Environment.GetEnvironmentVariable("KKT_CHILD")
        If parent Is Nothing Then
            datashoki(0)
            kaidata.kaisihi = "060401"
            kaidata.kimatuhi = "070331"
            datanyusen(3)
            For i As Integer = 1 To 216
                kamoku(i).kakunin = 1
                kamoku(i).kamokucode = i
                kamoku(i).kamokumei = "科目" & i
            Next
            kamokunyusen(3, 0, 0)
            Kodomo(NameOf(ToggledFlagIsWrittenToKamokuDumOnExit))
            kamokunyusen(2, 0, 0)
            Assert.Equal({1, 0, 1}, {kamoku(15).kakunin, kamoku(16).kakunin, kamoku(17).kakunin})
            Return
        End If
        Directory.Delete(Folder, True)
        Environment.CurrentDirectory = parent
        Dim f As New frmhyoujikamoku
        f.Show()
        Assert.Equal({"○", " 1:科目1"}, {f.Button1.Text, f.Label1.Text.TrimEnd()})
        f.btnkakunin2.PerformClick()
        Assert.Equal({"○", " 16:科目16"}, {f.Button1.Text, f.Label1.Text.TrimEnd()})
        f.Button1.PerformClick()
        Assert.Equal("×", f.Button1.Text)
        f.btnkakunin3.PerformClick()
    End Sub
End Class
