''' <summary>
''' Closing totals of the financial statements. Every total is a sum of DataTeigi.kamokuzan(c,
''' k).kingaku over an account range of the default chart; each account already carries its own
''' sign (kzankeisan's rule), so the ranges are simply added. Every routine starts its totals from
''' zero.
''' </summary>
Module teigikesan
    '印字の行間隔、行内の文字位置、行数
    Public prngyoukankaku As Single
    Public prniti As Single
    Public maxprngyou As Integer

    '貸借対照表
    Public karishoukei1 As Long     '現金
    Public karishoukei2 As Long     '預金
    Public karishoukei3 As Long     '現金預金
    Public karigoukei1 As Long      '流動資産
    Public karityuukei1 As Long     '有形固定資産
    Public karityuukei2 As Long     '無形固定資産
    Public karityuukei3 As Long     '投資その他の資産
    Public karigoukei2 As Long      '固定資産
    Public karigoukei3 As Long      '繰延資産
    Public karigoukei4 As Long      '資産合計
    Public kasityuukei1 As Long     '流動負債
    Public kasityuukei2 As Long     '固定負債
    Public kasigoukei1 As Long      '負債合計
    Public sihonjunbin As Long      '資本準備金
    Public kasityuukei4 As Long     '資本剰余金
    Public riekijunbin As Long      '利益準備金
    Public tariekijunbi As Long     '別途積立金
    Public misyobunrieki As Long    '繰越利益剰余金
    Public kasityuukei5 As Long     'その他利益剰余金
    Public jikokabusiki As Long     '自己株式
    Public kasityuukei6 As Long     '株主資本
    Public yuukasagaku As Long      'その他有価証券評価差額金
    Public sonotasagaku As Long     'その他評価・換算差額等
    Public kasityuukei7 As Long     '評価・換算差額等
    Public kasityuukei8 As Long     '新株予約権
    Public kasigoukei2 As Long      '純資産合計
    Public kasigoukei3 As Long      '負債・純資産合計

    '損益計算書
    Public uriagegoukei As Long
    Public siiregoukei As Long
    Public uriagegenka As Long
    Public uriagesourieki As Long
    Public hankanhigoukei As Long
    Public eigyourieki As Long
    Public gairiekigoukei As Long
    Public gaihiyougoukei As Long
    Public keijyourieki As Long
    Public tokuriekigoukei As Long
    Public tokusonsitugoukei As Long
    Public maetoukirieki As Long    '税引前当期純利益

    '製造原価報告書
    Public zaigoukei As Long
    Public zairyou As Long
    Public roumu As Long
    Public gaityuu As Long
    Public keihi As Long
    Public souseizou As Long
    Public seizougenka As Long

    ''' <summary>
    ''' Sum of kingaku of accounts k1 to k2 at month c.
    ''' </summary>
    Private Function kamokugoukei(ByVal c As Integer, ByVal k1 As Integer, ByVal k2 As Integer) As Long
        Dim k As Integer
        kamokugoukei = 0
        For k = k1 To k2
            kamokugoukei = kamokugoukei + DataTeigi.kamokuzan(c, k).kingaku
        Next
    End Function

    ''' <summary>
    ''' Profit and loss and cost figures at month c (13, the closing month, when omitted). Sets
    ''' teigisisan.toukirieki to the profit before tax less account 211.
    ''' </summary>
    Public Sub sonekikeisan(Optional ByVal c As Integer = 13)
        '製造原価
        zaigoukei = kamokugoukei(c, 118, 125)
        zairyou = zaigoukei + kamokugoukei(c, 126, 126)
        roumu = kamokugoukei(c, 127, 133)
        gaityuu = kamokugoukei(c, 134, 134)
        keihi = kamokugoukei(c, 135, 159)
        souseizou = zairyou + roumu + gaityuu + keihi
        seizougenka = souseizou + kamokugoukei(c, 160, 162)

        '損益
        uriagegoukei = kamokugoukei(c, 105, 109)
        siiregoukei = kamokugoukei(c, 110, 116)
        uriagegenka = kamokugoukei(c, 110, 117) + seizougenka
        uriagesourieki = uriagegoukei - uriagegenka
        hankanhigoukei = kamokugoukei(c, 163, 195)
        eigyourieki = uriagesourieki - hankanhigoukei
        gairiekigoukei = kamokugoukei(c, 196, 199)
        gaihiyougoukei = kamokugoukei(c, 200, 203)
        keijyourieki = eigyourieki + gairiekigoukei - gaihiyougoukei
        tokuriekigoukei = kamokugoukei(c, 204, 207)
        tokusonsitugoukei = kamokugoukei(c, 208, 210)
        maetoukirieki = keijyourieki + tokuriekigoukei - tokusonsitugoukei
        teigisisan.toukirieki = maetoukirieki - kamokugoukei(c, 211, 211)
    End Sub

    ''' <summary>
    ''' The profit and loss at month c, then the balance sheet at month c.
    ''' </summary>
    Public Sub kesankeisan(ByVal c As Integer)
        Call sonekikeisan(c)

        '資産の部
        karishoukei1 = kamokugoukei(c, 1, 3)
        karishoukei2 = kamokugoukei(c, 4, 26)
        karishoukei3 = kamokugoukei(c, 1, 26)
        karigoukei1 = kamokugoukei(c, 1, 49)
        karityuukei1 = kamokugoukei(c, 50, 60)
        karityuukei2 = kamokugoukei(c, 61, 63)
        karityuukei3 = kamokugoukei(c, 64, 71)
        karigoukei2 = kamokugoukei(c, 50, 71)
        karigoukei3 = kamokugoukei(c, 72, 75)
        karigoukei4 = kamokugoukei(c, 1, 75)

        '負債の部
        kasityuukei1 = kamokugoukei(c, 76, 90)
        kasityuukei2 = kamokugoukei(c, 91, 95)
        kasigoukei1 = kamokugoukei(c, 76, 95)

        '純資産の部
        sihonjunbin = kamokugoukei(c, 97, 97)
        kasityuukei4 = kamokugoukei(c, 97, 98)
        riekijunbin = kamokugoukei(c, 99, 99)
        tariekijunbi = kamokugoukei(c, 100, 100)
        misyobunrieki = kamokugoukei(c, 216, 216) + teigisisan.toukirieki + kamokugoukei(c, 212, 212) _
                        - kamokugoukei(c, 213, 214) + kamokugoukei(c, 215, 215)
        kasityuukei5 = tariekijunbi + misyobunrieki
        jikokabusiki = kamokugoukei(c, 101, 101)
        kasityuukei6 = kamokugoukei(c, 96, 101) + misyobunrieki
        yuukasagaku = kamokugoukei(c, 102, 102)
        sonotasagaku = kamokugoukei(c, 103, 103)
        kasityuukei7 = kamokugoukei(c, 102, 103)
        kasityuukei8 = kamokugoukei(c, 104, 104)
        kasigoukei2 = kasityuukei6 + kasityuukei7 + kasityuukei8
        kasigoukei3 = kasigoukei1 + kasigoukei2
    End Sub

    ''' <summary>
    ''' a = 0 clears DataTeigi.kesandata.
    ''' </summary>
    Public Sub kesandataokikae(ByVal a As Integer)
        Select Case a
            Case 0
                DataTeigi.kesandata = New DataTeigi.TGkesandata
        End Select
    End Sub
End Module
