Partial Public Class frmhendou2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the balance sheet on g in two passes. The first pass only counts rows per column, to
    ''' choose a spacing that fits the taller column on the page. The second pass draws the text and
    ''' the rules. Assets fill the left column, and liabilities and net assets fill the right. Every
    ''' row sits at 45 + prniti + row * prngyoukankaku. The row counter is the shared
    ''' DataTeigi.prngyou, which this routine leaves at the last right-hand row.
    ''' </summary>
    Private Sub taisyakuprn(ByVal a As Integer, ByVal row As Single, _
                                               ByVal lm As Single, _
                                               ByVal tm As Single, _
                                               ByVal sfont As Font, _
                                               ByVal sdrawformat As StringFormat, _
                                               ByVal spen As Pen, _
                                               ByVal sbrush As SolidBrush, _
                                               ByVal g As Graphics)
        ' moji holds the text for the next hyoujitext call. It is assigned right before each call,
        ' so no label carries over from one row to the next.
        Dim moji As String
        ' i walks the account indices 27 to 104 in the counting loop and in compact mode. In the
        ' detail-mode asset and liability loops it is instead the display position that each
        ' account's denhyouno is matched against.
        Dim i As Integer
        ' j is only used by the detail-mode inner loops. There it is the account index whose
        ' denhyouno is compared with the current position i, and whose name and amount print on a
        ' match.
        Dim j As Integer
        ' Each ruled line is raised spen1, that is 2 units, above its row boundary.
        Dim spen1 As Single = 2

        ' y1 and y2 are rule positions, 45 + spacing * row with no prniti, so rules sit on row
        ' boundaries while text sits inside the band. For example, spacing 10 and row 4 put a rule
        ' at 85 - 2 = 83 and that row's text at 45 + 3 + 40 = 88.
        Dim y1 As Single, y2 As Single
        ' p is added to the x of right-side account names. Only the Case Else branches of the
        ' net-assets Selects set it, to 5 from index 100 and to 0 below. It keeps its last value
        ' until it is set again.
        Dim p As Integer


        ' Every call that starts with a dot, from setfont to hyouLine, goes to CsmDocument1. Each
        ' drawing call receives lm, tm and g unchanged along with the x and y worked out here.
        With CsmDocument1
            ' The subtotals and totals on teigikesan are only read after this call in both passes,
            ' so the call has to stay ahead of them.
            teigikesan.kesankeisan(13)
            ' This is the counting pass, and nothing is drawn until the printing pass further
            ' down. Each increment here stands for one printed row. maxprngyou from this pass sets
            ' the row spacing and the grand totals row, so a row printed below without a matching
            ' count here can run into or past the totals row.
            DataTeigi.prngyou = 0
            ' The font and format are set once, before the counting pass. Both passes and the
            ' final taisyakuwaku call then receive the same sfont and sdrawformat.
            .setfont(sfont, 10, 0, 0, 0)
            .setsuumoji(1, sdrawformat)

            ' The left side starts from three fixed rows, the title and column headings among
            ' them.
            DataTeigi.prngyou = DataTeigi.prngyou + 3
            ' The 流動資産 header row is counted on the same nonzero test that guards its printing. A
            ' zero current-asset total therefore takes the row out of both passes.
            If teigikesan.karigoukei1 <> 0 Then
                DataTeigi.prngyou = DataTeigi.prngyou + 1
            End If

            ' When genyokinkubun is 2, cash and deposits take a row each. Otherwise they share one
            ' combined row.
            If DataTeigi.kesandata.genyokinkubun = 2 Then '20200415
                ' Each of these two rows counts only when its own amount is nonzero. These are the
                ' same tests the printing pass applies to the 現金 and 預金 rows.
                If teigikesan.karishoukei1 <> 0 Then
                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                End If
                If teigikesan.karishoukei2 <> 0 Then
                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                End If
            Else
                DataTeigi.prngyou = DataTeigi.prngyou + 1
            End If

            ' Each account from 27 to 104 with a nonzero amount takes one row. Zero balances take
            ' no row in either pass. The amount tested is read from DataTeigi.toukamokuzan right
            ' after the call for the same index. Group headers are counted at the index after
            ' which they print.
            For i = 27 To 104
                ' Every sikamokunyusen call in this routine passes 2 and 13 along with the index.
                ' So for a given index, the counting pass and the printing pass test the same
                ' amount.
                teigisisan.sikamokunyusen(2, i, 13)
                If DataTeigi.toukamokuzan.kingaku <> 0 Then
                    ' Either branch adds one row. Which column that row belongs to is settled by
                    ' the reset at index 75, not by this test.
                    If i >= 76 Then
                        DataTeigi.prngyou = DataTeigi.prngyou + 1
                    Else
                        DataTeigi.prngyou = DataTeigi.prngyou + 1
                    End If
                End If

                ' This Select runs for every index, whether or not the account at that index has a
                ' balance. For example, if account 49 is zero but karigoukei2 is not, the 固定資産
                ' header row is still counted.
                Select Case i
                    Case 49
                        If teigikesan.karigoukei2 <> 0 Then
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                        End If
                        ' The 有形固定資産 subgroup header is counted at index 49 together with 固定資産.
                        ' Both headers print one after the other once the current-asset accounts
                        ' end.
                        If teigikesan.karityuukei1 <> 0 Then
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                        End If
                    Case 60
                        ' The 無形固定資産 header is counted after index 60, ahead of accounts 61 to 63.
                        ' The printing pass draws it at that same point.
                        If teigikesan.karityuukei2 <> 0 Then
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                        End If
                    Case 63
                        ' The 投資その他の資産 header follows index 63 in both passes.
                        If teigikesan.karityuukei3 <> 0 Then
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                        End If
                    Case 71
                        ' The 繰延資産 header follows index 71, so accounts 72 to 75 are the last rows
                        ' counted for the left column.
                        If teigikesan.karigoukei3 <> 0 Then
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                        End If
                    Case 75
                        ' Index 75 closes the asset side. Its row count is kept in maxprngyou, and
                        ' counting restarts for the right column from 4 fixed rows: the left's 3
                        ' and the 株主資本 header, which prints on every sheet.
                        teigikesan.maxprngyou = DataTeigi.prngyou
                        DataTeigi.prngyou = 0
                        DataTeigi.prngyou = DataTeigi.prngyou + 4

                        ' The 流動負債 header is the first conditional row of the right column. It is
                        ' counted here, before the liability accounts from 76 onward.
                        If teigikesan.kasityuukei1 <> 0 Then
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                        End If
                    Case 90
                        ' The 固定負債 header follows index 90 and separates accounts 76 to 90 from
                        ' accounts 91 to 95.
                        If teigikesan.kasityuukei2 <> 0 Then
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                        End If
                    Case 95
                        ' The 負債合計 row is counted on the same test that guards the total and its
                        ' rules in the printing pass.
                        If teigikesan.kasigoukei1 <> 0 Then
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                        End If

                        ' Two more rows cover the blank gap and the net-assets title that the
                        ' printing pass adds after the liabilities total with prngyou + 2.
                        DataTeigi.prngyou = DataTeigi.prngyou + 2

                        ' The 資本剰余金 line prints after the 資本金 row at index 96, yet it is counted
                        ' here.
                        If teigikesan.kasityuukei4 <> 0 Then
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                        End If
                    Case 98
                        ' The test is on the sum, as in printing. For example, amounts of 300 and
                        ' -300 give 0, so no 利益剰余金 row is counted even though both parts are
                        ' nonzero.
                        If teigikesan.kasityuukei5 + teigikesan.riekijunbin <> 0 Then
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                        End If
                    Case 99
                        ' その他利益剰余金 is counted on kasityuukei5 alone. It can therefore take a row
                        ' while 利益剰余金 does not, and the other way round.
                        If teigikesan.kasityuukei5 <> 0 Then
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                        End If
                    Case 101
                        ' The 評価・換算差額等 header is counted at 101, where it prints after the 自己株式
                        ' row.
                        If teigikesan.kasityuukei7 <> 0 Then
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                        End If
                End Select

            Next
            ' The carried-forward earnings row prints at index 100 but is counted here, and the
            ' net-assets total prints after the loop. Only the total count matters, not where it
            ' is added.
            If teigikesan.misyobunrieki <> 0 Then
                DataTeigi.prngyou = DataTeigi.prngyou + 1
            End If
            If teigikesan.kasigoukei2 <> 0 Then
                DataTeigi.prngyou = DataTeigi.prngyou + 1
            End If

            ' The taller of the two columns decides the layout.
            If DataTeigi.prngyou > teigikesan.maxprngyou Then
                ' For example, 20 left rows and 24 right rows leave maxprngyou at 24. With 24 left
                ' rows and 20 right rows it is also 24, because the left count was already stored.
                teigikesan.maxprngyou = DataTeigi.prngyou
            End If

            ' One extra row for the grand totals, which print at row maxprngyou on both sides.
            If teigikesan.karigoukei4 <> 0 Then
                ' Continuing the example, 24 becomes 25, which gives a spacing of Int(200 / 25) =
                ' 8 below. With karigoukei4 at zero the count stays 24, and Int(200 / 24) is also
                ' 8.
                teigikesan.maxprngyou = teigikesan.maxprngyou + 1
            End If

            ' Rows share 200 units of height, capped at 10 units per row. For example, 25 rows
            ' give 8, 16 rows give 12 which is capped to 10, and 50 rows give 4. maxprngyou is at
            ' least 3 here, because the left count starts at 3 before it is stored, so the
            ' division never sees zero.
            teigikesan.prngyoukankaku = Int(200 / teigikesan.maxprngyou)
            If teigikesan.prngyoukankaku >= 10 Then
                teigikesan.prngyoukankaku = 10
            End If

            ' prniti shifts text down inside its row band. Ruled lines never use it, so they stay
            ' on the row boundaries. For example, a spacing of 10 gives Int(7 / 2) = 3, a spacing
            ' of 8 gives 2, a spacing of 5 gives 1, and a spacing of 4 gives 0 because 1 is below
            ' 2.
            teigikesan.prniti = teigikesan.prngyoukankaku - 3
            If teigikesan.prniti < 2 Then
                teigikesan.prniti = 0
            Else
                teigikesan.prniti = Int(teigikesan.prniti / 2)
            End If

            ' Printing pass. Rows restart at 0 for the left column title. Every right-side x
            ' position is the left one plus 80: 32/112, 35/115, 45/125, 85/165, 105/185, 76/156
            ' and 107/187.
            DataTeigi.prngyou = 0
            ' Row 0 gives a y of 45 + prniti. With spacing 10 and prniti 3, the title's y is 48,
            ' and each later row adds one spacing.
            moji = "資　産　の　部"
            .hyoujitext(50, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)

            ' Row 1 holds both column headings. The 科目 heading is at x 45, the same x as the 資産合計
            ' label, and the 金額 heading is at x 85, left of the amounts at x 105.
            DataTeigi.prngyou = DataTeigi.prngyou + 1
            moji = "科　　目"
            .hyoujitext(45, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
            moji = "金　　額"
            .hyoujitext(85, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)

            ' The 流動資産 header uses the same test as in counting. It is drawn at x 32, three units
            ' left of the account names at x 35.
            If teigikesan.karigoukei1 <> 0 Then
                DataTeigi.prngyou = DataTeigi.prngyou + 1
                moji = "【 流動資産 】"
                .hyoujitext(32, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                ' The amount goes at x 105, with bracket glyphs at 76 and 107 around it. Every
                ' group header with a bracketed amount uses this pattern.
                .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.karigoukei1, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                moji = "【"
                .hyoujitext(76, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                moji = "】"
                .hyoujitext(107, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If

            ' The same cash layout as in the counting pass, chosen by the same genyokinkubun test.
            If DataTeigi.kesandata.genyokinkubun = 2 Then '20200415
                ' 現金 and 預金 each print only when their own amount is nonzero, the same tests used
                ' when counting.
                If teigikesan.karishoukei1 <> 0 Then
                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                    moji = "現　　金"
                    .hyoujitext(35, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.karishoukei1, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                End If

                If teigikesan.karishoukei2 <> 0 Then
                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                    moji = "預　　金"
                    .hyoujitext(35, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.karishoukei2, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                End If

            Else
                ' The combined 現金預金 row prints only when karishoukei3 is nonzero.
                If teigikesan.karishoukei3 <> 0 Then
                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                    moji = "現金預金"
                    .hyoujitext(35, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.karishoukei3, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                End If
            End If

            ' Detail mode. For each display position i, the inner loop prints the accounts in the
            ' same block whose denhyouno equals i, so accounts come out in ledger order rather
            ' than index order. Accounts that share a denhyouno all print, in index order. An
            ' account whose denhyouno lies outside its own block's range never prints.
            If Check1.Checked = True Then
                ' For example, say account 30 has denhyouno 27 and account 27 has denhyouno 30,
                ' and both have balances. Account 30 then prints at the first position and account
                ' 27 at the fourth.
                For i = 27 To 49
                    ' The inner loop scans the whole block for every position, which is 23 × 23 =
                    ' 529 comparisons for this block. sikamokunyusen is only called on a match.
                    For j = 27 To 49
                        If DataTeigi.kamoku(j).denhyouno = i Then
                            teigisisan.sikamokunyusen(2, j, 13)
                            If DataTeigi.toukamokuzan.kingaku <> 0 Then
                                ' An account's denhyouno matches at most one position, so each
                                ' account prints at most once here. This keeps the printed rows in
                                ' step with the one row per account counted earlier.
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = DataTeigi.kamoku(j).kamokumei
                                .hyoujitext(35, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        End If
                    Next
                Next
                ' 固定資産 and 有形固定資産 print once the 27 to 49 block is done, the same place the
                ' counting pass counts them at index 49.
                If teigikesan.karigoukei2 <> 0 Then
                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                    moji = "【 固定資産 】"
                    .hyoujitext(32, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.karigoukei2, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                    moji = "【"
                    .hyoujitext(76, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    moji = "】"
                    .hyoujitext(107, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                End If

                ' Subgroup headers put （ ） around the amount where main groups use 【 】. Both kinds
                ' sit at the same x positions.
                If teigikesan.karityuukei1 <> 0 Then
                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                    moji = "（有形固定資産）"
                    .hyoujitext(32, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.karityuukei1, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                    moji = "（"
                    .hyoujitext(76, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    moji = "）"
                    .hyoujitext(107, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                End If

                ' Accounts 50 to 60 print under the 有形固定資産 header, ordered by denhyouno within
                ' that range.
                For i = 50 To 60
                    For j = 50 To 60
                        If DataTeigi.kamoku(j).denhyouno = i Then
                            teigisisan.sikamokunyusen(2, j, 13)
                            If DataTeigi.toukamokuzan.kingaku <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = DataTeigi.kamoku(j).kamokumei
                                .hyoujitext(35, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        End If
                    Next
                Next

                ' The 無形固定資産 header follows the 50 to 60 block, matching the count at index 60.
                If teigikesan.karityuukei2 <> 0 Then
                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                    moji = "（無形固定資産）"
                    .hyoujitext(32, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.karityuukei2, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                    moji = "（"
                    .hyoujitext(76, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    moji = "）"
                    .hyoujitext(107, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                End If

                ' Accounts 61 to 63 form the 無形固定資産 group. An account whose denhyouno is outside
                ' 61 to 63 is left out.
                For i = 61 To 63
                    For j = 61 To 63
                        If DataTeigi.kamoku(j).denhyouno = i Then
                            teigisisan.sikamokunyusen(2, j, 13)
                            If DataTeigi.toukamokuzan.kingaku <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = DataTeigi.kamoku(j).kamokumei
                                .hyoujitext(35, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        End If
                    Next
                Next

                ' The 投資その他の資産 header follows the 61 to 63 block, matching the count at index 63.
                If teigikesan.karityuukei3 <> 0 Then
                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                    moji = "（投資その他の資産）"
                    .hyoujitext(32, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.karityuukei3, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                    moji = "（"
                    .hyoujitext(76, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    moji = "）"
                    .hyoujitext(107, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                End If

                ' Accounts 64 to 71 print under 投資その他の資産, ordered by denhyouno within that range.
                For i = 64 To 71
                    For j = 64 To 71
                        If DataTeigi.kamoku(j).denhyouno = i Then
                            teigisisan.sikamokunyusen(2, j, 13)
                            If DataTeigi.toukamokuzan.kingaku <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = DataTeigi.kamoku(j).kamokumei
                                .hyoujitext(35, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        End If
                    Next
                Next

                ' 繰延資産 has 【 】 in its label but （ ） around its amount. 流動資産 and 固定資産 use 【 】 for
                ' both.
                If teigikesan.karigoukei3 <> 0 Then
                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                    moji = "【 繰延資産 】"
                    .hyoujitext(32, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.karigoukei3, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                    moji = "（"
                    .hyoujitext(76, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    moji = "）"
                    .hyoujitext(107, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                End If

                ' Accounts 72 to 75 are the last rows of the left column, under 繰延資産.
                For i = 72 To 75
                    For j = 72 To 75
                        If DataTeigi.kamoku(j).denhyouno = i Then
                            teigisisan.sikamokunyusen(2, j, 13)
                            If DataTeigi.toukamokuzan.kingaku <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = DataTeigi.kamoku(j).kamokumei
                                .hyoujitext(35, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        End If
                    Next
                Next
                ' The right column restarts at row 0 whatever number of asset rows were drawn.
                DataTeigi.prngyou = 0
                ' The right-side title sits at x 130, the left title's 50 plus 80, on row 0 like
                ' the left one.
                moji = "負　債　の　部"
                .hyoujitext(130, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)

                ' Row 1 holds the right-side headings at x 125 and 165, so they line up beside the
                ' left headings.
                DataTeigi.prngyou = DataTeigi.prngyou + 1
                moji = "科　　目"
                .hyoujitext(125, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                moji = "金　　額"
                .hyoujitext(165, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)

                ' When kasityuukei1 is nonzero, the 流動負債 header is the first row below the
                ' headings.
                If teigikesan.kasityuukei1 <> 0 Then
                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                    moji = "【 流動負債 】"
                    .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasityuukei1, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                    moji = "【"
                    .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    moji = "】"
                    .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                End If

                ' p is still 0 here, since it is only assigned in the net-assets loop further
                ' down, so liability names print at x 115.
                For i = 76 To 90
                    ' Accounts 76 to 90 print under 流動負債, ordered by denhyouno within that range.
                    For j = 76 To 90
                        If DataTeigi.kamoku(j).denhyouno = i Then
                            teigisisan.sikamokunyusen(2, j, 13)
                            If DataTeigi.toukamokuzan.kingaku <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = DataTeigi.kamoku(j).kamokumei
                                .hyoujitext(115 + p, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        End If
                    Next
                Next

                ' The 固定負債 header follows the 76 to 90 block, matching the count at index 90.
                If teigikesan.kasityuukei2 <> 0 Then
                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                    moji = "【 固定負債 】"
                    .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasityuukei2, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                    moji = "【"
                    .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    moji = "】"
                    .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                End If

                ' Accounts 91 to 95 print under 固定負債, ordered by denhyouno within that range.
                For i = 91 To 95
                    For j = 91 To 95
                        If DataTeigi.kamoku(j).denhyouno = i Then
                            teigisisan.sikamokunyusen(2, j, 13)
                            If DataTeigi.toukamokuzan.kingaku <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = DataTeigi.kamoku(j).kamokumei
                                .hyoujitext(115 + p, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        End If
                    Next
                Next

                ' The 負債合計 label sits at x 125, under the 科目 heading, rather than at the
                ' account-name x of 115.
                If teigikesan.kasigoukei1 <> 0 Then
                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                    moji = "負債合計"
                    .hyoujitext(125, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                    .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasigoukei1, 0, 12, lm, tm, sfont, sdrawformat, 0, g)

                    ' Rules for the liabilities total. A vertical line at x 155 runs from the
                    ' heading row down to the bottom of the total row and separates names from
                    ' amounts. Horizontal lines from x 110 to 190 sit above and below the total
                    ' row. When kasigoukei1 is 0, none of these rules are drawn.
                    y1 = 45 + teigikesan.prngyoukankaku
                    ' For example, with spacing 8 and the total on row 12, y1 is 45 + 8 = 53 and
                    ' y2 is 45 + 8 * 13 = 149. The line then runs from 51 to 147, from the top of
                    ' the heading row to the bottom of the total row.
                    y2 = 45 + (teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1))

                    .hyouLine(155, y1 - spen1, 155, y2 - spen1, 0, 0, lm, tm, spen, sbrush, g)
                    ' The first horizontal rule sits at the top of the total row. The next one is
                    ' one spacing lower, at the bottom of that row.
                    y1 = 45 + (teigikesan.prngyoukankaku * (DataTeigi.prngyou))
                    .hyouLine(110, y1 - spen1, 190, y1 - spen1, 0, 0, lm, tm, spen, sbrush, g)
                    y1 = 45 + (teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1))
                    .hyouLine(110, y1 - spen1, 190, y1 - spen1, 0, 0, lm, tm, spen, sbrush, g)

                End If


                ' One blank row is left before the net-assets title.
                DataTeigi.prngyou = DataTeigi.prngyou + 2
                ' The net-assets title uses x 130, like the liabilities title. It lands two rows
                ' below the last liability row whether or not 負債合計 printed.
                moji = "純 資 産 の 部"
                .hyoujitext(130, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                ' This vertical line runs down to the bottom of row maxprngyou, through the grand
                ' totals row, however long the net-assets section is.
                y1 = 45 + (teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1))
                ' For example, with spacing 8, the title on row 15 and maxprngyou 25, y1 is 45 + 8
                ' * 16 = 173 and y2 is 45 + 8 * 26 = 253. The rule then runs from 171 to 251.
                y2 = 45 + (teigikesan.prngyoukankaku * (teigikesan.maxprngyou + 1))

                .hyouLine(155, y1 - spen1, 155, y2 - spen1, 0, 0, lm, tm, spen, sbrush, g)
                y1 = 45 + (teigikesan.prngyoukankaku * (DataTeigi.prngyou))
                ' The net-assets title is ruled above and below in the same way as the liabilities
                ' total.
                .hyouLine(110, y1 - spen1, 190, y1 - spen1, 0, 0, lm, tm, spen, sbrush, g)
                y1 = 45 + (teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1))
                .hyouLine(110, y1 - spen1, 190, y1 - spen1, 0, 0, lm, tm, spen, sbrush, g)

                ' 株主資本 is the first row under the net-assets title. It is one of the four fixed
                ' rows counted for the right column.
                DataTeigi.prngyou = DataTeigi.prngyou + 1
                moji = "【 株主資本 】"
                .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                ' This header prints even when kasityuukei6 is zero, unlike the other group
                ' headers.
                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasityuukei6, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                moji = "【"
                .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                moji = "】"
                .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)

                ' The account row for index i prints before the subtotal line that the Select
                ' below chooses for the same i. So 資本剰余金 follows the 資本金 row, and 評価・換算差額等 follows
                ' 自己株式.
                For i = 96 To 104
                    ' Net-assets accounts go through sikamokunyusen one index at a time, in index
                    ' order. denhyouno is not consulted for indices 96 to 104.
                    teigisisan.sikamokunyusen(2, i, 13)
                    If DataTeigi.toukamokuzan.kingaku <> 0 Then
                        If i >= 76 Then
                            Select Case i
                                ' Indices 96, 101 and 104 print fixed labels with brackets instead
                                ' of kamokumei.
                                Case 96
                                    ' 資本金 at index 96 prints as a subgroup line at x 112 with its
                                    ' own amount, under a fixed label rather than kamokumei.
                                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                                    moji = "( 資　本　金 )"
                                    .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                    .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                    moji = "（"
                                    .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                    moji = "）"
                                    .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                Case 101
                                    ' 自己株式 at index 101 gets the same fixed-label style as 資本金,
                                    ' with （ ） around the amount.
                                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                                    moji = "( 自己株式 )"
                                    .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                    .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                    moji = "（"
                                    .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                    moji = "）"
                                    .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                Case 104
                                    ' 新株予約権 at index 104 uses 【 】 like the main group headers, at
                                    ' the same x positions.
                                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                                    moji = "【 新株予約権 】"
                                    .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                    .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                    moji = "【"
                                    .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                    moji = "】"
                                    .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                ' In this loop Case Else covers indices 97, 98, 99, 100, 102 and
                                ' 103. Each prints under its own kamokumei.
                                Case Else
                                    ' Accounts from index 100 are indented 5 more. For example,
                                    ' index 102 prints at x 120.
                                    If i >= 100 Then
                                        p = 5
                                    Else
                                        p = 0
                                    End If
                                    ' For example, index 99 prints at x 115 and index 102 at x
                                    ' 120. The amount is at x 185 either way.
                                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                                    moji = DataTeigi.kamoku(i).kamokumei
                                    .hyoujitext(115 + p, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                    .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                            End Select
                        Else
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                            moji = DataTeigi.kamoku(i).kamokumei
                            .hyoujitext(35, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                        End If

                    End If

                    ' This Select runs even when the account at i has no balance, so 資本剰余金 still
                    ' prints after a zero 資本金.
                    Select Case i
                        Case 96
                            ' 資本剰余金 shows the kasityuukei4 subtotal from kesankeisan, not an
                            ' account amount read through toukamokuzan.
                            If teigikesan.kasityuukei4 <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "( 資本剰余金 )"
                                .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasityuukei4, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "("
                                .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                moji = ")"
                                .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        Case 98
                            ' 利益剰余金 adds riekijunbin to kasityuukei5, while その他利益剰余金 below shows
                            ' kasityuukei5 alone. For example, 800 and 200 give 1000 on this line
                            ' and 800 on the next.
                            If teigikesan.kasityuukei5 + teigikesan.riekijunbin <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "( 利益剰余金 )"
                                .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasityuukei5 + teigikesan.riekijunbin, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "("
                                .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                moji = ")"
                                .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        Case 99
                            ' その他利益剰余金 has no brackets. It is indented by leading spaces in its
                            ' label while still being drawn at x 112.
                            If teigikesan.kasityuukei5 <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "   その他利益剰余金"
                                .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasityuukei5, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        Case 100
                            ' This line shows misyobunrieki rather than an account amount, and
                            ' starts at x 115 with extra leading spaces.
                            If teigikesan.misyobunrieki <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "     繰越利益剰余金"
                                .hyoujitext(115, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.misyobunrieki, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        Case 101
                            ' Accounts 102 and 103, indented by p = 5, come next and so appear
                            ' under this header. Account 104 then prints as its own 【 】 row.
                            If teigikesan.kasityuukei7 <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "【 評価・換算差額等 】"
                                .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasityuukei7, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "("
                                .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                moji = ")"
                                .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                    End Select
                Next
            Else
                ' Compact mode walks indices 27 to 104 in index order. Group headers and the
                ' switch to the right column are inserted by the Select after the account with the
                ' matching index. These index boundaries must match the ones in the counting pass.
                For i = 27 To 104
                    ' Compact mode ignores denhyouno and prints every nonzero account from 27 to
                    ' 104 in index order.
                    teigisisan.sikamokunyusen(2, i, 13)
                    If DataTeigi.toukamokuzan.kingaku <> 0 Then
                        ' Indices below 76 are asset accounts and go to the left column at x 35
                        ' and 105.
                        If i >= 76 Then
                            ' The same three fixed labels and the same Case Else indent apply here
                            ' as in the detail-mode net-assets loop.
                            Select Case i
                                Case 96
                                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                                    moji = "( 資　本　金 )"
                                    .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                    .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                    moji = "（"
                                    .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                    moji = "）"
                                    .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                Case 101
                                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                                    moji = "( 自己株式 )"
                                    .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                    .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                    moji = "（"
                                    .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                    moji = "）"
                                    .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                Case 104
                                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                                    moji = "【 新株予約権 】"
                                    .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                    .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                    moji = "【"
                                    .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                    moji = "】"
                                    .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                ' In compact mode Case Else also takes every liability account
                                ' from 76 to 95, and these print at x 115.
                                Case Else
                                    ' As in detail mode, p becomes 5 from index 100 and 0 below.
                                    ' For the liability indices 76 to 95 it is set to 0 here as
                                    ' well.
                                    If i >= 100 Then
                                        p = 5
                                    Else
                                        p = 0
                                    End If
                                    DataTeigi.prngyou = DataTeigi.prngyou + 1
                                    moji = DataTeigi.kamoku(i).kamokumei
                                    .hyoujitext(115 + p, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                    .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                            End Select
                        Else
                            ' Left-column accounts print at x 35, with the amount at x 105.
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                            moji = DataTeigi.kamoku(i).kamokumei
                            .hyoujitext(35, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                        End If
                    End If
                    ' This Select runs for every i, balance or not. Group headers and the column
                    ' switch therefore happen even when the account at the boundary index is zero.
                    Select Case i
                        Case 49
                            ' As in detail mode, 固定資産 and then 有形固定資産 follow the last
                            ' current-asset account.
                            If teigikesan.karigoukei2 <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "【 固定資産 】"
                                .hyoujitext(32, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.karigoukei2, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "【"
                                .hyoujitext(76, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "】"
                                .hyoujitext(107, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            End If

                            If teigikesan.karityuukei1 <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "（有形固定資産）"
                                .hyoujitext(32, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.karityuukei1, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "（"
                                .hyoujitext(76, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "）"
                                .hyoujitext(107, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        Case 60
                            ' 無形固定資産 follows index 60, matching the count made at that index.
                            If teigikesan.karityuukei2 <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "（無形固定資産）"
                                .hyoujitext(32, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.karityuukei2, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "（"
                                .hyoujitext(76, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "）"
                                .hyoujitext(107, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            End If

                        Case 63
                            ' 投資その他の資産 follows index 63, matching the count made at that index.
                            If teigikesan.karityuukei3 <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "（投資その他の資産）"
                                .hyoujitext(32, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.karityuukei3, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "（"
                                .hyoujitext(76, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "）"
                                .hyoujitext(107, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            End If

                        Case 71
                            ' 繰延資産 follows index 71, matching the count made at that index.
                            If teigikesan.karigoukei3 <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "【 繰延資産 】"
                                .hyoujitext(32, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(105, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.karigoukei3, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "（"
                                .hyoujitext(76, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "）"
                                .hyoujitext(107, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            End If

                        ' Reaching 75 ends the asset column, and the right column starts over at
                        ' row 0 exactly as in detail mode.
                        Case 75
                            ' From here rows count from 0 again. Each right-column row then sits
                            ' at the same height as the left row with the same row number.
                            DataTeigi.prngyou = 0
                            moji = "負　債　の　部"
                            .hyoujitext(130, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)


                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                            moji = "科　　目"
                            .hyoujitext(125, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            moji = "金　　額"
                            .hyoujitext(165, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)

                            ' 流動負債 prints right after the right-side headings, as in detail mode.
                            If teigikesan.kasityuukei1 <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "【 流動負債 】"
                                .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasityuukei1, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "【"
                                .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "】"
                                .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        Case 90
                            ' 固定負債 follows index 90, matching the count made at that index.
                            If teigikesan.kasityuukei2 <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "【 固定負債 】"
                                .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasityuukei2, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "【"
                                .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "】"
                                .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            End If

                        Case 95
                            ' 負債合計 follows index 95 only when kasigoukei1 is nonzero. The rules
                            ' around it depend on the same test.
                            If teigikesan.kasigoukei1 <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "負債合計"
                                .hyoujitext(125, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasigoukei1, 0, 12, lm, tm, sfont, sdrawformat, 0, g)

                                ' These are the same rules as for the liabilities total in detail
                                ' mode.
                                y1 = 45 + teigikesan.prngyoukankaku
                                y2 = 45 + (teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1))

                                .hyouLine(155, y1 - spen1, 155, y2 - spen1, 0, 0, lm, tm, spen, sbrush, g)
                                y1 = 45 + (teigikesan.prngyoukankaku * (DataTeigi.prngyou))
                                .hyouLine(110, y1 - spen1, 190, y1 - spen1, 0, 0, lm, tm, spen, sbrush, g)
                                y1 = 45 + (teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1))
                                .hyouLine(110, y1 - spen1, 190, y1 - spen1, 0, 0, lm, tm, spen, sbrush, g)

                            End If
                            ' Same blank row and title as in detail mode, so both modes line up
                            ' with the count made at index 95.
                            DataTeigi.prngyou = DataTeigi.prngyou + 2
                            moji = "純 資 産 の 部"
                            .hyoujitext(130, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            y1 = 45 + (teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1))
                            y2 = 45 + (teigikesan.prngyoukankaku * (teigikesan.maxprngyou + 1))

                            .hyouLine(155, y1 - spen1, 155, y2 - spen1, 0, 0, lm, tm, spen, sbrush, g)
                            y1 = 45 + (teigikesan.prngyoukankaku * (DataTeigi.prngyou))
                            .hyouLine(110, y1 - spen1, 190, y1 - spen1, 0, 0, lm, tm, spen, sbrush, g)
                            y1 = 45 + (teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1))
                            .hyouLine(110, y1 - spen1, 190, y1 - spen1, 0, 0, lm, tm, spen, sbrush, g)


                            ' 株主資本 always prints, even when its amount is zero, so the fixed row
                            ' counted for it is always used.
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                            moji = "【 株主資本 】"
                            .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasityuukei6, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                            moji = "【"
                            .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            moji = "】"
                            .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)


                        Case 96
                            ' Here too 資本剰余金 follows the 資本金 row at index 96.
                            If teigikesan.kasityuukei4 <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "( 資本剰余金 )"
                                .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasityuukei4, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "("
                                .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                moji = ")"
                                .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        Case 98
                            ' This uses the same summed value and the same test as in detail mode.
                            If teigikesan.kasityuukei5 + teigikesan.riekijunbin <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "( 利益剰余金 )"
                                .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasityuukei5 + teigikesan.riekijunbin, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "("
                                .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                moji = ")"
                                .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        Case 99
                            If teigikesan.kasityuukei5 <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "   その他利益剰余金"
                                .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasityuukei5, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        Case 100
                            ' 繰越利益剰余金 shows misyobunrieki and starts at x 115 with extra leading
                            ' spaces, as in detail mode.
                            If teigikesan.misyobunrieki <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "     繰越利益剰余金"
                                .hyoujitext(115, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.misyobunrieki, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                        Case 101
                            ' 評価・換算差額等 follows 自己株式 at index 101.
                            If teigikesan.kasityuukei7 <> 0 Then
                                DataTeigi.prngyou = DataTeigi.prngyou + 1
                                moji = "【 評価・換算差額等 】"
                                .hyoujitext(112, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasityuukei7, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                                moji = "("
                                .hyoujitext(156, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                                moji = ")"
                                .hyoujitext(187, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                    End Select
                Next
            End If
            ' Net-assets total, ruled above and below like the liabilities total. Nothing is drawn
            ' when it is zero.
            If teigikesan.kasigoukei2 <> 0 Then
                ' The total goes one row below the last net-assets row, which both modes leave in
                ' prngyou.
                DataTeigi.prngyou = DataTeigi.prngyou + 1
                moji = "純資産合計"
                .hyoujitext(125, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                .hyoujinum(185, 45 + (teigikesan.prniti + (DataTeigi.prngyou * teigikesan.prngyoukankaku)), teigikesan.kasigoukei2, 0, 12, lm, tm, sfont, sdrawformat, 0, g)

                ' For example, spacing 8 and the total on row 20 put the two rules at 45 + 160 - 2
                ' = 203 and 45 + 168 - 2 = 211.
                y1 = 45 + (teigikesan.prngyoukankaku * (DataTeigi.prngyou))
                .hyouLine(110, y1 - spen1, 190, y1 - spen1, 0, 0, lm, tm, spen, sbrush, g)
                y1 = 45 + (teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1))
                .hyouLine(110, y1 - spen1, 190, y1 - spen1, 0, 0, lm, tm, spen, sbrush, g)

            End If

            ' Grand totals share row maxprngyou on both sides, so they line up even when one
            ' column is shorter. A single rule from x 30 to 190 sits just above that row.
            If teigikesan.karigoukei4 <> 0 Then
                ' Both totals print on row maxprngyou, and only when karigoukei4 is nonzero.
                ' kasigoukei3 is not tested.
                moji = "資産合計"
                ' For example, maxprngyou 25, spacing 8 and prniti 2 give y = 45 + 2 + 200 = 247.
                .hyoujitext(45, 45 + (teigikesan.prniti + (teigikesan.maxprngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                .hyoujinum(105, 45 + (teigikesan.prniti + (teigikesan.maxprngyou * teigikesan.prngyoukankaku)), teigikesan.karigoukei4, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                moji = "負債・純資産合計"
                .hyoujitext(120, 45 + (teigikesan.prniti + (teigikesan.maxprngyou * teigikesan.prngyoukankaku)), moji, 0, lm, tm, sfont, sdrawformat, 0, g)
                .hyoujinum(185, 45 + (teigikesan.prniti + (teigikesan.maxprngyou * teigikesan.prngyoukankaku)), teigikesan.kasigoukei3, 0, 12, lm, tm, sfont, sdrawformat, 0, g)

                ' With the same numbers the rule is at 45 + 200 - 2 = 243, four units above the
                ' totals text.
                y1 = 45 + (teigikesan.prngyoukankaku * (teigikesan.maxprngyou))
                .hyouLine(30, y1 - spen1, 190, y1 - spen1, 0, 0, lm, tm, spen, sbrush, g)
            End If

            ' Receives the right column's last row, not maxprngyou.
            taisyakuwaku(0, DataTeigi.prngyou, lm, tm, sfont, sdrawformat, spen, sbrush, g)

        End With

    End Sub

End Class
