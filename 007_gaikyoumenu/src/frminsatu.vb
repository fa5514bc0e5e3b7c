' Prints the two sides of a form from figures held in shared state, each side drawn over a scanned
' background bitmap. The side to print is picked by setting insatuban before a print or a preview.
' CsmDocument1_PrintPage then draws one page, calling omoteprintdata for side 1 or uraprintdata
' for side 2. Both routines read lookup tables (kamoku, kamokuzan) and records (kaidata,
' gaikyoudata) that must already be filled. They also overwrite shared fields such as tate, yoko,
' flag, senkamoku, kode1 and kode2. Most amounts are printed in thousands.
Imports CsmCtl.Micros.Dotnet.DescriptionAttributes
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
''' <summary>
''' Form with print and preview buttons for the two sides. It coordinates drawing through
''' CsmDocument1's helper methods.
''' </summary>
Public Class frminsatu

    ''' <summary>
    ''' Draws d right-aligned, one character at a time, from the last character backwards. The last
    ''' character lands at x and each earlier one 5 units further left. For example, "123" puts 3 at
    ''' x, 2 at x-5 and 1 at x-10. An empty string draws nothing.
    ''' </summary>
    Sub OCRhyoujitext(ByVal x As Single, ByVal y As Single, ByVal d As String, ByVal lm As Single, ByVal tcolor As Integer, ByVal tm As Single, ByVal sfont As Font, ByVal sdrawformat As StringFormat, ByVal kankaku As Integer, ByVal g As System.Drawing.Graphics)
        Dim moji As String
        Dim i, j As Integer
        With CsmDocument1
            j = Len(d)
            For i = j To 1 Step -1
                moji = Mid(d, i, 1)
                ' (j - i) counts how many characters sit to the right of the current one, so it
                ' gives the leftward shift.
                Call .hyoujitext((x - (j - i) * 5), y, moji, tcolor, lm, tm, sfont, sdrawformat, 0, g)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Fills side 1. It prints the header text and two six-character codes split into pairs. It
    ''' then prints a grid of account-range totals in thousands, and fills the rows skipped by the
    ''' grid with totals read after sonekikeisan and kesankeisan.
    ''' </summary>
    Sub omoteprintdata(ByVal a As Integer, ByVal row As Single, ByVal lm As Single, ByVal tm As Single, ByVal sfont As Font, ByVal sdrawformat As StringFormat, ByVal spen As System.Drawing.Pen, ByVal sbrush As SolidBrush, ByVal g As System.Drawing.Graphics)
        Dim data As String
        Dim gcode As Long
        Dim col As Double
        Dim col2 As Double
        Dim tcolor, i2, ba As Integer
        Dim dbeda, dedaw, dedaf As String
        Dim b, h, h1, h2 As Integer
        Dim cd As Long
        Dim kcd As Long
        Dim si As Long
        With CsmDocument1
            Call .setfont(sfont, 10, 0, 0, 0)
            Call .setsuumoji(1, sdrawformat)

            '表
            tate = 0
            ' Shared offsets that every position below adds. yoko shifts the whole side 9 units
            ' left.
            yoko = -9.0
            '屋号
            data = gaikyoudata.yagou
            Call .hyoujitext(50 + yoko, 28 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)
            data = kaidata.shogo
            Call .hyoujitext(40 + yoko, 38 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)
            data = kaidata.kaisihi
            data = Trim(data)
            ' A five-character value is zero-padded to six so that the three Mid calls always
            ' split at the same places. For example, "50331" becomes "050331" and prints as 05, 03
            ' and 31.
            If Len(data) = 5 Then
                data = "0" & data
            End If
            dbeda = Mid(data, 1, 2)
            dedaw = Mid(data, 3, 2)
            dedaf = Mid(data, 5, 2)

            data = dbeda
            Call OCRhyoujitext(132 + yoko, 33 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)
            data = dedaw
            Call OCRhyoujitext(147 + yoko, 33 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)
            data = dedaf
            Call OCRhyoujitext(162 + yoko, 33 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

            data = kaidata.kimatuhi
            data = Trim(data)
            If Len(data) = 5 Then
                data = "0" & data
            End If
            dbeda = Mid(data, 1, 2)
            dedaw = Mid(data, 3, 2)
            dedaf = Mid(data, 5, 2)

            data = dbeda
            Call OCRhyoujitext(132 + yoko, 39 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)
            data = dedaw
            Call OCRhyoujitext(147 + yoko, 39 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)
            data = dedaf
            Call OCRhyoujitext(162 + yoko, 39 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

            ''売上（収入）金額
            col = 0
            b = 0

            ' Entries 1 to 45 form 15 groups of three. Each entry is a from/to pair of account
            ' codes, and the group's summed range goes into one printed cell.
            i2 = 1
            Do
                b = b + 1
                flag = 0
                h = 1
                Do
                    ' Linear scan of all 216 kamoku entries. If no entry matches, kode1 is set to
                    ' 0 and the range is skipped.
                    If gaikamoku1(i2).kamokucode = kamoku(h).kamokucode Then '科目コードで検索
                        senkamoku = kamoku(h)
                        flag = 1
                        Exit Do
                    End If
                    h = h + 1
                Loop Until h > 216 '科目コードマスターの数
                If flag = 1 Then
                    kode1 = senkamoku.kamokuno
                Else
                    kode1 = 0
                End If
                flag = 0
                h = 1
                Do
                    If gaikamoku2(i2).kamokucode = kamoku(h).kamokucode Then '科目コードで検索
                        senkamoku = kamoku(h)
                        flag = 1
                        Exit Do
                    End If
                    h = h + 1
                Loop Until h > 216 '科目コードマスターの数
                If flag = 1 Then
                    kode2 = senkamoku.kamokuno
                Else
                    kode2 = 0
                End If

                ' If either end of the range is not found, nothing is added, but the entry still
                ' counts toward its group of three.
                If kode1 = 0 Or kode2 = 0 Then

                Else

                    ' Adds the kingaku of kamokuzan slot 13 for every account number from kode1 to
                    ' kode2 inclusive. If kode1 > kode2, the loop runs zero times.
                    For h1 = kode1 To kode2
                        toukamokuzan = kamokuzan(13, h1)
                        cd = cd + toukamokuzan.kingaku
                    Next
                End If


                ' On every third entry, the group sum is printed and cd is cleared.
                If b = 3 Then
                    b = 0
                    If col2 = 0 Then
                        ' The row cursor skips certain rows. With col2 = 0 it runs 1, 2, 4 to 10,
                        ' 12 to 16, then 18. Rows 3, 11 and 17 stay free for the totals drawn
                        ' after the loop, and row 18 is drawn later, not here.
                        Select Case col
                            Case 2, 10, 16
                                col = col + 2
                            Case Else
                                col = col + 1
                        End Select
                    Else
                        Select Case col
                            Case 0, 10
                                col = col + 2
                            Case Else
                                col = col + 1
                        End Select
                    End If


                    ' Integer division truncates toward zero. For example, 12,345,678 prints as
                    ' 12345 and -1,500 prints as -1.
                    si = cd \ 1000
                    ' Only the left column's row 8 is printed with its sign flipped.
                    If col2 = 0 And col = 8 Then
                        si = -si
                    End If
                    data = Trim(Str(si))

                    ' Row 18 is left for the value drawn after sonekikeisan.
                    If col = 18 Then
                    Else
                        Call OCRhyoujitext(106 + yoko + col2, 160 + tate + col * 6.35, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)
                    End If
                    ' The 14th group ends at entry 42 and lands on row 16. Its text is also copied
                    ' to Label2.
                    If i2 = 42 Then
                        Label2.Text = data
                    End If
                    cd = 0

                End If
                If i2 = 1 Then kcd = si
                i2 = i2 + 1
            Loop Until i2 > 45
            ' The totals below are read after this call, so it must run before they are printed.
            Call sonekikeisan()
            si = uriagegenka \ 1000
            data = Trim(Str(si))
            ' 19.05 is 3 × 6.35, so this fills row 3, which the grid skipped.
            Call OCRhyoujitext(106 + yoko, 160 + tate + 19.05, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)
            kcd = uriagegoukei \ 1000
            ' Both values are truncated to thousands before subtracting. The result can therefore
            ' differ by 1 from truncating the unrounded difference.
            si = kcd - si
            data = Trim(Str(si))
            ' The offsets 69.85, 107.95 and 114.3 are rows 11, 17 and 18 of the same 6.35 grid.
            Call OCRhyoujitext(106 + yoko, 160 + tate + 69.85, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)
            si = eigyourieki \ 1000
            data = Trim(Str(si))
            Call OCRhyoujitext(106 + yoko, 160 + tate + 107.95, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)
            si = tokuriekigoukei \ 1000
            data = Trim(Str(si))
            Call OCRhyoujitext(106 + yoko, 160 + tate + 114.3, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

            si = tokusonsitugoukei \ 1000
            data = Trim(Str(si))
            ' The right column (x 195 + yoko) takes rows 1 and 2 from these two totals.
            Call OCRhyoujitext(195 + yoko, 160 + tate + 6.35, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)
            si = maetoukirieki \ 1000
            data = Trim(Str(si))
            Call OCRhyoujitext(195 + yoko, 160 + tate + 12.7, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

            col = 0

            ' A nonzero col2 shifts the expense cells 86 units right. This puts them in the same x
            ' as the 195 + yoko column. It also selects the other row-skip pattern.
            col2 = 86

            '費用の部
            i2 = 46
            ' b is not reset here. It is already 0 because 45 entries fill exactly 15 groups.
            Do
                b = b + 1
                flag = 0
                h = 1
                Do
                    If gaikamoku1(i2).kamokucode = kamoku(h).kamokucode Then '科目コードで検索
                        senkamoku = kamoku(h)
                        flag = 1
                        Exit Do
                    End If
                    h = h + 1
                Loop Until h > 216 '科目コードマスターの数
                If flag = 1 Then
                    kode1 = senkamoku.kamokuno
                Else
                    kode1 = 0
                End If
                flag = 0
                h = 1
                Do
                    If gaikamoku2(i2).kamokucode = kamoku(h).kamokucode Then '科目コードで検索
                        senkamoku = kamoku(h)
                        flag = 1
                        Exit Do
                    End If
                    h = h + 1
                Loop Until h > 216 '科目コードマスターの数
                If flag = 1 Then
                    kode2 = senkamoku.kamokuno
                Else
                    kode2 = 0
                End If

                If kode1 = 0 Or kode2 = 0 Then

                Else


                    ' The sum reads toukamokuzan.kingaku right after this call, with period
                    ' argument 13 for each account number h1.
                    For h1 = kode1 To kode2
                        teigigurafu.gurahukamokunyusen(1, h1, 13)
                        cd = cd + toukamokuzan.kingaku
                    Next
                End If

                If b = 3 Then
                    b = 0

                    ' With col2 = 86, the rows for 13 groups run 2 to 10, then 12 to 15. Rows 1
                    ' and 11 are left out.
                    If col2 = 0 Then
                        Select Case col
                            Case 2, 10, 16
                                col = col + 2
                            Case Else
                                col = col + 1
                        End Select
                    Else
                        Select Case col
                            Case 0, 10
                                col = col + 2
                            Case Else
                                col = col + 1
                        End Select
                    End If

                    si = cd \ 1000
                    If col2 = 0 And col = 8 Then
                        si = -si
                    End If

                    data = Trim(Str(si))
                    ' Expense cells use a base y of 172.5, not 160, so the rows here do not line
                    ' up one-for-one with the 160-based totals.
                    Call OCRhyoujitext(109 + yoko + col2, 172.5 + tate + col * 6.35, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)
                    cd = 0
                End If

                i2 = i2 + 1
            Loop Until i2 > 84
            ' The karigoukei4 and kasigoukei1 totals are read after this call with period 13.
            Call kesankeisan(13)
            si = karigoukei4 \ 1000
            gcode = si
            data = Trim(Str(si))
            Call OCRhyoujitext(195 + yoko, 160 + tate + 19.05, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

            si = kasigoukei1 \ 1000
            data = Trim(Str(si))
            Call OCRhyoujitext(195 + yoko, 160 + tate + 82.55, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

            ' Prints the difference of the two truncated thousands values on row 18 of the right
            ' column.
            si = gcode - si
            data = Trim(Str(si))

            Call OCRhyoujitext(195 + yoko, 160 + tate + 114.3, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

            si = gaikyoudata.keiuriage \ 1000
            data = Trim(Str(si))
            Call OCRhyoujitext(195 + yoko, 141 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

            ' daikin1 to daikin7 fill a small grid near the bottom of the sheet. They use two rows
            ' (y 280 and 287) across four x positions.
            si = gaikyoudata.daikin1 \ 1000
            data = Trim(Str(si))
            Call OCRhyoujitext(58 + yoko, 287 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

            si = gaikyoudata.daikin2 \ 1000
            data = Trim(Str(si))
            Call OCRhyoujitext(104 + yoko, 280 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

            si = gaikyoudata.daikin3 \ 1000
            data = Trim(Str(si))
            Call OCRhyoujitext(104 + yoko, 287 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

            si = gaikyoudata.daikin4 \ 1000
            data = Trim(Str(si))
            Call OCRhyoujitext(149 + yoko, 280 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

            si = gaikyoudata.daikin5 \ 1000
            data = Trim(Str(si))
            Call OCRhyoujitext(149 + yoko, 287 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

            si = gaikyoudata.daikin6 \ 1000
            data = Trim(Str(si))
            Call OCRhyoujitext(195 + yoko, 280 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

            si = gaikyoudata.daikin7 \ 1000
            data = Trim(Str(si))
            Call OCRhyoujitext(195 + yoko, 287 + tate, data, tcolor, lm, tm, sfont, sdrawformat, 0, g)

        End With
    End Sub
    ''' <summary>
    ''' Fills side 2. It prints monthly-style columns, each totalling three account ranges across 13
    ''' period slots. It also prints a column of cycle labels and two columns of 12 counts with
    ''' their totals. The parameter a is reused as the period counter.
    ''' </summary>
    Sub uraprintdata(ByVal a As Integer, ByVal row As Single, ByVal lm As Single, ByVal tm As Single, ByVal sfont As Font, ByVal sdrawformat As StringFormat, ByVal spen As System.Drawing.Pen, ByVal sbrush As SolidBrush, ByVal g As System.Drawing.Graphics)
        Dim delta, i2, hi, i, j As Integer

        Dim gkuNo As Integer
        Dim data As Long
        Dim col, cd As Long
        Dim tcol As Integer
        With CsmDocument1
            Call .setfont(sfont, 10, 0, 0, 0)
            Call .setsuumoji(1, sdrawformat)


            '表
            tate = 6
            ' Side 2 uses its own offsets, which overwrite the shared ones set by side 1.
            yoko = 0.0
            gkuNo = 0
            hi = 0

            ' The 13 accumulator slots for the current and prior figures must start at zero,
            ' because each group adds into them.
            For i = 1 To 13
                teigigurafu.toudata(i) = 0
                teigigurafu.zendata(i) = 0
            Next
            '月別
            i2 = 1
            ' Entries 1 to 24 make 8 groups of three. Each group becomes one printed column,
            ' numbered by gkuNo.
            Do
                hi = hi + 1

                flag = 0
                i = 1
                Do
                    ' Codes are compared as numbers through Val, so leading zeros or spaces in
                    ' kamokucode do not prevent a match.
                    If gaitukibetu1(i2).kamokucode = Val(kamoku(i).kamokucode) Then '科目コードで検索
                        senkamoku = kamoku(i)
                        flag = 1
                        Exit Do
                    End If
                    i = i + 1
                Loop Until i > 216 '科目コードマスターの数
                If flag = 1 Then
                    kode1 = senkamoku.kamokuno
                Else
                    kode1 = 0
                End If
                flag = 0
                i = 1
                Do
                    If gaitukibetu2(i2).kamokucode = Val(kamoku(i).kamokucode) Then '科目コードで検索
                        senkamoku = kamoku(i)
                        flag = 1
                        Exit Do
                    End If
                    i = i + 1
                Loop Until i > 216 '科目コードマスターの数
                If flag = 1 Then
                    kode2 = senkamoku.kamokuno
                Else
                    kode2 = 0
                End If

                If kode1 = 0 Or kode2 = 0 Then
                Else

                    ' The code reads characters 3 and 4 of kimatuhi and kaisihi directly, so both
                    ' must already be in the six-character form. delta is the value after which
                    ' the cycle stops. For example, with kimatuhi "03" and kaisihi "04", 3 + 1 = 4
                    ' gives delta = 3.
                    If Val(Mid(kaidata.kimatuhi, 3, 2)) + 1 = Val(Mid(kaidata.kaisihi, 3, 2)) Then

                        delta = Val(Mid(kaidata.kimatuhi, 3, 2))

                    Else
                        ' Otherwise delta is kaisihi's value minus 1, with 0 wrapping to 12. For
                        ' example, kaisihi "01" gives delta = 12.
                        delta = Val(Mid(kaidata.kaisihi, 3, 2)) - 1

                        If delta = 0 Then delta = 12

                    End If

                    For j = kode1 To kode2

                        ' The starting slot is the value after kimatuhi's when kisuu = 1,
                        ' otherwise kaisihi's. A start of 13 wraps to 1.
                        If kaidata.kisuu = 1 Then
                            a = Val(Mid(kaidata.kimatuhi, 3, 2)) + 1
                        Else
                            a = Val(Mid(kaidata.kaisihi, 3, 2))

                        End If

                        If a = 13 Then a = 1
                        '1年目はカット 始まりより前の数値をはじく

                        For i = 1 To 13
                            ' Calls gurahukamokunyusen for side 1 and side 2 at slot a. The
                            ' zenkamokuzan and toukamokuzan fields are read just after these
                            ' calls.
                            teigigurafu.gurahukamokunyusen(1, j, a)


                            teigigurafu.gurahukamokunyusen(2, j, a)


                            ' For account numbers in these ranges, the amount is karitukikei minus
                            ' kasitukikei. For all others the sign is reversed.
                            Select Case j
                                Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                                    teigigurafu.zendata(i) = teigigurafu.zendata(i) + zenkamokuzan.karitukikei - zenkamokuzan.kasitukikei
                                    teigigurafu.toudata(i) = teigigurafu.toudata(i) + toukamokuzan.karitukikei - toukamokuzan.kasitukikei

                                Case Else

                                    teigigurafu.zendata(i) = teigigurafu.zendata(i) + zenkamokuzan.kasitukikei - zenkamokuzan.karitukikei
                                    teigigurafu.toudata(i) = teigigurafu.toudata(i) + toukamokuzan.kasitukikei - toukamokuzan.karitukikei
                            End Select
                            ' Advances the slot. The order of the cases matters. Reaching delta
                            ' jumps to 13 before the wrap rule for 12 is tested, and slot 13 ends
                            ' the loop. For example, starting at 4 with delta 3, slots 1 to 13 get
                            ' 4 to 12, 1 to 3, then 13.
                            Select Case a
                                Case 13
                                    Exit For
                                Case delta

                                    a = 13
                                Case 12
                                    a = 1

                                Case Else
                                    a = a + 1
                            End Select

                        Next
                    Next
                End If

                ' When three entries have been added, the column is printed and the accumulators
                ' are cleared.
                If hi = 3 Then
                    gkuNo = gkuNo + 1
                    hi = 0

                    ' Slot 13 is folded into slot 12 first. Slot 13 then becomes the sum of 1 to
                    ' 12, so its amount is counted once.
                    teigigurafu.zendata(12) = teigigurafu.zendata(12) + teigigurafu.zendata(13)
                    teigigurafu.toudata(12) = teigigurafu.toudata(12) + teigigurafu.toudata(13)
                    teigigurafu.toudata(13) = 0
                    teigigurafu.zendata(13) = 0
                    cd = 0
                    For i = 1 To 12
                        teigigurafu.toudata(13) = teigigurafu.toudata(13) + teigigurafu.toudata(i)
                        teigigurafu.zendata(13) = teigigurafu.zendata(13) + teigigurafu.zendata(i)

                    Next
                    ' Int floors, so the total in thousands rounds toward negative infinity.
                    teigigurafu.toudata(13) = Int(teigigurafu.toudata(13) / 1000)
                    For i = 1 To 12

                        ' Each row is rounded half-up to thousands. Row 12 then absorbs the
                        ' difference so the printed rows sum exactly to the printed total. For
                        ' example, rows of 1,600, 1,600 and zeros give a total of 3 but rounded
                        ' rows of 2 + 2. Row 12 then prints 0 + (3 − 4) = −1.
                        col = Int((teigigurafu.toudata(i) + 500) / 1000)
                        cd = cd + col
                        If i = 12 Then
                            col = col + (teigigurafu.toudata(13) - cd)
                        End If
                        Call .hyoujinum(25 + yoko + gkuNo * 20, 174 + tate + i * 6.3, col, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
                    Next
                    i = 13
                    col = teigigurafu.toudata(i)

                    Call .hyoujinum(25 + yoko + gkuNo * 20, 174 + tate + i * 6.3, col, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)

                    i = 14
                    ' The prior-side total in row 14 is shown with \ 1000 and is not balanced
                    ' against any rows.
                    col = teigigurafu.zendata(13) \ 1000
                    Call .hyoujinum(25 + yoko + gkuNo * 20, 174 + tate + i * 6.3, col, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)

                    ' Clears the accumulators so the next group of three starts from zero.
                    For i = 1 To 13
                        teigigurafu.toudata(i) = 0
                        teigigurafu.zendata(i) = 0
                    Next

                End If

                i2 = i2 + 1
            Loop Until i2 > 24

            ' Prints the cycle labels down the left edge, using the same starting value as the
            ' period loop.
            If kaidata.kisuu = 1 Then
                col = Val(Mid(kaidata.kimatuhi, 3, 2)) + 1
            Else

                col = Val(Mid(kaidata.kaisihi, 3, 2))


            End If
            If col = 13 Then col = 1


            For i = 1 To 12
                Call .hyoujinum(23 + yoko, 173.1 + tate + i * 6.3, col, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
                ' The labels stop after printing kimatuhi's value. A cycle of 12 entries fills all
                ' 12 rows. For example, start 4 and end 3 prints 4 to 12, then 1, 2 and 3.
                Select Case col
                    Case Val(Mid(kaidata.kimatuhi, 3, 2))
                        Exit For
                    Case 12
                        col = 1
                    Case Else
                        col = col + 1
                End Select
            Next

            ''取引件数
            cd = 0
            ' Rows 1 to 12 print toriflag1 to toriflag12. cd collects their sum for row 13, and
            ' row 14 shows nyukingaku.
            i = 1

            cd = cd + gaikyoudata.toriflag1
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.toriflag1, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 2
            cd = cd + gaikyoudata.toriflag2
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.toriflag2, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 3
            cd = cd + gaikyoudata.toriflag3
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.toriflag3, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 4
            cd = cd + gaikyoudata.toriflag4
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.toriflag4, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 5
            cd = cd + gaikyoudata.toriflag5
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.toriflag5, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 6
            cd = cd + gaikyoudata.toriflag6
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.toriflag6, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 7
            cd = cd + gaikyoudata.toriflag7
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.toriflag7, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 8
            cd = cd + gaikyoudata.toriflag8
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.toriflag8, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 9
            cd = cd + gaikyoudata.toriflag9
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.toriflag9, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 10
            cd = cd + gaikyoudata.toriflag10
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.toriflag10, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 11
            cd = cd + gaikyoudata.toriflag11
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.toriflag11, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 12
            cd = cd + gaikyoudata.toriflag12
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.toriflag12, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 13
            col = cd
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, col, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 14
            col = gaikyoudata.nyukingaku
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, col, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)

            ''役員個数
            cd = 0
            ' The second count column sits 22 units to the right of the first.
            yoko = yoko + 22.0
            i = 1

            cd = cd + gaikyoudata.yakusuu1
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.yakusuu1, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 2
            cd = cd + gaikyoudata.yakusuu2
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.yakusuu2, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 3
            cd = cd + gaikyoudata.yakusuu3
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.yakusuu3, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 4
            cd = cd + gaikyoudata.yakusuu4
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.yakusuu4, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 5
            cd = cd + gaikyoudata.yakusuu5
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.yakusuu5, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 6
            cd = cd + gaikyoudata.yakusuu6
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.yakusuu6, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 7
            cd = cd + gaikyoudata.yakusuu7
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.yakusuu7, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 8
            cd = cd + gaikyoudata.yakusuu8
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.yakusuu8, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 9
            cd = cd + gaikyoudata.yakusuu9
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.yakusuu9, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 10
            cd = cd + gaikyoudata.yakusuu10
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.yakusuu10, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 11
            cd = cd + gaikyoudata.yakusuu11
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.yakusuu11, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 12
            cd = cd + gaikyoudata.yakusuu12
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, gaikyoudata.yakusuu12, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 13

            col = cd
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, col, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)
            i = 14
            ' Row 14 shows yakusuu13 on its own. It is not part of the row-13 sum.
            col = gaikyoudata.yakusuu13
            Call .hyoujinum(169.0 + yoko, 174 + tate + i * 6.3, col, tcol, 12, lm, tm, sfont, sdrawformat, 0, g)

        End With
    End Sub

    ''' <summary>
    ''' Draws exactly one page per print or preview. The page depends on insatuban: 1 for side 1, 2
    ''' for side 2, and any other value leaves only an empty page.
    ''' </summary>
    Private Sub CsmDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles CsmDocument1.PrintPage


        Dim line As Integer
        Dim ba As Integer
        Dim g As Graphics = e.Graphics
        '用紙関連
        Dim pwid, phei As Integer
        Dim pkind As Integer


        '印刷関連
        Dim sdrawformat As New StringFormat
        ' Thin 0.25 pen and green brush are passed through to the page routines. All four drawing
        ' objects are disposed at the end.
        Dim linew As Single = 0.25
        Dim sfont As Font
        Dim spen As New System.Drawing.Pen(Color.Black, linew)
        Dim sbrush As New SolidBrush(Color.Green)
        Dim startx, starty, r, cut, sp As Integer
        Dim movx, genmovx, movy As Single

        '初期設定
        Dim sfontsize As Integer = 10
        ' The font name is passed as given. If the font is not installed, GDI+ substitutes another
        ' font.
        sfont = New Font("ＭＳ Ｐ明朝", sfontsize, FontStyle.Regular)
        Dim sFontStyle As Integer = 0
        Dim tigai As Integer = 0
        Dim rakkan As Integer = 0
        With CsmDocument1
            '基本設定
            Call .kihonsettei(movx, movy, g)

            '書式設定
            Call .setfont(sfont, sfontsize, sFontStyle, tigai, rakkan)

            pkind = 2


            ' insatuban is set by the print and preview buttons before the PrintPage event fires.
            Select Case insatuban
                Case 1

                    Dim img As System.Drawing.Image
                    ' The bitmap is loaded by relative path, so it is resolved against the current
                    ' directory. FromFile throws if the file is not there. The image is disposed
                    ' right after drawing so the file is not left locked.
                    img = System.Drawing.Image.FromFile("法人概況-新-1.bmp")
                    g.DrawImage(img, -7, -5)
                    img.Dispose()

                    Call omoteprintdata(1, prngyou, movx, movy, sfont, sdrawformat, spen, sbrush, g)

                Case 2

                    Dim img As System.Drawing.Image
                    img = System.Drawing.Image.FromFile("法人概況-新-2.bmp")
                    g.DrawImage(img, -5, -2)
                    img.Dispose()

                    Call uraprintdata(1, prngyou, movx, movy, sfont, sdrawformat, spen, sbrush, g)


            End Select

            ' Setting this to False stops the document after this single page.
            e.HasMorePages = False

        End With

        sdrawformat.Dispose()
        spen.Dispose()
        sbrush.Dispose()
        sfont.Dispose()

    End Sub

    ''' <summary>
    ''' Handles both print buttons. The number left after removing "Button" from the sender's name
    ''' becomes insatuban. Button1 therefore prints side 1 and Button2 side 2, and renaming either
    ''' button changes which side it prints.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button1.Click
        Dim btn As Button = CType(sender, Button)

        Dim ss As String = btn.Name.Replace("Button", "")
        ss = Trim(ss)

        insatuban = Val(ss)



        With CsmDocument1
            .DefaultPageSettings.Landscape = False

        End With
        With PrintDialog1

            ' A fresh PrinterSettings each time means the dialog opens on the default printer, not
            ' the last one chosen.
            .PrinterSettings = New System.Drawing.Printing.PrinterSettings()

            Dim dlg As DialogResult = .ShowDialog()
            If dlg = DialogResult.OK Then
                '印刷を実行する
                CsmDocument1.PrinterSettings.PrinterName = .PrinterSettings.PrinterName
                ' Only the printer name is copied across before Print, which raises PrintPage.
                Call CsmDocument1.Print()
            End If
        End With
        Button3.Focus()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' After closing, the menu form is shown again through its default instance.
        Me.Close()

        Me.Dispose()

        frmgaikyoumenu.Visible = True

    End Sub
    Private Sub frminsatu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ''開く
        Dim myProcessName As String = Process.GetCurrentProcess.ProcessName
        ' The list returned includes this process itself. An upper bound above 0 therefore means
        ' at least one other copy is running, and End then stops the whole application.
        Dim anotherProc() As Process = Process.GetProcessesByName( _
                                           myProcessName)
        If UBound(anotherProc) > 0 Then
            '既に起動していれば終了する
            Me.Close()
            Me.Dispose()
            End
        End If

        Dim g As System.Drawing.Size
        g = Me.ClientSize
        ' The client size is recorded before and after maximising. kakudai receives both pairs of
        ' sizes.
        maeheight = g.Height

        maewidth = g.Width

        Me.WindowState = FormWindowState.Maximized

        g = Me.ClientSize
        goheight = g.Height
        gowidth = g.Width
        Me.Height = goheight
        Me.Width = gowidth
        Call kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Previews side 1. The preview dialog raises PrintPage with insatuban already set.
        insatuban = 1
        With CsmDocument1
            .DefaultPageSettings.Landscape = False

        End With

        PrintPreviewDialog1.Document = CsmDocument1
        PrintPreviewDialog1.ShowDialog()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Previews side 2 in the same way.
        insatuban = 2
        With CsmDocument1
            .DefaultPageSettings.Landscape = False

        End With

        PrintPreviewDialog1.Document = CsmDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub
End Class
