Imports System.IO
Imports gaikyoumenu
Imports keirifd

''' <summary>The overview menu opened for the first time on a company that keirifd has just made.</summary>
Public Class ShinkiGaikyouTests
    Inherits WorkFolder

    <Fact>
    Public Sub NewCompanyGetsTheDefaultMappingOnTheFirstOpen()
        File.WriteAllText(C("c:\kosumodum\gaidata.dum"), "last company")
        Fname = Path.Combine(Folder, "co")
        Directory.CreateDirectory(Fname)
        File.WriteAllText(C("c:\Ginkeiri\kedatabasho.txt"), """" & Fname & """" & vbCrLf)
        ' keirifd's 登録 for a new corporate company, then the main menu's copy into c:\kosumodum.
        datashoki(0)
        kaidata.kfile = "KB"
        kaidata.kaisihi = "260401"
        kaidata.kimatuhi = "270331"
        shokidata.shokisettei()
        densikamokusettei()
        kamokunyusen(3, 0, 0)
        shokidata.shokinyusen()
        datanyusen(8, 0)
        datanyusen(0, 0)

        Dim m As frmgaikyoumenu = gaikyoumenu.My.MyProject.Forms.frmgaikyoumenu
        m.Show()
        Application.DoEvents()
        ' What 概況科目の登録 reads.
        Array.Clear(gaikamoku1, 0, gaikamoku1.Length)
        gaikyounyusen(2, 0)
        Assert.Equal(612, gaikamoku1(1).kamokucode)
    End Sub
End Class
