' Draws two pages of a statement printout onto a Graphics surface through the CsmDocument1
' helpers: the manufacturing or construction cost statement (accounts 118 to 162) and the selling
' and administrative expense schedule (accounts 163 to 195). It also handles two exit buttons.
' Each print routine works in two passes over the same accounts. The first pass counts the rows
' that will print, and that count fixes the row spacing inside a 200-unit band. The second pass
' draws each row at y = 45 + prniti + prngyou * prngyoukankaku. Both passes read the form-level
' row counters, the amount that sikamokunyusen leaves in toukamokuzan.kingaku, and section totals
' such as zairyou, roumu, gaityuu, keihi, souseizou and seizougenka. Check1 selects the print
' order. When it is checked, accounts are ordered by kamoku(i).denhyouno; otherwise they print in
' plain index order.
Option Explicit On

Imports CsmCtl.CsmDocument

Partial Public Class frmhendou2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints the cost statement with material, labor, outsourcing and expense sections, their
    ''' subtotals, the total cost for the period and the cost of goods for the period. It returns
    ''' early with flag = 1 when nothing would print. Otherwise it finishes by handing the last row
    ''' index to sonekiwaku.
    ''' </summary>
    Private Sub seizougenkaprn(ByVal a As Integer, ByVal row As Single, ByVal lm As Single, ByVal tm As Single, ByVal sfont As Font, ByVal sdrawformat As StringFormat, ByVal spen As Pen, ByVal sbrush As SolidBrush, ByVal g As Graphics)
        Dim i As Integer
        Dim moji As String
        Dim mode1 As Integer
        ' Rule lines are drawn this many units above the top of the next row, so they sit between
        ' the amount above and the row that follows.
        Dim wait As Single = 2
        Dim tline1 As Single
        Dim j As Integer
        Dim k As Integer

        With CsmDocument1

            'プリントＹＯＵ数
            prngyou = 0

            prngyou = prngyou

            '科目連動
            For i = 118 To 162
                ' This call leaves the amount for account i in toukamokuzan.kingaku, and the next
                ' line reads it; every account with a nonzero amount takes one row.
                Call sikamokunyusen(2, i, 13)

                If toukamokuzan.kingaku <> 0 Then

                    prngyou = prngyou + 1

                End If

                ' Besides account rows, these cases count the extra rows for the material subtotal
                ' (125), the labor and material headings (126), the outsourcing and expense
                ' headings (134), the total cost row (159) and the cost of goods row (162). The
                ' heading rows are counted at different indices than the ones where they print,
                ' which is fine because only the totals must match.
                Select Case i

                    Case 125

                        If zaigoukei <> 0 Then

                            prngyou = prngyou + 1

                        End If

                    Case 126

                        If zairyou <> 0 Then

                            prngyou = prngyou + 1

                        End If

                        If roumu <> 0 Then

                            prngyou = prngyou + 1

                        End If

                    Case 134

                        If gaityuu <> 0 Then

                            prngyou = prngyou + 1

                        End If

                        If keihi <> 0 Then

                            prngyou = prngyou + 1

                        End If

                    Case 159

                        If souseizou <> 0 Then

                            prngyou = prngyou + 1

                        End If

                    Case 162

                        If seizougenka <> 0 Then

                            prngyou = prngyou + 1

                        End If

                End Select

            Next

            ' When every amount and total is zero, the routine sets flag to 1 and returns before
            ' any font is set or anything is drawn, so sonekiwaku is not called for this page.
            If prngyou = 0 Then

                flag = 1
                Exit Sub

            End If

            maxprngyou = prngyou

            ' Spacing is the whole part of 200 divided by the row count, capped at 10 below. For
            ' example, 25 rows give 8, while 15 rows give 13, which is capped to 10.
            prngyoukankaku = Int(200 / maxprngyou)

            If prngyoukankaku >= 10 Then

                prngyoukankaku = 10

            End If

            ' Top padding inside each row is half of (spacing - 3), rounded down, or 0 when that
            ' is below 2. For example, spacing 8 gives Int(5 / 2) = 2, and spacing 10 gives 3.
            prniti = prngyoukankaku - 3

            If prniti < 2 Then

                prniti = 0

            Else

                prniti = Int(prniti / 2)

            End If


            Call .setfont(sfont, 10, 0, 0, 0)
            Call .setsuumoji(1, sdrawformat)


            ' The row counter is reused as the print cursor; row 0 holds the column headings, and
            ' every later row is added just before it is drawn.
            prngyou = 0


            '項目見出し
            moji = "科  　  　　目"
            ' The heading row is drawn at y = 45 + prniti, because prngyou is 0 here.
            Call .hyoujitext(60, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)
            moji = "金　　　    額"
            Call .hyoujitext(140, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

            '材料費の見出しを印年
            If zairyou <> 0 Then

                ' The material heading is drawn before the loop because no account index comes
                ' ahead of the material accounts to trigger it, unlike the later headings.
                prngyou = prngyou + 1

                moji = "【 材　料　費 】"
                Call .hyoujitext(32, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

            End If

            ' When checked, rows follow the print order stored in denhyouno rather than the
            ' account index. An account whose denhyouno lies outside 118 to 159 is not printed in
            ' this branch, although the first pass still counted it.
            If Check1.Checked Then


                '月単位の印刷
                For k = 118 To 159

                    '勘定科目のデータをセットする
                    For i = 118 To 159

                        ' For each print position k, the inner scan prints every account whose
                        ' denhyouno equals k, in index order. Several accounts can share one
                        ' position this way.
                        If kamoku(i).denhyouno = k Then

                            '合計金額計算２参照 
                            Call sikamokunyusen(2, i, 13)

                            If toukamokuzan.kingaku <> 0 Then

                                Select Case i

                                    Case 160 To 162

                                        prngyou = prngyou + 1

                                        moji = kamoku(i).kamokumei

                                        Call .hyoujitext(80, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)
                                        Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), toukamokuzan.kingaku, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)


                                    ' Detail accounts put the name at x 40 and the amount at x
                                    ' 150; the totals column at x 185 is kept for section sums.
                                    Case Else


                                        prngyou = prngyou + 1

                                        moji = kamoku(i).kamokumei

                                        Call .hyoujitext(40, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)
                                        Call .hyoujinum(150, (45 + prniti + prngyou * prngyoukankaku), toukamokuzan.kingaku, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

                                End Select

                            End If

                            '経費の前に小計の印字
                            Select Case i

                                ' The subtotal markers key on the account index i, not on the
                                ' print position k. Each one therefore appears right after
                                ' wherever that account falls in the chosen order.
                                Case 125

                                    If zaigoukei <> 0 Then

                                        ' tline1 is the top of the next row. For example, with
                                        ' spacing 10 and prngyou 7, the line runs from x 120 to
                                        ' 155 at 45 + 80 - 2 = 123.
                                        tline1 = 45 + prngyoukankaku * (prngyou + 1)
                                        Call .hyouLine(120, (tline1 - wait), 155, (tline1 - wait), mode1, 0, lm, tm, spen, sbrush, g)


                                        prngyou = prngyou + 1


                                        moji = "＊＊＊小計＊＊＊"
                                        Call .hyoujitext(40, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)
                                        Call .hyoujinum(150, (45 + prniti + prngyou * prngyoukankaku), zaigoukei, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

                                    End If

                                Case 126

                                    If zairyou <> 0 Then

                                        ' The material total goes into the x 185 column on the row
                                        ' last drawn, beside the final material amount, and no new
                                        ' row is added. The underline then closes the x 150
                                        ' column.
                                        Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), zairyou, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

                                        tline1 = 45 + prngyoukankaku * (prngyou + 1)
                                        Call .hyouLine(120, (tline1 - wait), 155, (tline1 - wait), mode1, 0, lm, tm, spen, sbrush, g)

                                    End If

                                    ' When labor is nonzero, its heading takes a new row right
                                    ' after the material section.
                                    If roumu <> 0 Then


                                        prngyou = prngyou + 1


                                        moji = "【 労 務 費 】"
                                        Call .hyoujitext(32, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

                                    End If

                                Case 133

                                    If roumu <> 0 Then

                                        ' Same pattern as the material total: the labor sum shares
                                        ' the current row in the x 185 column, and the outsourcing
                                        ' heading follows on a new row.
                                        Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), roumu, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

                                        tline1 = 45 + prngyoukankaku * (prngyou + 1)
                                        Call .hyouLine(120, (tline1 - wait), 155, (tline1 - wait), mode1, 0, lm, tm, spen, sbrush, g)

                                    End If


                                    If gaityuu <> 0 Then

                                        prngyou = prngyou + 1


                                        moji = "【外注加工費】"
                                        Call .hyoujitext(32, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

                                    End If

                                Case 134

                                    '外注加工費
                                    If gaityuu <> 0 Then

                                        ' The outsourcing total and the expense heading follow the
                                        ' same layout, triggered by account 134.
                                        Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), gaityuu, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

                                        tline1 = 45 + prngyoukankaku * (prngyou + 1)
                                        Call .hyouLine(120, (tline1 - wait), 155, (tline1 - wait), mode1, 0, lm, tm, spen, sbrush, g)

                                    End If

                                    '経費
                                    If keihi <> 0 Then

                                        prngyou = prngyou + 1

                                        moji = "【 経 　　費 】"
                                        Call .hyoujitext(32, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

                                    End If


                                Case Else


                            End Select

                        End If

                    Next


                Next

                '科目連動終わり

                If keihi <> 0 Then

                    ' This branch has no case for 159, so the expense total, the total-cost line
                    ' and the total-cost row are drawn here, once, after all ordered accounts from
                    ' 118 to 159 have printed.
                    Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), keihi, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)
                    tline1 = 45 + prngyoukankaku * (prngyou + 1)
                    Call .hyouLine(120, (tline1 - wait), 155, (tline1 - wait), mode1, 0, lm, tm, spen, sbrush, g)

                End If

                '総製造費用
                If souseizou <> 0 Then

                    tline1 = 45 + prngyoukankaku * (prngyou + 1)
                    ' This short rule under the x 185 column separates the section totals from the
                    ' total cost for the period.
                    Call .hyouLine(155, (tline1 - wait), 190, (tline1 - wait), mode1, 0, lm, tm, spen, sbrush, g)


                    prngyou = prngyou + 1

                    ' When gyousyu is "3", the construction wording (completed construction costs
                    ' for the period) replaces the manufacturing wording (total manufacturing
                    ' costs for the period).
                    If kaidata.gyousyu = "3" Then

                        moji = "当期完成工事費用"
                        Call .hyoujitext(80, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

                    Else

                        moji = "当期総製造費用"
                        Call .hyoujitext(80, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

                    End If

                    Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), souseizou, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

                End If

                ' Accounts 160 to 162 are ordered the same way in a second scan. They print with
                ' the name at x 80 and the amount at x 185, below the total-cost row.
                For k = 160 To 162

                    '勘定科目のデータをセットする
                    For i = 160 To 162

                        If kamoku(i).denhyouno = k Then

                            '合計金額計算２参照 
                            Call sikamokunyusen(2, i, 13)

                            If toukamokuzan.kingaku <> 0 Then

                                Select Case i

                                    Case 160 To 162

                                        prngyou = prngyou + 1

                                        moji = kamoku(i).kamokumei

                                        Call .hyoujitext(80, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)
                                        Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), toukamokuzan.kingaku, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)


                                    Case Else


                                        prngyou = prngyou + 1

                                        moji = kamoku(i).kamokumei

                                        Call .hyoujitext(40, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)
                                        Call .hyoujinum(150, (45 + prniti + prngyou * prngyoukankaku), toukamokuzan.kingaku, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)


                                End Select

                            End If

                            Select Case i

                                Case 162

                                    If seizougenka <> 0 Then

                                        '当期製造原価
                                        '線を引く
                                        tline1 = 45 + prngyoukankaku * (prngyou + 1)
                                        ' A full-width rule from x 30 to 190 sets the final cost
                                        ' of goods row apart from everything above it.
                                        Call .hyouLine(30, (tline1 - wait), 190, (tline1 - wait), mode1, 0, lm, tm, spen, sbrush, g)


                                        prngyou = prngyou + 1

                                        If kaidata.gyousyu = "3" Then


                                            moji = "当期完成工事原価"
                                            Call .hyoujitext(80, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

                                        Else

                                            moji = "当期製品製造原価"
                                            Call .hyoujitext(80, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

                                        End If

                                        Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), seizougenka, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

                                    End If

                            End Select

                        End If

                    Next

                Next

                '科目連動終わり

            Else

                '科目連動
                For i = 118 To 162
                    ' When unchecked, accounts print in index order, so section totals and
                    ' headings can be placed at fixed indices in the same loop.
                    Call sikamokunyusen(2, i, 13)

                    If toukamokuzan.kingaku <> 0 Then


                        Select Case i


                            Case 160 To 162

                                prngyou = prngyou + 1

                                moji = kamoku(i).kamokumei

                                Call .hyoujitext(80, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)
                                Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), toukamokuzan.kingaku, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)


                            Case Else


                                prngyou = prngyou + 1

                                moji = kamoku(i).kamokumei

                                Call .hyoujitext(40, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)
                                Call .hyoujinum(150, (45 + prniti + prngyou * prngyoukankaku), toukamokuzan.kingaku, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)


                        End Select

                    End If

                    Select Case i


                        Case 125

                            If zaigoukei <> 0 Then

                                tline1 = 45 + prngyoukankaku * (prngyou + 1)
                                Call .hyouLine(120, (tline1 - wait), 155, (tline1 - wait), mode1, 0, lm, tm, spen, sbrush, g)

                                prngyou = prngyou + 1


                                moji = "＊＊＊小計＊＊＊"
                                Call .hyoujitext(40, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)
                                Call .hyoujinum(150, (45 + prniti + prngyou * prngyoukankaku), zaigoukei, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

                            End If

                        Case 126

                            If zairyou <> 0 Then

                                Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), zairyou, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)
                                tline1 = 45 + prngyoukankaku * (prngyou + 1)
                                Call .hyouLine(120, (tline1 - wait), 155, (tline1 - wait), mode1, 0, lm, tm, spen, sbrush, g)

                            End If

                            If roumu <> 0 Then


                                prngyou = prngyou + 1


                                moji = "【 労 務 費 】"
                                Call .hyoujitext(32, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

                            End If

                        Case 133

                            If roumu <> 0 Then

                                Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), roumu, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

                                tline1 = 45 + prngyoukankaku * (prngyou + 1)
                                Call .hyouLine(120, (tline1 - wait), 155, (tline1 - wait), mode1, 0, lm, tm, spen, sbrush, g)

                            End If


                            If gaityuu <> 0 Then


                                prngyou = prngyou + 1


                                moji = "【外注加工費】"
                                Call .hyoujitext(32, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

                            End If


                        Case 134

                            If gaityuu <> 0 Then

                                Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), gaityuu, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

                                tline1 = 45 + prngyoukankaku * (prngyou + 1)
                                Call .hyouLine(120, (tline1 - wait), 155, (tline1 - wait), mode1, 0, lm, tm, spen, sbrush, g)

                            End If

                            If keihi <> 0 Then

                                prngyou = prngyou + 1


                                moji = "【 経 　　費 】"
                                Call .hyoujitext(32, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)


                            End If

                        ' In index order, account 159 closes the expense section. Its total and
                        ' the total-cost row are therefore drawn here instead of after the loop.
                        Case 159

                            If keihi <> 0 Then

                                Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), keihi, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)
                                tline1 = 45 + prngyoukankaku * (prngyou + 1)
                                Call .hyouLine(120, (tline1 - wait), 155, (tline1 - wait), mode1, 0, lm, tm, spen, sbrush, g)

                            End If

                            '総製造費用
                            If souseizou <> 0 Then

                                tline1 = 45 + prngyoukankaku * (prngyou + 1)
                                Call .hyouLine(155, (tline1 - wait), 190, (tline1 - wait), mode1, 0, lm, tm, spen, sbrush, g)

                                prngyou = prngyou + 1


                                If kaidata.gyousyu = "3" Then

                                    moji = "当期完成工事費用"
                                    Call .hyoujitext(80, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

                                Else


                                    moji = "当期総製造費用"
                                    Call .hyoujitext(80, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

                                End If

                                Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), souseizou, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

                            End If

                        ' The cost of goods row comes after the last account, with the same
                        ' construction or manufacturing wording chosen by gyousyu.
                        Case 162


                            If seizougenka <> 0 Then


                                tline1 = 45 + prngyoukankaku * (prngyou + 1)

                                Call .hyouLine(30, (tline1 - wait), 190, (tline1 - wait), mode1, 0, lm, tm, spen, sbrush, g)

                                prngyou = prngyou + 1

                                If kaidata.gyousyu = "3" Then

                                    moji = "当期完成工事原価"
                                    Call .hyoujitext(80, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

                                Else


                                    moji = "当期製品製造原価"
                                    Call .hyoujitext(80, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

                                End If

                                Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), seizougenka, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

                            End If

                    End Select

                Next
                '科目連動終わり

            End If

        End With

        ' The final row index goes to sonekiwaku with 3, the argument used for this page.
        Call sonekiwaku(3, prngyou, lm, tm, sfont, sdrawformat, spen, sbrush, g)


    End Sub

    ''' <summary>
    ''' Prints the selling and general administrative expense schedule: one row per nonzero account
    ''' from 163 to 195, then a full-width rule and the total hankanhigoukei. There is no early
    ''' return, so a page with no nonzero accounts still prints the heading and the total row.
    ''' </summary>
    Private Sub kanrihiprn(ByVal a As Integer, ByVal row As Single, _
                          ByVal lm As Single, ByVal tm As Single, ByVal sfont As Font, _
                          ByVal sdrawformat As StringFormat, ByVal spen As Pen, ByVal sbrush As SolidBrush, _
                          ByVal g As Graphics)
        Dim i As Integer
        Dim moji As String
        Dim mode1 As Integer
        Dim wait As Single = 2
        Dim tline1 As Single
        Dim j As Integer

        With CsmDocument1
            prngyou = 0

            ' One row is reserved up front for the total row. The count is therefore never 0,
            ' which keeps the division below safe.
            prngyou = prngyou + 1

            For i = 163 To 195

                Call sikamokunyusen(2, i, 13)

                If toukamokuzan.kingaku <> 0 Then
                    prngyou = prngyou + 1
                End If

            Next

            maxprngyou = prngyou

            ' For example, 15 nonzero accounts make 16 rows, and 200 / 16 gives 12. The cap below
            ' is 12 here, not 10 as on the cost page, and prniti becomes Int(9 / 2) = 4.
            prngyoukankaku = Int(200 / maxprngyou)

            If prngyoukankaku >= 12 Then

                prngyoukankaku = 12

            End If

            prniti = prngyoukankaku - 3

            If prniti < 2 Then

                prniti = 0

            Else

                prniti = Int(prniti / 2)

            End If


            Call .setfont(sfont, 10, 0, 0, 0)
            Call .setsuumoji(1, sdrawformat)


            prngyou = 0

            '項目見出し
            moji = "科  　  　　目"
            Call .hyoujitext(60, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)
            moji = "金　　　    額"
            Call .hyoujitext(140, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)

            '科目連動
            If Check1.Checked Then


                '月単位の印刷
                For j = 163 To 195

                    '勘定科目のデータをセットする
                    For i = 163 To 195

                        ' This uses the same denhyouno ordering as the cost page. Accounts whose
                        ' position falls outside 163 to 195 are skipped in this branch.
                        If kamoku(i).denhyouno = j Then

                            '合計金額計算２参照 
                            Call sikamokunyusen(2, i, 13)

                            If toukamokuzan.kingaku <> 0 Then

                                prngyou = prngyou + 1

                                moji = kamoku(i).kamokumei
                                Call .hyoujitext(40, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)
                                Call .hyoujinum(150, (45 + prniti + prngyou * prngyoukankaku), toukamokuzan.kingaku, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

                            End If

                        End If

                    Next

                Next

                '科目連動終わり

            Else

                '科目連動
                For i = 163 To 195

                    Call sikamokunyusen(2, i, 13)

                    If toukamokuzan.kingaku <> 0 Then
                    
                        prngyou = prngyou + 1

                        moji = kamoku(i).kamokumei
                        Call .hyoujitext(40, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)
                        Call .hyoujinum(150, (45 + prniti + prngyou * prngyoukankaku), toukamokuzan.kingaku, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

                    End If

                Next

                '科目連動終わり

            End If

            ' Unlike the cost page, this rule sits exactly at the top of the next row, without the
            ' wait offset.
            tline1 = 45 + prngyoukankaku * (prngyou + 1)

            Call .hyouLine(30, tline1, 190, tline1, mode1, 0, lm, tm, spen, sbrush, g)

            prngyou = prngyou + 1

            moji = "販売費及び一般管理費"
            Call .hyoujitext(80, (45 + prniti + prngyou * prngyoukankaku), moji, mode1, lm, tm, sfont, sdrawformat, 0, g)
            ' The total comes from hankanhigoukei, not from summing the rows drawn here, and it
            ' prints in the x 185 column.
            Call .hyoujinum(185, (45 + prniti + prngyou * prngyoukankaku), hankanhigoukei, mode1, 12, lm, tm, sfont, sdrawformat, 0, g)

        End With
        ' The final row index goes to sonekiwaku with 2 for this page.
        Call sonekiwaku(2, prngyou, lm, tm, sfont, sdrawformat, spen, sbrush, g)


    End Sub

    ''' <summary>
    ''' Calls kessannyusen(4) before closing, disposes the form, and then ends the whole
    ''' application.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Call kessannyusen(4)
        ' After Dispose, the End statement stops the program outright, so no other form is shown.
        Me.Close()
        Me.Dispose()
        End

    End Sub

    ''' <summary>
    ''' Calls kessannyusen(4) and disposes this form like Button2, but keeps the application running
    ''' and returns to the input screen.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Call kessannyusen(4)
        Me.Close()
        Me.Dispose()

        ' frmhendou1 is shown and its hendounyu1 control gets focus, so the user can keep entering
        ' data.
        frmhendou1.Show()
        frmhendou1.hendounyu1.Focus()

    End Sub

End Class
