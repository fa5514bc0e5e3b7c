Imports gaikyoumenu

''' <summary>
''' gurahudatayomi on the company of TeigikesanKaisha, with last year's months in zen1kamozan and
''' the year before's in zen2kamozan.
''' </summary>
Public Class TeigigurafuTests
    Inherits TeigikesanKaisha

    ''' <summary>Writes record b of last year's (8: the year before's) file for month c.</summary>
    Private Shared Sub zenki(ByVal mode As Integer, ByVal c As Integer, ByVal b As Integer, ByVal kari As Long, ByVal kasi As Long)
        dummykamokuzan = New AccountBalanceRecord With {.kamokuno = b, .karitukikei = kari, .kasitukikei = kasi}
        kamokunyusen(mode, b, c)
    End Sub

    <Fact>
    Public Sub RangeFiguresRunFromTheFirstMonthToTheChosenOne()
        kaisha()
        zenki(7, 4, 1, 123456, 0)
        zenki(7, 5, 13, 0, 1500)
        zenki(7, 7, 1, 999000, 0)
        zenki(8, 6, 1, 2500, 0)
        yomikomi()
        teigigurafu.kode1 = 1
        teigigurafu.kode2 = 13
        tuki = 6
        teigigurafu.gurahudatayomi()
        ' 現金 and 預金 in thousands: April +500, May -200, June -100 -40; nothing after June.
        Assert.Equal({500L, -200L, -140L, 0L, 0L, 0L, 0L, 0L, 0L, 0L, 0L, 0L}, teigigurafu.toudata.Skip(1).Take(12).ToArray())
        ' Rounded half up: 123,456 is 123, -1,500 is -1, 2,500 is 3.
        Assert.Equal({123L, -1L, 0L, 0L}, teigigurafu.zendata.Skip(1).Take(4).ToArray())
        Assert.Equal(3L, teigigurafu.zenzendata(3))
        Assert.Equal({"4", "12", "1", "3"}, {teigigurafu.tukihyou(1), teigigurafu.tukihyou(9), teigigurafu.tukihyou(10), teigigurafu.tukihyou(12)})
        Assert.Equal(500L, teigigurafu.purasumax)
        Assert.Equal(-200L, teigigurafu.mainasumax)
    End Sub

    <Fact>
    Public Sub WholeYearAddsTheClosingMonthIntoTheLastSlot()
        kaisha()
        yomikomi()
        teigigurafu.kode1 = 76
        teigigurafu.kode2 = 76
        For Each t As Integer In {13, 0}
            tuki = t
            teigigurafu.gurahudatayomi()
            Assert.Equal(50L, teigigurafu.toudata(5))
            Assert.Equal(30L, teigigurafu.toudata(12))
            Assert.Equal(80L, teigigurafu.toudata.Sum())
        Next
    End Sub
End Class
