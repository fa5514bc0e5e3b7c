''' <summary>
''' The company record and the sub-account record are written and read back. datanyusen 3 writes
''' kaidata into kshogo.dum in code page 932, and datanyusen 4 reads it back after a fresh
''' datashoki(0). hojonyusen 3 puts hojo(n) in AuxiliaryBuffer, and slot 0 gives hojono 0.
''' </summary>
Public Class SnyusenTests
    Inherits WorkFolder

    <Fact>
    Public Sub CompanyRecordRoundTripsThroughKshogoDum()
        datashoki(0)
        kaidata.shogo = "株式会社テスト商事"
        kaidata.kcode = 12
        datanyusen(3, 0)
        Dim bytes As Byte() = IO.File.ReadAllBytes(C("c:\kosumodum\kshogo.dum"))
        Assert.Contains("株式会社テスト商事", Text.Encoding.GetEncoding(932).GetString(bytes))
        datashoki(0)
        datanyusen(4, 0)
        Assert.Equal("株式会社テスト商事", Trim(kaidata.shogo))
        Assert.Equal(12, kaidata.kcode)
    End Sub

    <Fact>
    Public Sub HojonyusenThreeGivesTheSubAccount()
        hojo(2).hojono = 2
        hojo(2).mei = "普通預金Ａ銀行"
        hojonyusen(3, 2, 0)
        Assert.Equal("普通預金Ａ銀行", Trim(AuxiliaryBuffer.mei))
        hojonyusen(3, 0, 0)
        Assert.Equal(0, AuxiliaryBuffer.hojono)
    End Sub
End Class
