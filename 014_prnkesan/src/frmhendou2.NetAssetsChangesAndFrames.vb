' Lays out the printed statement pages through the form's CsmDocument1: a balance sheet frame, a
' profit-and-loss style frame and a statement of changes in shareholders' equity with its figures.
' printhendata is the public entry point here. It calls hendouprn, which first derives slots
' 101–110 of ksnyusen.hendoudata, places all 110 values at fixed positions, and then calls
' hendouwaku to draw the grid, titles and labels around them. The two other frames take their
' height from the shared prngyoukankaku and maxprngyou, and all three pages read the company name
' and period dates from kaidata.
Imports CsmCtl
Partial Public Class frmhendou2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the balance sheet heading and frame: title, trimmed company name, a period-end date
    ''' line and a unit note, then an outer rectangle whose height grows with maxprngyou. The
    ''' parameters a and row are not read.
    ''' </summary>
    Private Sub taisyakuwaku(ByVal a As Integer, ByVal row As Single,
                          ByVal lm As Single, ByVal tm As Single,
                          ByVal sfont As Font,
                          ByVal sdrawformat As StringFormat,
                          ByVal spen As Pen,
                          ByVal sbrush As SolidBrush,
                          ByVal g As System.Drawing.Graphics)

        ' Subtracted from every y coordinate of the frame, so each border sits 2 units above the
        ' row position it is computed from.
        Dim YH As Single = 2
        Dim startX, startY As Single
        Dim my, mm, md As String
        ' myf and sokei are never assigned, so every hyou call in this method receives 0 for them.
        Dim myf As Integer
        Dim myStr As String
        Dim sokei As Integer
        With Me.CsmDocument1
            .setfont(sfont, 16, 1)
            .setsuumoji(0, sdrawformat)
            myStr = "  貸  借  対  照  表  "
            .hyoujitext(80, 25, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            .setfont(sfont, 10, 1)
            .setsuumoji(0, sdrawformat)
            myStr = Trim(kaidata.shogo)
            .hyoujitext(30, 35, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            '期末日をセット
            my = Mid(kaidata.kimatuhi, 1, 2)
            mm = Mid(kaidata.kimatuhi, 3, 2)
            md = Mid(kaidata.kimatuhi, 5, 2)
            ' Only the year part is left-trimmed. Month and day get a leading zero only when Mid
            ' returned a single character, which happens only if kimatuhi is shorter than 6
            ' characters.
            my = LTrim(my)
            If Len(my) = 1 Then my = "0" & my
            If Len(mm) = 1 Then mm = "0" & mm
            If Len(md) = 1 Then md = "0" & md
            .setfont(sfont, 9, 0)
            ' The era prefix is fixed, so the date is always shown as a 令和 date whatever kimatuhi
            ' holds.
            myStr = "令和" & my & "年" & mm & "月" & md & "日現在"
            .hyoujitext(90, 40, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)

            myStr = "(単位　円）"
            .hyoujitext(170, 40, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)

            '貸借対照表線描く
            startY = 45 + prngyoukankaku * (maxprngyou + 1)
            ' The bottom edge is one row below the last printable row. For example, with
            ' prngyoukankaku 5 and maxprngyou 30 it is 45 + 5 × 31 = 200, passed as 198 after YH.
            .hyouRectangle(30, 45 - YH, 190, startY - YH, myf, sokei, lm, tm, spen, sbrush, g)
            ' The next two lines mark the ends of the first and second rows. Each one spans the
            ' full 30–190 width.
            startY = 45 + prngyoukankaku
            .hyouLine(30, startY - YH, 190, startY - YH, myf, sokei, lm, tm, spen, sbrush, g)
            startY = 45 + prngyoukankaku * 2
            .hyouLine(30, startY - YH, 190, startY - YH, myf, sokei, lm, tm, spen, sbrush, g)
            '資産の部

            startX = 45 + prngyoukankaku
            ' startX holds a y value here, the end of the first row. The divider at x=75 therefore
            ' starts below the heading row, while the divider at x=110 runs from the top edge.
            startY = 45 + prngyoukankaku * (maxprngyou + 1)
            .hyouLine(75, startX - YH, 75, startY - YH, myf, sokei, lm, tm, spen, sbrush, g)
            .hyouLine(110, 45 - YH, 110, startY - YH, myf, sokei, lm, tm, spen, sbrush, g)

        End With
    End Sub
    ''' <summary>
    ''' Public entry for the equity-changes page. It ignores its own a and row and hands the drawing
    ''' objects on to hendouprn.
    ''' </summary>
    Public Sub printhendata(a As Integer, row As Single,
                           lm As Single, tm As Single,
                           sfont As Font,
                           sdrawformat As StringFormat,
                           spen As Pen,
                           sbrush As SolidBrush, g As System.Drawing.Graphics)

        With Me.CsmDocument1
            ' The form-level prngyou is passed as the row argument. hendouwaku later resets it to
            ' 0.
            hendouprn(0, prngyou, lm, tm, sfont, sdrawformat, spen, sbrush, g)

        End With
    End Sub
#Region "変動計算書"
    ''' <summary>
    ''' Fills the equity-changes table. It first derives totals, then writes each of
    ''' hendoudata(1..110) at a grid cell chosen from its index, and finally calls hendouwaku to
    ''' draw the frame.
    ''' </summary>
    Private Sub hendouprn(ByVal a As Integer, ByVal row As Single,
                        ByVal lm As Single, ByVal tm As Single,
                        ByVal sfont As Font,
                        ByVal sdrawformat As StringFormat,
                        ByVal spen As Pen,
                        ByVal sbrush As SolidBrush, g As System.Drawing.Graphics)
        Dim h As Integer
        Dim wX1, wY1 As Single
        Dim i As Integer

        '******************************************************************
        ksnyusen.hendoudata(101) = ksnyusen.hendoudata(91) - ksnyusen.hendoudata(71) - ksnyusen.hendoudata(81)
        ' Like the line above, each slot 100+k becomes slot 90+k minus 70+k minus 80+k. For
        ' example, 1000 − 300 − 200 = 500. Slots 91–100 sit in the 純資産合計 column and 71–90 in the
        ' two columns before it, so these results are net assets less those two columns.
        ksnyusen.hendoudata(102) = ksnyusen.hendoudata(92) - ksnyusen.hendoudata(72) - ksnyusen.hendoudata(82)
        ksnyusen.hendoudata(103) = ksnyusen.hendoudata(93) - ksnyusen.hendoudata(73) - ksnyusen.hendoudata(83)
        ksnyusen.hendoudata(104) = ksnyusen.hendoudata(94) - ksnyusen.hendoudata(74) - ksnyusen.hendoudata(84)
        ksnyusen.hendoudata(105) = ksnyusen.hendoudata(95) - ksnyusen.hendoudata(75) - ksnyusen.hendoudata(85)
        ksnyusen.hendoudata(106) = ksnyusen.hendoudata(96) - ksnyusen.hendoudata(76) - ksnyusen.hendoudata(86)
        ksnyusen.hendoudata(107) = ksnyusen.hendoudata(97) - ksnyusen.hendoudata(77) - ksnyusen.hendoudata(87)
        ksnyusen.hendoudata(108) = ksnyusen.hendoudata(98) - ksnyusen.hendoudata(78) - ksnyusen.hendoudata(88)
        ksnyusen.hendoudata(109) = ksnyusen.hendoudata(99) - ksnyusen.hendoudata(79) - ksnyusen.hendoudata(89)
        ksnyusen.hendoudata(110) = ksnyusen.hendoudata(100) - ksnyusen.hendoudata(80) - ksnyusen.hendoudata(90)

        'データをセット
        With Me.CsmDocument1
            .setfont(sfont, 10, 0)
            .setsuumoji(1, sdrawformat)
            ' Groups of ten indices map to a column, and the position within a group maps to one
            ' of the ten rows.
            For i = 1 To 110
                Select Case i
                    ' Each X lies just left of a vertical line in hendouwaku: 82 before 84, 106
                    ' before 108, and so on to 274 before 276. Groups 11–20 and 21–30 share X 106,
                    ' and groups 61–70 and 101–110 share X 202.
                    Case 1 To 10
                        wX1 = 82
                    Case 11 To 20
                        wX1 = 106
                    Case 21 To 30
                        wX1 = 106
                    Case 31 To 40
                        wX1 = 130
                    Case 41 To 50
                        wX1 = 154
                    Case 51 To 60
                        wX1 = 178
                    Case 61 To 70
                        wX1 = 202
                    Case 71 To 80
                        wX1 = 226
                    Case 81 To 90
                        wX1 = 250
                    Case 91 To 100
                        wX1 = 274
                    Case 101 To 110
                        wX1 = 202
                End Select
                ' For position d (1–10) within a group, the base Y is 64 + 10d. Groups 11–20 and
                ' 61–70 use 61 + 10d, the upper half of a row split at 65 + 10d, and groups 21–30
                ' and 101–110 use 66 + 10d, the lower half. For example, i = 23 gives X 106 and Y
                ' 96.
                Select Case i
                    Case 1, 31, 41, 51, 71, 81, 91
                        wY1 = 74
                    Case 11, 61
                        wY1 = 71
                    Case 21, 101
                        wY1 = 76
                    Case 2, 32, 42, 52, 72, 82, 92
                        wY1 = 84
                    Case 12, 62
                        wY1 = 81
                    Case 22, 102
                        wY1 = 86
                    Case 3, 33, 43, 53, 73, 83, 93
                        wY1 = 94
                    Case 13, 63
                        wY1 = 91
                    Case 23, 103
                        wY1 = 96
                    Case 4, 34, 44, 54, 74, 84, 94
                        wY1 = 104
                    Case 14, 64
                        wY1 = 101
                    Case 24, 104
                        wY1 = 106
                    Case 5, 35, 45, 55, 75, 85, 95
                        wY1 = 114
                    Case 15, 65
                        wY1 = 111
                    Case 25, 105
                        wY1 = 116
                    Case 6, 36, 46, 56, 76, 86, 96
                        wY1 = 124
                    Case 16, 66
                        wY1 = 121
                    Case 26, 106
                        wY1 = 126
                    Case 7, 37, 47, 57, 77, 87, 97
                        wY1 = 134
                    Case 17, 67
                        wY1 = 131
                    Case 27, 107
                        wY1 = 136
                    Case 8, 38, 48, 58, 78, 88, 98
                        wY1 = 144
                    Case 18, 68
                        wY1 = 141
                    Case 28, 108
                        wY1 = 146
                    Case 9, 39, 49, 59, 79, 89, 99
                        wY1 = 154
                    Case 19, 69
                        wY1 = 151
                    Case 29, 109
                        wY1 = 156
                    Case 10, 40, 50, 60, 80, 90, 100
                        wY1 = 164
                    Case 20, 70
                        wY1 = 161
                    Case 30, 110
                        wY1 = 166
                End Select
                ' One unit is added to every Y. h is never assigned, so 0 is passed.
                .hyoujinum(wX1, wY1 + 1, ksnyusen.hendoudata(i), h, 12, lm, tm, sfont, sdrawformat, 0, g)
            Next
        End With
        ' The frame is drawn after the figures, and this call also resets prngyou.
        hendouwaku(1, prngyou, lm, tm, sfont, sdrawformat, spen, sbrush, g)
    End Sub
    ''' <summary>
    ''' Draws the grid, title, period line, company name, and column and row headings for the
    ''' equity-changes table. It uses fixed coordinates only; a and row are not read.
    ''' </summary>
    Private Sub hendouwaku(ByVal a As Integer, ByVal row As Single,
                          ByVal lm As Single, ByVal tm As Single,
                          ByVal sfont As Font,
                          ByVal sdrawformat As StringFormat,
                          ByVal spen As Pen,
                          ByVal sbrush As SolidBrush,
                          g As System.Drawing.Graphics)
        Dim moto As String
        Dim h As Integer
        Dim my, mm As String
        Dim myf As Integer
        Dim mye, mee, mey, mem, med As String
        Dim myStr As String
        Dim i, j, idx As Integer
        Dim myY As Single

        ' Clears the shared row counter for whatever prints next.
        prngyou = 0
        With Me.CsmDocument1
            ' The outer box spans x 20–276 and y 50–170. Every line below falls inside it.
            .hyouRectangle(20, 50, 276, 170, myf, h, lm, tm, spen, sbrush, g)

            ' Separates the narrow 20–27 strip, which holds the vertical 当期変動額 label, from the row
            ' labels over the change rows 80–160.
            .hyouLine(27, 80, 27, 160, myf, h, lm, tm, spen, sbrush, g)
            '縦線をセット
            .hyouLine(60, 50, 60, 170, myf, h, lm, tm, spen, sbrush, g)
            ' These lines start at y 60, below the 株主資本 band heading. The lines at 60 and 204–252
            ' start at the top edge 50.
            .hyouLine(84, 60, 84, 170, myf, h, lm, tm, spen, sbrush, g)
            .hyouLine(108, 60, 108, 170, myf, h, lm, tm, spen, sbrush, g)
            .hyouLine(132, 60, 132, 170, myf, h, lm, tm, spen, sbrush, g)
            ' Starts at 65, under the その他利益剰余金 heading, so it splits only 積立金 from 繰越利益剰余金.
            .hyouLine(156, 65, 156, 170, myf, h, lm, tm, spen, sbrush, g)
            .hyouLine(180, 60, 180, 170, myf, h, lm, tm, spen, sbrush, g)
            .hyouLine(204, 50, 204, 170, myf, h, lm, tm, spen, sbrush, g)
            .hyouLine(228, 50, 228, 170, myf, h, lm, tm, spen, sbrush, g)
            .hyouLine(252, 50, 252, 170, myf, h, lm, tm, spen, sbrush, g)


            myY = 60
            .hyouLine(60, myY, 228, myY, myf, h, lm, tm, spen, sbrush, g)
            myY = 70
            .hyouLine(20, myY, 276, myY, myf, h, lm, tm, spen, sbrush, g)
            myY = 80
            .hyouLine(20, myY, 276, myY, myf, h, lm, tm, spen, sbrush, g)
            '線をセット
            For i = 5 To 11
                ' i = 5 to 11 gives y 90 to 150. These lines start at x 27, leaving the
                ' vertical-label strip open.
                myY = 40 + i * 10
                .hyouLine(27, myY, 276, myY, myf, h, lm, tm, spen, sbrush, g)
            Next
            myY = 160
            .hyouLine(20, myY, 276, myY, myf, h, lm, tm, spen, sbrush, g)

            ' Underlines the two nested headings at y 65 over x 84–108 and 132–204.
            .hyouLine(84, 65, 108, 65, myf, h, lm, tm, spen, sbrush, g)
            .hyouLine(132, 65, 204, 65, myf, h, lm, tm, spen, sbrush, g)
            ' These short lines halve each row in the 84–108 column. The same split follows for
            ' 180–204, giving the upper and lower slots that hendouprn fills with Y offsets −3 and
            ' +2.
            For j = 1 To 10
                myY = 65 + j * 10
                .hyouLine(84, myY, 108, myY, myf, h, lm, tm, spen, sbrush, g)
            Next
            For idx = 1 To 10
                myY = 65 + idx * 10
                .hyouLine(180, myY, 204, myY, myf, h, lm, tm, spen, sbrush, g)
            Next

            .setfont(sfont, 14, 1)
            .setsuumoji(0, sdrawformat)
            myStr = " 株主資本等変動計算書 "
            .hyoujitext(120, 30, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            .setfont(sfont, 10, 0)
            .setsuumoji(0, sdrawformat)
            myStr = "(単位　円）"
            .hyoujitext(255, 45, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)

            ' Characters 1–2 of kaisihi are the year, padded to two digits, and 3–4 and 5–6 go
            ' into my and mm unpadded. For example, " 50401" gives "05", "04", "01".
            moto = Mid(kaidata.kaisihi, 1, 2)
            my = Mid(kaidata.kaisihi, 3, 2)
            mm = Mid(kaidata.kaisihi, 5, 2)
            moto = LTrim(moto)
            mye = "令和"
            If Len(moto) = 1 Then moto = "0" & moto

            mee = Mid(kaidata.kimatuhi, 1, 2)
            mem = Mid(kaidata.kimatuhi, 3, 2)
            med = Mid(kaidata.kimatuhi, 5, 2)
            mee = LTrim(mee)
            mey = "令和"
            If Len(mee) = 1 Then mee = "0" & mee
            myStr = "自. " & mye & moto & "年" & my & "月" & mm & "日" & "　  至. " & mey & mee & "年" & mem & "月" & med & "日"

            .hyoujitext(110, 40, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            .setfont(sfont, 10, 1)
            .setsuumoji(0, sdrawformat)
            myStr = Trim(kaidata.shogo)
            .hyoujitext(30, 41, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)

            .setfont(sfont, 8, 0)
            .setsuumoji(0, sdrawformat)
            myStr = "株主資本"
            ' Column headings are 8-point. Some are stacked at y 62 and 67 so that two names fit
            ' in one 24-wide column.
            .hyoujitext(110, 55, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "資本金"
            .hyoujitext(67, 65, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "資本準備金"
            .hyoujitext(88, 62, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "その他資本剰余金"
            .hyoujitext(85, 67, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "利益準備金"
            .hyoujitext(112, 65, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "その他利益剰余金"
            .hyoujitext(147, 62, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "積立金"
            .hyoujitext(138, 67, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "繰越利益剰余金"
            .hyoujitext(157, 67, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "自己株式"
            .hyoujitext(183, 62, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "株主資本合計"
            .hyoujitext(183, 67, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)

            myStr = "評価換算差額"
            .hyoujitext(208, 55, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "その他有価証券"
            .hyoujitext(207, 63, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "評価差額"
            .hyoujitext(207, 67, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "新株予約権"
            .hyoujitext(233, 60, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "純資産合計"
            .hyoujitext(256, 60, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)

            myStr = "項　目"
            .hyoujitext(35, 60, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "前期末残高"
            .hyoujitext(30, 75, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "新株の発行"
            .hyoujitext(30, 85, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "剰余金の配当"
            .hyoujitext(30, 95, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            ' This label is split over y 103 and 107 so that both lines fit in the 100–110 row.
            myStr = "剰余金の配当に伴う"
            .hyoujitext(30, 103, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "利益準備金の積立て"
            .hyoujitext(30, 107, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "当期純利益"
            .hyoujitext(30, 115, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "自己株式の取得"
            .hyoujitext(30, 125, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "自己株式の処分"
            .hyoujitext(30, 135, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
            myStr = "その他"
            .hyoujitext(30, 143, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)

            ' Shares the 140–150 row with その他 at y 143.
            myStr = "株主資本の変動額"
            .hyoujitext(30, 147, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)

            myStr = "株主資本以外の変動額"
            .hyoujitext(30, 155, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)

            myStr = "当期末残高"
            .hyoujitext(30, 165, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)

            myStr = "当期変動額"
            ' Format mode 2 is set before the font here, and hyoujitate writes the label inside
            ' the 20–27 strip.
            .setsuumoji(2, sdrawformat)
            .setfont(sfont, 8, 0)
            .hyoujitate(22, 100, myStr, myf, lm, tm, sfont, sdrawformat, 2, g)

        End With
    End Sub

    ''' <summary>
    ''' Builds the frame for the profit-and-loss family of pages. The title depends on a, and the
    ''' date line, rectangle and dividers are laid out the same way as in taisyakuwaku, with
    ''' different divider positions.
    ''' </summary>
    Private Sub sonekiwaku(ByVal a As Integer, ByVal row As Single,
                         ByVal lm As Single, ByVal tm As Single,
                         ByVal sfont As Font,
                         ByVal sdrawformat As StringFormat,
                         ByVal spen As Pen,
                         ByVal sbrush As SolidBrush, g As System.Drawing.Graphics)
        '損益計算書及び製造原価報告書
        Dim moto As String
        Dim h As Integer
        Dim YH As Single = 2
        Dim startX, startY As Single
        Dim my, mm As String
        Dim myf As Integer
        Dim mye, mee, mey, mem, med As String
        Dim myStr As String

        With Me.CsmDocument1
            .setfont(sfont, 16, 1)
            .setsuumoji(0, sdrawformat)
            ' Any a other than 1, 2 or 3 draws no title, but the rest of the page is still drawn.
            Select Case a
                Case 1
                    myStr = "  損　益　計　算　書  "
                    .hyoujitext(80, 25, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
                Case 2
                    myStr = "  販売費及び一般管理費  "
                    .hyoujitext(80, 25, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
                Case 3
                    ' gyousyu "3" (建設業) selects the construction cost title; every other value gets the
                    ' manufacturing cost title.
                    If kaidata.gyousyu = "3" Then
                        myStr = "  工 事 原 価 報 告 書  "
                        .hyoujitext(80, 25, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
                    Else
                        myStr = "  製 造 原 価 報 告 書  "
                        .hyoujitext(80, 25, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)
                    End If
            End Select

            .setfont(sfont, 10, 1)
            .setsuumoji(0, sdrawformat)
            myStr = Trim(kaidata.shogo)
            .hyoujitext(30, 35, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)

            .setfont(sfont, 10, 0)
            .setsuumoji(0, sdrawformat)
            ' The period start and end are parsed and padded exactly as in hendouwaku. Only the
            ' year parts are padded.
            moto = Mid(kaidata.kaisihi, 1, 2)
            my = Mid(kaidata.kaisihi, 3, 2)
            mm = Mid(kaidata.kaisihi, 5, 2)
            moto = LTrim(moto)
            mye = "令和"
            If Len(moto) = 1 Then moto = "0" & moto

            mee = Mid(kaidata.kimatuhi, 1, 2)
            mem = Mid(kaidata.kimatuhi, 3, 2)
            med = Mid(kaidata.kimatuhi, 5, 2)
            mee = LTrim(mee)
            mey = "令和"
            If Len(mee) = 1 Then mee = "0" & mee
            myStr = "自. " & mye & moto & "年" & my & "月" & mm & "日" & "　  至. " & mey & mee & "年" & mem & "月" & med & "日"

            .hyoujitext(70, 40, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)

            myStr = "(単位　円）"
            .hyoujitext(170, 40, myStr, myf, lm, tm, sfont, sdrawformat, 0, g)

            startY = 45 + prngyoukankaku * (maxprngyou + 1)
            .hyouRectangle(30, 45 - YH, 190, startY - YH, myf, h, lm, tm, spen, sbrush, g)
            startY = 45 + prngyoukankaku
            .hyouLine(30, startY - YH, 190, startY - YH, myf, h, lm, tm, spen, sbrush, g)

            ' startX again holds the y of the first row's end.
            startX = 45 + prngyoukankaku
            startY = 45 + prngyoukankaku * (maxprngyou + 1)

            ' The divider at x=120 runs the full height from the top edge. The one at x=155 starts
            ' below the heading row.
            .hyouLine(120, 45 - YH, 120, startY - YH, myf, h, lm, tm, spen, sbrush, g)
            .hyouLine(155, startX - YH, 155, startY - YH, myf, h, lm, tm, spen, sbrush, g)

        End With
    End Sub

#End Region
End Class
