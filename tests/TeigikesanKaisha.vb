''' <summary>
''' A company for 2026-04 to 2027-03, read as the print programs read it. Openings: 現金 (1)
''' 300,000, 普通預金 (13) 700,000, 資本金 (96) 800,000, 繰越利益 (216) 200,000. Entries: April
''' 普通預金/売上高 500,000; May 仕入高/現金 200,000; June 給与手当/普通預金 100,000 and 労務費
''' (128)/普通預金 40,000; July 建物 (50)/普通預金 300,000; August 普通預金/(76) 50,000; closing
''' month 法人税等 (211)/(76) 30,000.
''' </summary>
Public MustInherit Class TeigikesanKaisha
    Inherits WorkFolder

    Protected Sub kaisha()
        datashoki(0)
        kaidata.shogo = "テスト商事"
        kaidata.kaisihi = "260401"
        kaidata.kimatuhi = "270331"
        kaidata.kisuu = 2
        shokikamoku(0)
        kamokunyusen(3, 0, 0)
        Array.Clear(kamokuzan, 0, kamokuzan.Length)
        kamokuzan(0, 1).kingaku = 300000
        kamokuzan(0, 13).kingaku = 700000
        kamokuzan(0, 96).kingaku = 800000
        kamokuzan(0, 216).kingaku = 200000
        kamokunyusen(32, 0, 0)
        siwakeire(4, 13, 500000, 105)
        siwakeire(5, 111, 200000, 1)
        siwakeire(6, 164, 100000, 13)
        siwakeire(6, 128, 40000, 13)
        siwakeire(7, 50, 300000, 13)
        siwakeire(8, 13, 50000, 76)
        siwakeire(13, 211, 30000, 76)
        datanyusen(3, 0)
    End Sub

    Protected Sub siwakeire(ByVal tuki As Integer, ByVal kari As Integer, ByVal kingaku As Long, ByVal kasi As Integer)
        datashoki(1)
        kaidata.maxsuisiwake = kaidata.maxsuisiwake + 1
        siwake.denno = kaidata.maxsuisiwake
        siwake.densort = siwake.denno
        siwake.flag = 1
        siwake.tuki = tuki
        siwake.hi = 1
        siwake.karicode = kamoku(kari).kamokucode
        siwake.karicodeno = kari
        siwake.karikingaku = kingaku
        siwake.kasicode = kamoku(kasi).kamokucode
        siwake.kasicodeno = kasi
        siwake.kasikingaku = kingaku
        siwakenyusen(2, 0)
    End Sub

    ''' <summary>The reads the print programs' Load makes before any total.</summary>
    Protected Sub yomikomi()
        datanyusen(4, 0)
        kamokunyusen(2, 0, 0)
        kamokunyusen(31, 0, 0)
        siwakenyusen(31, 0)
        kamokuzankousin()
    End Sub
End Class
