Imports System.IO

''' <summary>Tests on a new company, as keirifd makes it and the menu copies it into c:\kosumodum.</summary>
Public MustInherit Class ShinkiKaisha
    Inherits WorkFolder

    ''' <summary>
    ''' Builds the company in a fresh working folder, then writes the eight listed files with zero
    ''' bytes and fills the 14 monthly files (tuki 0 to 13) from toukamozan copies, so run it once
    ''' per WorkFolder.
    ''' </summary>
    Protected Sub Kaisha()
        Fname = "c:\Ginkeiri\R0703test"
        Directory.CreateDirectory(C(Fname))
        datashoki(0)
        kaidata.shogo = "テスト商事"
        kaidata.kaisihi = "060401"
        kaidata.kimatuhi = "070331"
        shokikamoku(0)
        densikamokusettei()
        kamokunyusen(3, 0, 0)
        datanyusen(3, 0)
        For Each f As String In {"hojo", "aitesaki", "tekiyou", "aisortdum", "tesortdum", "hosortdum", "densiwake", "suisiwake"}
            File.WriteAllBytes(C("c:\kosumodum\" & f & ".dum"), {})
        Next
        For tuki = 0 To 13
            siwakenyusen(5, 0)
            ' File.Copy here does not overwrite, so calling Kaisha a second time in the same
            ' folder throws once it reaches a zen1 or zen2 file that already exists.
            File.Copy(C("c:\kosumodum\toukamozan" & tuki & ".dum"), C("c:\kosumodum\zen1kamozan" & tuki & ".dum"))
            File.Copy(C("c:\kosumodum\toukamozan" & tuki & ".dum"), C("c:\kosumodum\zen2kamozan" & tuki & ".dum"))
        Next
        datanyusen(8, 0)
        datanyusen(0, 0)
    End Sub

    ''' <summary>The new company, with sub-account 1 (SAFE A) under account 111.</summary>
    Protected Sub HojoKaisha()
        ' Builds on Kaisha and writes exactly one sub-account, so maxhojo is set to 1 to match it.
        Kaisha()
        kamoku(1).hojoflag = 1
        kamokunyusen(3, 0, 0)
        kaidata.maxhojo = 1
        datashoki(2)
        AuxiliaryBuffer.kakunin = 1
        AuxiliaryBuffer.hojono = 1
        AuxiliaryBuffer.kamokuno = 1
        AuxiliaryBuffer.kamokucode = 111
        AuxiliaryBuffer.senkana = "ｱ"
        AuxiliaryBuffer.mei = "SAFE A"
        hojonyusen(2, 0, 0)
        datanyusen(3, 0)
    End Sub
End Class
