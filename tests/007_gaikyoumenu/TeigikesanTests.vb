Imports gaikyoumenu

''' <summary>
''' Each test runs kaisha, then yomikomi, before calling teigikesan, so the totals come from the
''' balances that yomikomi has just read.
''' </summary>
Public Class TeigikesanTests
    Inherits TeigikesanKaisha

    <Fact>
    Public Sub ClosingTotalsAgreeWithTheBalancesAndTheSheetBalances()
        kaisha()
        yomikomi()
        teigikesan.kesankeisan(13)
        ' The sums are cumulative: karigoukei1 910,000 is 100,000 + 810,000.
        Assert.Equal({100000L, 810000L, 910000L, 910000L}, {teigikesan.karishoukei1, teigikesan.karishoukei2, teigikesan.karishoukei3, teigikesan.karigoukei1})
        Assert.Equal({300000L, 300000L, 0L}, {teigikesan.karityuukei1, teigikesan.karigoukei2, teigikesan.karigoukei3})
        Assert.Equal({80000L, 80000L}, {teigikesan.kasityuukei1, teigikesan.kasigoukei1})
        ' 繰越利益 200,000 + 当期純利益 130,000; 株主資本 = 資本金 800,000 + 330,000.
        Assert.Equal(330000L, teigikesan.misyobunrieki)
        Assert.Equal(330000L, teigikesan.kasityuukei5)
        Assert.Equal(1130000L, teigikesan.kasityuukei6)
        Assert.Equal(1130000L, teigikesan.kasigoukei2)
        ' 910,000 + 300,000 + 0 from the three karigoukei sums gives 1,210,000.
        Assert.Equal(1210000L, teigikesan.karigoukei4)
        ' The two sides agree because kasigoukei3 is 1,130,000 + 80,000.
        Assert.Equal(teigikesan.karigoukei4, teigikesan.kasigoukei3)
    End Sub

    <Fact>
    Public Sub ProfitIsTheClosingMonthsFromZeroEachTime()
        kaisha()
        yomikomi()
        teigikesan.sonekikeisan()
        ' A second call must give the same figures, which shows that the totals start from zero on
        ' each call.
        teigikesan.sonekikeisan()
        Assert.Equal(500000L, teigikesan.uriagegoukei)
        Assert.Equal(40000L, teigikesan.seizougenka)
        Assert.Equal(240000L, teigikesan.uriagegenka)
        Assert.Equal(160000L, teigikesan.eigyourieki)
        Assert.Equal(160000L, teigikesan.maetoukirieki)
        ' The net profit lands in teigisisan, not in teigikesan.
        Assert.Equal(130000L, teigisisan.toukirieki)
    End Sub

    <Fact>
    Public Sub BalanceSheetAtAMonthTakesThatMonthsBalances()
        kaisha()
        yomikomi()
        ' With month 5, the sheet and its profit of 300,000 come from that month's balances, not
        ' from the closing month 13.
        teigikesan.kesankeisan(5)
        Assert.Equal(100000L, teigikesan.karishoukei1)
        Assert.Equal(1200000L, teigikesan.karishoukei2)
        Assert.Equal(300000L, teigisisan.toukirieki)
        Assert.Equal(1300000L, teigikesan.karigoukei4)
        Assert.Equal(1300000L, teigikesan.kasigoukei3)
    End Sub
End Class
