''' <summary>
''' Keeps a chart of accounts in a shared module-level table and fills it with a fixed set of
''' entries. The Ghoukamoku structure describes one account row, houkamoku is the public array that
''' holds the rows, and houshokisettei is the only routine here that writes to it. houshokisettei
''' first resets rows 1 to 216 to blank defaults, then gives each row a kamokucode and a kamokumei,
''' and a yayoikamomei for some rows. Last, it copies a shortened name into hyoukamomei. Code that
''' reads the table has to run houshokisettei first, and running it again wipes any changes made to
''' those rows since the last run.
''' </summary>
Module housinkamoku

    '科目マスター
    Public Structure Ghoukamoku
        Public kakunin As Integer       '科目・確認
        Public kamokuno As Integer      '科目・科目番号
        Public kamokucode As Integer    '科目・科目コード
        ''' <summary>
        ''' VBFixedString fixes the length only when the structure is written or read with the VB
        ''' file functions such as FilePut and FileGet. In memory, each string keeps whatever length
        ''' was last assigned to it.
        ''' </summary>
        <VBFixedString(10)> Public hyoukamomei As String   '科目・表科目名
        <VBFixedString(30)> Public kamokumei As String     '科目・科目名
        Public hojoflag As Integer      '科目・補助科目フラグ
        Public hojono As Integer        '科目・補助科目番号(10未満)
        Public hojo As Integer          '科目・補助科目コード
        <VBFixedString(24)> Public hojomei As String       '科目・補助科目名
        <VBFixedString(6)> Public hyouhomei As String      '科目・表補助科目名
        ''' <summary>
        ''' Despite the name, this holds an Integer code, not text. houshokisettei sets it to 48 for
        ''' every row and then overwrites it only for the rows that are given a specific value.
        ''' </summary>
        Public yayoikamomei As Integer  '科目・弥生科目名
    End Structure


    ''' <summary>
    ''' The bounds run from 0 to 216, which is 217 elements. houshokisettei fills only indexes 1 to
    ''' 216, so element 0 keeps the default values: zero integers and Nothing strings. Loops over
    ''' the table should start at 1.
    ''' </summary>
    Public houkamoku(216) As Ghoukamoku

    ''' <summary>
    ''' Builds the whole table in three passes. First it resets every row, then it sets each row's
    ''' code and name, and finally it derives hyoukamomei from the final kamokumei. That last step
    ''' has to run after every name is set, or the short names would copy the blank placeholders.
    ''' </summary>
    Sub houshokisettei()

        ' Holds the name picked by each Select Case block below, which is then copied into one
        ' row. The same variable is reused from block to block.
        Dim kk As String = ""
        Dim no As Integer

        ' Reset pass. It makes sure each row from 1 to 216 starts from the same known state before
        ' the specific values are written over it. This also clears anything left over from an
        ' earlier call.
        For no = 1 To 216

            ' Confirmation flag. It is cleared here and not set anywhere else in this routine.
            houkamoku(no).kakunin = 0

            ' kamokuno always equals the array index after this sub runs, so houkamoku(n).kamokuno
            ' = n for n from 1 to 216.
            houkamoku(no).kamokuno = no
            houkamoku(no).kamokucode = 0
            ' Blank placeholders the width of each VBFixedString field. Later assignments replace
            ' them with unpadded names. For example, kamokumei for row 1 becomes the two-character
            ' 現金, not a 30-character string.
            houkamoku(no).hyoukamomei = Space(10)
            houkamoku(no).kamokumei = Space(30)

            ' The sub-account fields (flag, number, code, name and short name) are only zeroed or
            ' blanked here. No entry below sets them.
            houkamoku(no).hojoflag = 0
            houkamoku(no).hojono = 0
            houkamoku(no).hojo = 0
            houkamoku(no).hojomei = Space(24)
            houkamoku(no).hyouhomei = Space(6)
            ' Default for rows that get no specific yayoikamomei below. For example, row 2 (code
            ' 112) keeps 48, while row 1 is changed to 1000 three lines further down.
            houkamoku(no).yayoikamomei = 48

        Next no

        ' From here, each row gets its code and name. Codes rise in bands that follow the sections
        ' of the list: 1xx for cash, deposits and other current items, 2xx for fixed and deferred
        ' items, 3xx for liabilities, 4xx for capital, 6xx for sales, 7xx for cost items, 8xx for
        ' selling and administrative expenses, and 9xx for non-operating, special and tax items.
        houkamoku(1).kamokucode = 111
        houkamoku(1).kamokumei = "現金"
        ' Only some rows get a value here. Every other row keeps the default of 48 set in the
        ' reset pass.
        houkamoku(1).yayoikamomei = 1000
        houkamoku(2).kamokucode = 112
        houkamoku(2).kamokumei = "現金２"
        houkamoku(3).kamokucode = 113
        houkamoku(3).kamokumei = "現金３"

        houkamoku(4).kamokucode = 121
        houkamoku(4).kamokumei = "当座預金・宮崎台"
        houkamoku(4).yayoikamomei = 1011
        houkamoku(5).kamokucode = 122
        houkamoku(5).kamokumei = "当座預金・鷺宮"
        houkamoku(5).yayoikamomei = 1012
        houkamoku(6).kamokucode = 123
        houkamoku(6).kamokumei = "当座預金・宮前平"
        houkamoku(6).yayoikamomei = 1014
        houkamoku(7).kamokucode = 124
        houkamoku(7).kamokumei = "当座４"
        houkamoku(8).kamokucode = 125
        houkamoku(8).kamokumei = "当座５"
        houkamoku(9).kamokucode = 126
        houkamoku(9).kamokumei = "当座６"
        houkamoku(10).kamokucode = 127
        houkamoku(10).kamokumei = "当座７"
        houkamoku(11).kamokucode = 128
        houkamoku(11).kamokumei = "当座８"
        houkamoku(12).kamokucode = 129
        houkamoku(12).kamokumei = "当座９"

        houkamoku(13).kamokucode = 131
        houkamoku(13).kamokumei = "普通預金・宮崎台"
        houkamoku(13).yayoikamomei = 1021
        houkamoku(14).kamokucode = 132
        houkamoku(14).kamokumei = "普通預金・大岡山"
        houkamoku(14).yayoikamomei = 1024
        houkamoku(15).kamokucode = 133
        houkamoku(15).kamokumei = "普通預金・ＪＡ川崎"
        houkamoku(15).yayoikamomei = 1023
        houkamoku(16).kamokucode = 134
        houkamoku(16).kamokumei = "普通預金・鷺宮"
        houkamoku(16).yayoikamomei = 1022
        houkamoku(17).kamokucode = 135
        houkamoku(17).kamokumei = "普通５"
        houkamoku(18).kamokucode = 136
        houkamoku(18).kamokumei = "普通６"
        houkamoku(19).kamokucode = 137
        houkamoku(19).kamokumei = "普通７"
        houkamoku(20).kamokucode = 138
        houkamoku(20).kamokumei = "普通８"
        houkamoku(21).kamokucode = 139
        houkamoku(21).kamokumei = "普通９"

        houkamoku(22).kamokucode = 141
        houkamoku(22).kamokumei = "定期預金"
        houkamoku(23).kamokucode = 142
        houkamoku(23).kamokumei = "定期積金"
        houkamoku(24).kamokucode = 143
        houkamoku(24).kamokumei = "定期３"
        houkamoku(25).kamokucode = 144
        houkamoku(25).kamokumei = "定期４"
        houkamoku(26).kamokucode = 145
        houkamoku(26).kamokumei = "定期５"

        houkamoku(27).kamokucode = 151
        houkamoku(27).kamokumei = "受取手形"
        houkamoku(27).yayoikamomei = 1100


        ' The selector is the constant 0, so Case 0 matches and kk becomes 売掛金 for row 28. The
        ' 完成工事未収金 text in Case 3 is reached only if the selector is changed to 3.
        Select Case 0
            Case 0
                kk = "売掛金"
            Case 1
                kk = "売掛金"
            Case 2
                kk = "売掛金"
            Case 3
                kk = "完成工事未収金"
            Case Else
                kk = "売掛金"
        End Select

        houkamoku(28).kamokucode = 152
        houkamoku(28).kamokumei = kk
        houkamoku(28).yayoikamomei = 1110

        houkamoku(29).kamokucode = 153
        houkamoku(29).kamokumei = "営債権１"
        houkamoku(30).kamokucode = 154
        houkamoku(30).kamokumei = "営債権２"
        houkamoku(31).kamokucode = 161
        houkamoku(31).kamokumei = "債権償却特別勘定"
        houkamoku(32).kamokucode = 162
        houkamoku(32).kamokumei = "貸倒引当金"

        houkamoku(33).kamokucode = 171
        houkamoku(33).kamokumei = "商品"
        houkamoku(34).kamokucode = 172
        houkamoku(34).kamokumei = "製品"
        houkamoku(35).kamokucode = 173
        houkamoku(35).kamokumei = "半製品"

        houkamoku(36).kamokucode = 174
        houkamoku(36).kamokumei = "原材料"

        ' Same pattern as above. With the selector at 0, row 37 is named 仕掛品, and the Case 3 name
        ' 未成工事支出金 is not used.
        Select Case 0
            Case 0
                kk = "仕掛品"
            Case 1
                kk = "仕掛品"
            Case 2
                kk = "仕掛品"
            Case 3
                kk = "未成工事支出金"
            Case Else
                kk = "仕掛品"
        End Select

        houkamoku(37).kamokucode = 175
        houkamoku(37).kamokumei = kk

        houkamoku(38).kamokucode = 176
        houkamoku(38).kamokumei = "棚卸１"

        houkamoku(39).kamokucode = 181
        houkamoku(39).kamokumei = "前渡金"
        houkamoku(40).kamokucode = 182
        houkamoku(40).kamokumei = "短期貸付金"
        houkamoku(41).kamokucode = 183
        houkamoku(41).kamokumei = "仮払金"
        houkamoku(42).kamokucode = 184
        houkamoku(42).kamokumei = "前払費用"
        houkamoku(43).kamokucode = 185
        houkamoku(43).kamokumei = "未収入金"
        houkamoku(43).yayoikamomei = 1320
        houkamoku(44).kamokucode = 186
        houkamoku(44).kamokumei = "未収還付税金"
        houkamoku(44).yayoikamomei = 1360


        houkamoku(45).kamokucode = 187
        houkamoku(45).kamokumei = "流動１"
        houkamoku(46).kamokucode = 188
        houkamoku(46).kamokumei = "流動２"

        houkamoku(47).kamokucode = 189
        houkamoku(47).kamokumei = "仮払消費税"
        houkamoku(47).yayoikamomei = 1390


        ' Codes 888 and 999 are placed at rows 48 and 49, between code 189 and code 211. Array
        ' order is therefore not code order, and a search by code has to scan the rows rather than
        ' rely on sorting.
        houkamoku(48).kamokucode = 888
        houkamoku(48).kamokumei = "諸口"

        houkamoku(49).kamokucode = 999
        houkamoku(49).kamokumei = "未整理勘定"

        houkamoku(50).kamokucode = 211
        houkamoku(50).kamokumei = "建物"
        houkamoku(51).kamokucode = 212
        houkamoku(51).kamokumei = "建物付属設備"
        houkamoku(52).kamokucode = 213
        houkamoku(52).kamokumei = "構築物"
        houkamoku(52).yayoikamomei = 1402
        houkamoku(53).kamokucode = 214
        houkamoku(53).kamokumei = "機械装置"
        houkamoku(54).kamokucode = 215
        houkamoku(54).kamokumei = "車両運搬具"
        houkamoku(54).yayoikamomei = 1404
        houkamoku(55).kamokucode = 216
        houkamoku(55).kamokumei = "工具器具備品"
        houkamoku(55).yayoikamomei = 1405
        houkamoku(56).kamokucode = 217
        houkamoku(56).kamokumei = "有形１"
        houkamoku(57).kamokucode = 218
        houkamoku(57).kamokumei = "有形２"

        houkamoku(58).kamokucode = 221
        houkamoku(58).kamokumei = "土地"
        houkamoku(59).kamokucode = 222
        houkamoku(59).kamokumei = "建設仮勘定"

        houkamoku(60).kamokucode = 251
        houkamoku(60).kamokumei = "減価償却累計額"

        houkamoku(61).kamokucode = 261
        houkamoku(61).kamokumei = "借地権"
        houkamoku(62).kamokucode = 262
        houkamoku(62).kamokumei = "電話加入権"
        houkamoku(63).kamokucode = 263
        houkamoku(63).kamokumei = "無形１"

        houkamoku(64).kamokucode = 271
        houkamoku(64).kamokumei = "投資有価証券"
        houkamoku(65).kamokucode = 272
        houkamoku(65).kamokumei = "出資金"
        houkamoku(66).kamokucode = 273
        houkamoku(66).kamokumei = "長期貸付金"
        houkamoku(67).kamokucode = 274
        houkamoku(67).kamokumei = "差入保証金"
        houkamoku(68).kamokucode = 275
        houkamoku(68).kamokumei = "敷金"
        houkamoku(69).kamokucode = 276
        houkamoku(69).kamokumei = "保険積立金"
        houkamoku(70).kamokucode = 277
        houkamoku(70).kamokumei = "投資１"
        houkamoku(71).kamokucode = 278
        houkamoku(71).kamokumei = "投資２"

        houkamoku(72).kamokucode = 291
        houkamoku(72).kamokumei = "繰延資産"
        houkamoku(73).kamokucode = 292
        houkamoku(73).kamokumei = "繰延１"
        houkamoku(74).kamokucode = 293
        houkamoku(74).kamokumei = "繰延２"
        houkamoku(75).kamokucode = 294
        houkamoku(75).kamokumei = "繰延３"

        houkamoku(76).kamokucode = 311
        houkamoku(76).kamokumei = "支払手形"
        houkamoku(76).yayoikamomei = 1500
        houkamoku(77).kamokucode = 312
        houkamoku(77).kamokumei = "買掛金"
        houkamoku(77).yayoikamomei = 1510
        houkamoku(78).kamokucode = 313
        houkamoku(78).kamokumei = "短期借入金"
        houkamoku(78).yayoikamomei = 1520
        houkamoku(79).kamokucode = 314
        houkamoku(79).kamokumei = "未払金"
        houkamoku(79).yayoikamomei = 1530
        houkamoku(80).kamokucode = 315
        houkamoku(80).kamokumei = "未払費用"
        houkamoku(81).kamokucode = 316
        houkamoku(81).kamokumei = "未払法人税等"
        houkamoku(81).yayoikamomei = 1542
        houkamoku(82).kamokucode = 317
        houkamoku(82).kamokumei = "前受金"
        houkamoku(83).kamokucode = 318
        houkamoku(83).kamokumei = "預り金"
        houkamoku(83).yayoikamomei = 1620
        houkamoku(84).kamokucode = 319
        houkamoku(84).kamokumei = "仮受金"
        houkamoku(84).yayoikamomei = 1640

        houkamoku(85).kamokucode = 321
        houkamoku(85).kamokumei = "割引手形"
        houkamoku(86).kamokucode = 322
        houkamoku(86).kamokumei = "未払消費税"
        houkamoku(86).yayoikamomei = 1544
        houkamoku(87).kamokucode = 323
        houkamoku(87).kamokumei = "未払配当金"
        houkamoku(88).kamokucode = 324
        houkamoku(88).kamokumei = "流動負1"
        houkamoku(89).kamokucode = 325
        houkamoku(89).kamokumei = "賞与引当金"
        houkamoku(90).kamokucode = 326
        houkamoku(90).kamokumei = "仮受消費税"
        houkamoku(90).yayoikamomei = 1690

        houkamoku(91).kamokucode = 361
        houkamoku(91).kamokumei = "長期借入金"
        houkamoku(92).kamokucode = 362
        houkamoku(92).kamokumei = "預り保証金"
        houkamoku(93).kamokucode = 363
        houkamoku(93).kamokumei = "長期預り金"
        houkamoku(94).kamokucode = 364
        houkamoku(94).kamokumei = "個人借入金"
        houkamoku(95).kamokucode = 365
        houkamoku(95).kamokumei = "退職給与引当金"

        houkamoku(96).kamokucode = 411
        houkamoku(96).kamokumei = "資本金"

        houkamoku(97).kamokucode = 421
        houkamoku(97).kamokumei = "資本準備金"
        houkamoku(98).kamokucode = 422
        houkamoku(98).kamokumei = "その他資本剰余金"

        houkamoku(99).kamokucode = 431
        houkamoku(99).kamokumei = "利益準備金"
        houkamoku(100).kamokucode = 432
        houkamoku(100).kamokumei = "別途積立金"

        houkamoku(101).kamokucode = 441
        houkamoku(101).kamokumei = "自己株式"

        houkamoku(102).kamokucode = 451
        houkamoku(102).kamokumei = "その他有価証券評価差額金"
        houkamoku(103).kamokucode = 452
        houkamoku(103).kamokumei = "その他評価・換算差額等"

        houkamoku(104).kamokucode = 461
        houkamoku(104).kamokumei = "新株予約金"

        ' With the selector at 0, row 105 is named 製品売上高. The Case 3 and Case Else names apply
        ' only to other selector values.
        Select Case 0
            Case 0
                kk = "製品売上高"
            Case 3
                kk = "完成工事高"
            Case Else
                kk = "売上高"
        End Select

        houkamoku(105).kamokucode = 612
        houkamoku(105).kamokumei = kk
        houkamoku(105).yayoikamomei = 2000
        houkamoku(106).kamokucode = 613
        houkamoku(106).kamokumei = "売上２"
        houkamoku(107).kamokucode = 614
        houkamoku(107).kamokumei = "売上３"
        houkamoku(108).kamokucode = 615
        houkamoku(108).kamokumei = "売上４"
        ' The name 値引き戻り高 is used twice, with code 618 here and code 718 at row 116. A name alone
        ' does not pick out a single row.
        houkamoku(109).kamokucode = 618
        houkamoku(109).kamokumei = "値引き戻り高"

        houkamoku(110).kamokucode = 711
        houkamoku(110).kamokumei = "期首棚卸高"
        houkamoku(111).kamokucode = 712
        houkamoku(111).kamokumei = "仕入高"
        houkamoku(112).kamokucode = 713
        houkamoku(112).kamokumei = "仕入２"
        houkamoku(113).kamokucode = 714
        houkamoku(113).kamokumei = "仕入３"
        houkamoku(114).kamokucode = 715
        houkamoku(114).kamokumei = "仕入４"
        houkamoku(115).kamokucode = 716
        houkamoku(115).kamokumei = "仕入５"
        houkamoku(116).kamokucode = 718
        houkamoku(116).kamokumei = "値引き戻り高"
        houkamoku(117).kamokucode = 719
        houkamoku(117).kamokumei = "期末棚卸高"

        houkamoku(118).kamokucode = 721
        houkamoku(118).kamokumei = "期首材料棚卸高"

        Select Case 0
            Case 0
                kk = "材料仕入高"
            Case Else
                kk = "材料仕入高"
        End Select

        houkamoku(119).kamokucode = 722
        houkamoku(119).kamokumei = "材料仕入高"
        houkamoku(119).yayoikamomei = 3110
        houkamoku(120).kamokucode = 723
        houkamoku(120).kamokumei = "材料仕入２"
        houkamoku(121).kamokucode = 724
        houkamoku(121).kamokumei = "材料仕入３"
        houkamoku(122).kamokucode = 725
        houkamoku(122).kamokumei = "材料仕入４"
        houkamoku(123).kamokucode = 726
        houkamoku(123).kamokumei = "材料仕入５"
        houkamoku(124).kamokucode = 727
        houkamoku(124).kamokumei = "材料仕入６"
        houkamoku(125).kamokucode = 728
        houkamoku(125).kamokumei = "材料仕入値引き戻り高"
        houkamoku(126).kamokucode = 729
        houkamoku(126).kamokumei = "期末材料棚卸高"

        houkamoku(127).kamokucode = 731
        houkamoku(127).kamokumei = "役員報酬"
        houkamoku(128).kamokucode = 732
        houkamoku(128).kamokumei = "賃金給料"
        houkamoku(128).yayoikamomei = 3310
        houkamoku(129).kamokucode = 733
        houkamoku(129).kamokumei = "雑給"
        houkamoku(129).yayoikamomei = 3340
        houkamoku(130).kamokucode = 734
        houkamoku(130).kamokumei = "賞与"
        houkamoku(131).kamokucode = 735
        houkamoku(131).kamokumei = "労務費１"
        houkamoku(132).kamokucode = 736
        houkamoku(132).kamokumei = "法定福利費"
        houkamoku(133).kamokucode = 737
        houkamoku(133).kamokumei = "福利厚生費"

        houkamoku(134).kamokucode = 741
        houkamoku(134).kamokumei = "外注加工費"
        houkamoku(134).yayoikamomei = 3400
        houkamoku(135).kamokucode = 742
        houkamoku(135).kamokumei = "旅費交通費"
        houkamoku(136).kamokucode = 743
        houkamoku(136).kamokumei = "通信費"
        houkamoku(137).kamokucode = 744
        houkamoku(137).kamokumei = "交際費"
        houkamoku(138).kamokucode = 745
        houkamoku(138).kamokumei = "減価償却費"
        houkamoku(139).kamokucode = 746
        houkamoku(139).kamokumei = "地代家賃"
        houkamoku(140).kamokucode = 747
        houkamoku(140).kamokumei = "保険料"
        houkamoku(141).kamokucode = 748
        houkamoku(141).kamokumei = "修繕費"
        houkamoku(142).kamokucode = 749
        houkamoku(142).kamokumei = "水道光熱費"
        houkamoku(143).kamokucode = 750
        houkamoku(143).kamokumei = "リース料"
        houkamoku(144).kamokucode = 751
        houkamoku(144).kamokumei = "ガソリン代"
        houkamoku(145).kamokucode = 752
        houkamoku(145).kamokumei = "消耗品費"
        houkamoku(145).yayoikamomei = 3470
        houkamoku(146).kamokucode = 753
        houkamoku(146).kamokumei = "租税公課"
        houkamoku(147).kamokucode = 754
        houkamoku(147).kamokumei = "運賃"
        houkamoku(148).kamokucode = 755
        houkamoku(148).kamokumei = "荷造包装費"
        houkamoku(149).kamokucode = 756
        houkamoku(149).kamokumei = "事務用品費"
        houkamoku(150).kamokucode = 757
        houkamoku(150).kamokumei = "広告宣伝費"
        houkamoku(151).kamokucode = 758
        houkamoku(151).kamokumei = "支払手数料"
        houkamoku(152).kamokucode = 759
        houkamoku(152).kamokumei = "諸会費"
        houkamoku(153).kamokucode = 760
        houkamoku(153).kamokumei = "会議費"
        houkamoku(154).kamokucode = 761
        houkamoku(154).kamokumei = "新聞図書費"
        houkamoku(155).kamokucode = 762
        houkamoku(155).kamokumei = "貸倒れ引当金繰入額"

        houkamoku(156).kamokucode = 763
        houkamoku(156).kamokumei = "製造経費１"
        houkamoku(157).kamokucode = 764
        houkamoku(157).kamokumei = "製造経費２"
        houkamoku(158).kamokucode = 765
        houkamoku(158).kamokumei = "製造経費３"
        houkamoku(159).kamokucode = 769
        houkamoku(159).kamokumei = "雑費"
        houkamoku(159).yayoikamomei = 3590

        houkamoku(160).kamokucode = 770
        houkamoku(160).kamokumei = "他勘定振替高"

        ' This block has no Case 0, so a selector of 0 falls through to Case Else and row 161 is
        ' named 期首仕掛品棚卸高.
        Select Case 0
            Case 3
                kk = "期首仕掛工事高"
            Case Else
                kk = "期首仕掛品棚卸高"
        End Select
        houkamoku(161).kamokucode = 771
        houkamoku(161).kamokumei = kk

        ' As above, Case Else runs, so row 162 gets 期末仕掛品棚卸高.
        Select Case 0
            Case 3
                kk = "期末仕掛工事高"
            Case Else
                kk = "期末仕掛品棚卸高"
        End Select
        houkamoku(162).kamokucode = 772
        houkamoku(162).kamokumei = kk

        ' The 8xx rows repeat many names from the 7xx rows, for example 役員報酬 at codes 731 and 831,
        ' and 雑費 at codes 769 and 869. Code 831 gets a yayoikamomei of 2300, while code 731 keeps
        ' 48, so the code decides which value applies.
        houkamoku(163).kamokucode = 831
        houkamoku(163).kamokumei = "役員報酬"
        houkamoku(163).yayoikamomei = 2300
        houkamoku(164).kamokucode = 832
        houkamoku(164).kamokumei = "給与手当"
        houkamoku(164).yayoikamomei = 2310
        houkamoku(165).kamokucode = 833
        houkamoku(165).kamokumei = "雑給"
        houkamoku(165).yayoikamomei = 2340
        houkamoku(166).kamokucode = 834
        houkamoku(166).kamokumei = "賞与"
        houkamoku(166).yayoikamomei = 2320
        houkamoku(167).kamokucode = 835
        houkamoku(167).kamokumei = "退職金"
        houkamoku(168).kamokucode = 836
        houkamoku(168).kamokumei = "法定福利費"
        houkamoku(168).yayoikamomei = 2350
        houkamoku(169).kamokucode = 837
        houkamoku(169).kamokumei = "福利厚生費"
        houkamoku(169).yayoikamomei = 2360
        houkamoku(170).kamokucode = 841
        houkamoku(170).kamokumei = "外注費"
        houkamoku(171).kamokucode = 842
        houkamoku(171).kamokumei = "旅費交通費"
        houkamoku(171).yayoikamomei = 2450
        houkamoku(172).kamokucode = 843
        houkamoku(172).kamokumei = "通信費"
        houkamoku(172).yayoikamomei = 2460
        houkamoku(173).kamokucode = 844
        houkamoku(173).kamokumei = "交際費"
        houkamoku(173).yayoikamomei = 2440
        houkamoku(174).kamokucode = 845
        houkamoku(174).kamokumei = "減価償却費"
        houkamoku(175).kamokucode = 846
        houkamoku(175).kamokumei = "地代家賃"
        houkamoku(175).yayoikamomei = 2540
        houkamoku(176).kamokucode = 847
        houkamoku(176).kamokumei = "保険料"
        houkamoku(176).yayoikamomei = 2504
        houkamoku(177).kamokucode = 848
        houkamoku(177).kamokumei = "修繕費"
        houkamoku(177).yayoikamomei = 2480
        houkamoku(178).kamokucode = 849
        houkamoku(178).kamokumei = "水道光熱費"
        houkamoku(178).yayoikamomei = 2500
        houkamoku(179).kamokucode = 850
        houkamoku(179).kamokumei = "リース料"
        houkamoku(179).yayoikamomei = 2551
        houkamoku(180).kamokucode = 851
        houkamoku(180).kamokumei = "ガソリン代"
        houkamoku(181).kamokucode = 852
        houkamoku(181).kamokumei = "消耗品費"
        houkamoku(181).yayoikamomei = 2470
        houkamoku(182).kamokucode = 853
        houkamoku(182).kamokumei = "租税公課"
        houkamoku(182).yayoikamomei = 2560
        houkamoku(183).kamokucode = 854
        houkamoku(183).kamokumei = "運賃"
        houkamoku(183).yayoikamomei = 2410
        houkamoku(184).kamokucode = 855
        houkamoku(184).kamokumei = "荷造包装費"
        houkamoku(185).kamokucode = 856
        houkamoku(185).kamokumei = "事務用品費"
        houkamoku(185).yayoikamomei = 2471
        houkamoku(186).kamokucode = 857
        houkamoku(186).kamokumei = "広告宣伝費"
        houkamoku(186).yayoikamomei = 2431
        houkamoku(187).kamokucode = 858
        houkamoku(187).kamokumei = "支払手数料"
        houkamoku(187).yayoikamomei = 2503
        houkamoku(188).kamokucode = 859
        houkamoku(188).kamokumei = "諸会費"
        houkamoku(188).yayoikamomei = 2502
        houkamoku(189).kamokucode = 860
        houkamoku(189).kamokumei = "会議費"
        houkamoku(189).yayoikamomei = 2441
        houkamoku(190).kamokucode = 861
        houkamoku(190).kamokumei = "新聞図書費"
        houkamoku(190).yayoikamomei = 2501
        houkamoku(191).kamokucode = 862
        houkamoku(191).kamokumei = "管理諸費"
        houkamoku(192).kamokucode = 863
        houkamoku(192).kamokumei = "支払報酬"
        houkamoku(192).yayoikamomei = 2505
        houkamoku(193).kamokucode = 864
        houkamoku(193).kamokumei = "販売促進費"
        houkamoku(194).kamokucode = 865
        houkamoku(194).kamokumei = "販管費３"
        houkamoku(195).kamokucode = 869
        houkamoku(195).kamokumei = "雑費"
        houkamoku(195).yayoikamomei = 2590

        houkamoku(196).kamokucode = 911
        houkamoku(196).kamokumei = "受取利息"
        houkamoku(196).yayoikamomei = 2600
        houkamoku(197).kamokucode = 912
        houkamoku(197).kamokumei = "受取配当金"
        houkamoku(198).kamokucode = 913
        houkamoku(198).kamokumei = "営業外収１"
        houkamoku(199).kamokucode = 914
        houkamoku(199).kamokumei = "雑収入"
        houkamoku(199).yayoikamomei = 2640

        houkamoku(200).kamokucode = 921
        houkamoku(200).kamokumei = "支払利息割引料"
        houkamoku(201).kamokucode = 922
        houkamoku(201).kamokumei = "営業外費１"
        houkamoku(202).kamokucode = 923
        houkamoku(202).kamokumei = "営業外費２"
        houkamoku(203).kamokucode = 924
        houkamoku(203).kamokumei = "雑損失"

        houkamoku(204).kamokucode = 931
        houkamoku(204).kamokumei = "固定資産売却益"
        houkamoku(205).kamokucode = 932
        houkamoku(205).kamokumei = "貸倒れ引当金戻入益"
        houkamoku(206).kamokucode = 933
        houkamoku(206).kamokumei = "有価証券売却益"
        houkamoku(207).kamokucode = 934
        houkamoku(207).kamokumei = "投資有価証券売却益"

        houkamoku(208).kamokucode = 941
        houkamoku(208).kamokumei = "固定資産売却損"
        houkamoku(209).kamokucode = 942
        houkamoku(209).kamokumei = "固定資産除却損"
        houkamoku(210).kamokucode = 943
        houkamoku(210).kamokumei = "特別損２"

        houkamoku(211).kamokucode = 951
        houkamoku(211).kamokumei = "法人税等"
        houkamoku(211).yayoikamomei = 2800
        houkamoku(212).kamokucode = 952
        houkamoku(212).kamokumei = "積立金目的取崩額"
        houkamoku(213).kamokucode = 953
        houkamoku(213).kamokumei = "中間配当金"
        houkamoku(214).kamokucode = 954
        houkamoku(214).kamokumei = "利益準備金積立額"
        houkamoku(215).kamokucode = 955
        houkamoku(215).kamokumei = "取崩１"
        ' The last row uses code 471, which falls in the 4xx band. It sits after code 955, so
        ' array order and code order differ here as well.
        houkamoku(216).kamokucode = 471
        houkamoku(216).kamokumei = "前期繰越利益剰余金"


        ' Final pass. It runs after all names are set, so each short name is cut from the finished
        ' kamokumei.
        For no = 1 To 216
            ' Mid takes at most the first 10 characters, and returns fewer without padding if the
            ' name is shorter. For example, その他有価証券評価差額金 (12 characters) becomes その他有価証券評価差, while
            ' 現金 stays 現金. A row still holding its Space(30) placeholder would get ten spaces.
            houkamoku(no).hyoukamomei = Mid(houkamoku(no).kamokumei, 1, 10)
        Next no

    End Sub

End Module
