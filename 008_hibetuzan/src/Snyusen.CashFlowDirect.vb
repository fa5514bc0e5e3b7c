' Builds a direct-method cash flow statement into the 45-slot cashkoumoku table from per-account
' balance files stored as fixed-length random-access records. betucashnyusen first clears the
' output and the 216-row cashkamokudata working table. It then takes opening amounts from file 0,
' adds up debit and credit totals over files 1 to 13, and takes closing amounts from file 13. Rows
' that cashkamokuhen maps onto another row are folded into that row before any line item is
' computed. Each line item scans cashkamokuhen for entries whose senkamokuno falls in fixed code
' ranges, and adds or subtracts a closing amount, a period change, or a debit or credit total.
' Subtotals and the final balances reuse earlier items, so the item blocks must run in their
' present order.
Imports System.IO
Partial Module Snyusen

    ''' <summary>
    ''' Works entirely on module-level state and returns nothing. It reads cashkamokuhen for the row
    ''' mapping and the codes, and uses the dummykamokuzan record buffer. It writes cashkamokudata
    ''' and cashkoumoku. cashkamokuhen must be filled before the call, because the initial row
    ''' setup, the merge and every line item read it.
    ''' </summary>
    Public Sub betucashnyusen(ByVal a As Integer)
        Dim rfname As String
        Dim syoriflag As Integer
        Dim sr As StreamReader = Nothing
        Dim rhandle As Integer
        Dim kamokueda As Integer
        Dim j, k As Integer

        DriveRoot = "c:"
        rhandle = FreeFile()
        ' All fourteen input files sit in one folder under DriveRoot. Sname is shared state and is
        ' reset to that folder on every call.
        Sname = DriveRoot & "\kosumodum"
        ' Clears all 45 line items. Slots 5 to 20, which this routine never assigns, therefore
        ' read as an empty name with a zero amount.
        For j = 1 To 45
            cashkoumoku(j).mei = ""
            cashkoumoku(j).kingaku = 0
        Next j

        ' Each working row starts at zero and takes its target row number from the mapping. The
        ' merge step below depends on kamokuno being set here before any figures arrive.
        For j = 1 To 216
            cashkamokudata(j).kakunin = 0
            cashkamokudata(j).kamokuno = cashkamokuhen(j).kamokuno
            cashkamokudata(j).kisyukingaku = 0
            cashkamokudata(j).karitukikei = 0
            cashkamokudata(j).kasitukikei = 0
            cashkamokudata(j).kimatukingaku = 0
        Next j


        syoriflag = 0
        ' Str puts a leading space before a non-negative number, so Trim is needed. Example:
        ' syoriflag 0 gives toukamozan0.dum rather than toukamozan 0.dum.
        rfname = Sname & "\toukamozan" & Trim(Str(syoriflag)) & ".dum"
        ' The record length equals the structure length, so record j of every file lines up with
        ' working row j. File number 1 is reused by each pass, so it must be closed before the
        ' next FileOpen.
        FileOpen(1, rfname, OpenMode.Random, , , Len(dummykamokuzan))

        For j = 1 To 216
            dummykamokuzan.kakunin = 0
            dummykamokuzan.kamokuno = 0
            dummykamokuzan.hojono = 0
            dummykamokuzan.karitukikei = 0
            dummykamokuzan.kasitukikei = 0
            dummykamokuzan.kingaku = 0
            ' Reads record j (1-based) into the shared buffer. Only its kingaku is kept here, as
            ' row j's opening amount.
            FileGet(1, dummykamokuzan, j)

            cashkamokudata(j).kisyukingaku = dummykamokuzan.kingaku

        Next j

        FileClose(1)


        ' Debit and credit totals are sums over files 1 to 13. File 0 supplies only the opening
        ' amount and adds nothing to them. Example: debits of 10 in file 1 and 5 in file 13, and
        ' none elsewhere, leave karitukikei at 15.
        For syoriflag = 1 To 13

            rfname = Sname & "\toukamozan" & Trim(Str(syoriflag)) & ".dum"

            FileOpen(1, rfname, OpenMode.Random, , , Len(dummykamokuzan))
            For j = 1 To 216
                dummykamokuzan.kakunin = 0
                dummykamokuzan.kamokuno = 0
                dummykamokuzan.hojono = 0
                dummykamokuzan.karitukikei = 0
                dummykamokuzan.kasitukikei = 0
                dummykamokuzan.kingaku = 0
                FileGet(1, dummykamokuzan, j)

                cashkamokudata(j).karitukikei = cashkamokudata(j).karitukikei + dummykamokuzan.karitukikei
                cashkamokudata(j).kasitukikei = cashkamokudata(j).kasitukikei + dummykamokuzan.kasitukikei

            Next j
            FileClose(1)

        Next syoriflag

        ' File 13 is opened a second time, now for its kingaku, which becomes each row's closing
        ' amount. Its debits and credits were already counted in the loop above.
        syoriflag = 13
        rfname = Sname & "\toukamozan" & Trim(Str(syoriflag)) & ".dum"

        FileOpen(1, rfname, OpenMode.Random, , , Len(dummykamokuzan))
        For j = 1 To 216
            dummykamokuzan.kakunin = 0
            dummykamokuzan.kamokuno = 0
            dummykamokuzan.hojono = 0
            dummykamokuzan.karitukikei = 0
            dummykamokuzan.kasitukikei = 0
            dummykamokuzan.kingaku = 0
            FileGet(1, dummykamokuzan, j)

            cashkamokudata(j).kimatukingaku = dummykamokuzan.kingaku

        Next j

        FileClose(1)

        ' Where the mapping sends row j to another row, row j's opening, debit, credit and
        ' closing figures are moved onto that row and row j is zeroed. The amount is then
        ' counted once, and the total over all 216 rows stays the same. Example: row 3 mapped to
        ' row 7 with openings 100 and 50 gives row 7 = 150 and row 3 = 0. Rows are taken in
        ' ascending order, and if two rows name the same row, both add their figures to it.
        For j = 1 To 216
            ' Each kamokuno must name a row the array holds. Chains are followed only forward: if
            ' row 3 maps to 7 and 7 maps to 9, row 3's figures reach row 9. Figures added to a row
            ' after its own turn has passed stay in that row.
            If cashkamokudata(j).kamokuno <> j Then
                cashkamokudata(cashkamokudata(j).kamokuno).kisyukingaku = cashkamokudata(cashkamokudata(j).kamokuno).kisyukingaku + cashkamokudata(j).kisyukingaku
                cashkamokudata(j).kisyukingaku = 0

                cashkamokudata(cashkamokudata(j).kamokuno).karitukikei = cashkamokudata(cashkamokudata(j).kamokuno).karitukikei + cashkamokudata(j).karitukikei
                cashkamokudata(cashkamokudata(j).kamokuno).kasitukikei = cashkamokudata(cashkamokudata(j).kamokuno).kasitukikei + cashkamokudata(j).kasitukikei
                cashkamokudata(j).karitukikei = 0
                cashkamokudata(j).kasitukikei = 0

                cashkamokudata(cashkamokudata(j).kamokuno).kimatukingaku = cashkamokudata(cashkamokudata(j).kamokuno).kimatukingaku + cashkamokudata(j).kimatukingaku
                cashkamokudata(j).kimatukingaku = 0
            End If
        Next j


        ' Ⅰ 営業活動によるキャッシュ・フロー
        ' 営業収入
        cashkoumoku(1).mei = "営業収入"
        cashkoumoku(1).kingaku = 0


        ' Every block below follows one pattern. For each code j in a range, all 216 mapping
        ' entries are scanned, and each entry whose senkamokuno is j picks its working row through
        ' kamokuno. An entry of a folded row therefore reads the combined figures of its target.
        ' Here &H69 to &H6D is codes 105 to 109, whose closing amounts are added.
        For j = &H69 To &H6D
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(1).kingaku = cashkoumoku(1).kingaku _
                     + cashkamokudata(kamokueda).kimatukingaku

                End If
            Next k
        Next j

        ' Codes 27 to 30 subtract their change over the period, closing minus opening. Example:
        ' opening 200 and closing 350 take 150 off item 1, while a fall from 350 to 200 adds 150.
        For j = 27 To 30
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(1).kingaku = cashkoumoku(1).kingaku - (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
                End If
            Next k
        Next j

        ' 営業支出

        '原材料等の仕入及び外注の支払支出
        cashkoumoku(2).mei = "原材料等の仕入及び外注の支払支出"
        cashkoumoku(2).kingaku = 0

        ' Closing amounts of codes 111–116, 119–125, 134 and 170 are first summed as positives.
        ' The sign of the whole item is flipped once, at its end.
        For j = 111 To 116
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(2).kingaku = cashkoumoku(2).kingaku + cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j

        For j = 119 To 125
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(2).kingaku = cashkoumoku(2).kingaku + cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j
        ' A single code is handled by setting j directly and running the same scan.
        j = 134
        For k = 1 To 216
            If cashkamokuhen(k).senkamokuno = j Then
                kamokueda = cashkamokuhen(k).kamokuno
                cashkoumoku(2).kingaku = cashkoumoku(2).kingaku + cashkamokudata(kamokueda).kimatukingaku
            End If
        Next k
        j = 170
        For k = 1 To 216
            If cashkamokuhen(k).senkamokuno = j Then
                kamokueda = cashkamokuhen(k).kamokuno
                cashkoumoku(2).kingaku = cashkoumoku(2).kingaku + cashkamokudata(kamokueda).kimatukingaku
            End If
        Next k

        ' Codes 76, 77 and 79 subtract their change before the final negation, so a rise in their
        ' balance makes the payment smaller. Example: closing amounts of 1000 with a rise of 200
        ' give 800, reported as -800.
        For j = 76 To 77
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(2).kingaku = cashkoumoku(2).kingaku - (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
                End If
            Next k
        Next j
        j = 79
        For k = 1 To 216
            If cashkamokuhen(k).senkamokuno = j Then
                kamokueda = cashkamokuhen(k).kamokuno
                cashkoumoku(2).kingaku = cashkoumoku(2).kingaku - (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
            End If
        Next k

        ' Negation turns the accumulated total into an outflow: a positive total becomes a
        ' negative figure.
        cashkoumoku(2).kingaku = -cashkoumoku(2).kingaku

        ' 人件費支出
        cashkoumoku(3).mei = "人件費支出"
        cashkoumoku(3).kingaku = 0

        ' Item 3 sums the closing amounts of codes 127–133 and 163–169 and is negated at the end,
        ' like item 2.
        For j = 127 To 133
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(3).kingaku = cashkoumoku(3).kingaku + cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j
        For j = 163 To 169
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(3).kingaku = cashkoumoku(3).kingaku + cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j
        cashkoumoku(3).kingaku = -cashkoumoku(3).kingaku

        ' その他営業支出
        cashkoumoku(4).mei = "その他の営業支出"
        cashkoumoku(4).kingaku = 0

        ' Item 4 draws on many ranges. Each amount is added with the sign its block gives it, and
        ' the whole item is negated at the end. A code added here therefore lowers the final
        ' figure, and a code subtracted here raises it.
        For j = 135 To 160
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku + cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j

        ' &HAB to &HC3 covers codes 171 to 195.
        For j = &HAB To &HC3
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku + cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j

        ' &HC6 to 199 covers codes 198 and 199, whose closing amounts are subtracted.
        For j = &HC6 To 199
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku - cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j

        ' &HC9 to &HCB is codes 201 to 203. The &HD2 block below is code 210. Both are added.
        For j = &HC9 To &HCB
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku + cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j

        For j = &HD2 To &HD2
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku + cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j

        ' Code 138 already lies inside 135–160 above, so subtracting it here cancels its earlier
        ' addition. Code 174 likewise cancels its addition through 171–195, so neither code
        ' changes item 4.
        For j = 138 To 138
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku - cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j

        For j = 174 To 174
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku - cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j

        ' Balance changes enter from here on. Codes 80 and 86 subtract closing minus opening.
        ' Codes 39, 41–43, 45–49, 65, 67–75 and 31–32 add it.
        For j = 80 To 80
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku - (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
                End If
            Next k
        Next j
        For j = 86 To 86
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku - (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
                End If
            Next k
        Next j
        For j = 39 To 39
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku + (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
                End If
            Next k
        Next j

        For j = 41 To 43
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku + (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
                End If
            Next k
        Next j

        For j = 45 To 49
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku + (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
                End If
            Next k
        Next j
        For j = 65 To 65
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku + (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
                End If
            Next k
        Next j
        For j = 67 To 75
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku + (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
                End If
            Next k
        Next j
        ' &H52 to &H54 is codes 82 to 84, &H58 is 88, and &H5C to &H5D is 92 and 93. All of them
        ' subtract their change, like 80, 86 and 90.
        For j = &H52 To &H54
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku - (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
                End If
            Next k
        Next j
        For j = &H58 To &H58
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku - (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
                End If
            Next k
        Next j
        For j = 90 To 90
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku - (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
                End If
            Next k
        Next j
        For j = &H5C To &H5D
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku - (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
                End If
            Next k
        Next j
        For j = 31 To 32
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(4).kingaku = cashkoumoku(4).kingaku + (cashkamokudata(kamokueda).kimatukingaku - cashkamokudata(kamokueda).kisyukingaku)
                End If
            Next k
        Next j
        ' Example of the final flip: expenses of 500 plus a balance rise of 30 under code 39 give
        ' a total of 530, which becomes -530.
        cashkoumoku(4).kingaku = -cashkoumoku(4).kingaku

        cashkoumoku(21).mei = "小　　　計"
        cashkoumoku(21).kingaku = 0

        ' The subtotal adds items 1–4 directly, as item 42 further down sums items 37–41.
        For j = 1 To 4
            cashkoumoku(21).kingaku = cashkoumoku(21).kingaku + cashkoumoku(j).kingaku
        Next j


        '  利息及び配当金の受取額 
        cashkoumoku(22).mei = "利息及び配当金の受取額"
        cashkoumoku(22).kingaku = 0

        ' &HC4 to &HC5 is codes 196 and 197. Their closing amounts enter positive, with no final
        ' negation for this item.
        For j = &HC4 To &HC5
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(22).kingaku = cashkoumoku(22).kingaku + cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j

        ' 利息及び割引料の支払額
        cashkoumoku(23).mei = "利息及び割引料の支払額"
        cashkoumoku(23).kingaku = 0

        ' Code 200 (&HC8) is subtracted directly, so item 23 comes out negative when that balance
        ' is positive. There is no final flip.
        For j = &HC8 To &HC8
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(23).kingaku = cashkoumoku(23).kingaku - cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j

        ' 法人税等の支払額
        cashkoumoku(24).mei = "法人税等の支払額"
        cashkoumoku(24).kingaku = 0

        ' Code 211 (&HD3) is subtracted as a closing amount.
        For j = &HD3 To &HD3
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(24).kingaku = cashkoumoku(24).kingaku - cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j
        ' Code 81 (&H51) subtracts opening minus closing, the reverse order of the other change
        ' terms, so it adds the rise. Example: opening 300 and closing 100 take 200 off the item.
        For j = &H51 To &H51
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(24).kingaku = cashkoumoku(24).kingaku - (cashkamokudata(kamokueda).kisyukingaku - cashkamokudata(kamokueda).kimatukingaku)
                End If
            Next k
        Next j

        cashkoumoku(25).mei = "営業活動によるキャッシュフロー"
        cashkoumoku(25).kingaku = 0

        ' &H15 to &H18 is items 21 to 24: the subtotal plus items 22, 23 and 24. Items 1 to 4
        ' therefore count only once, through item 21.
        For j = &H15 To &H18
            cashkoumoku(25).kingaku = cashkoumoku(25).kingaku + cashkoumoku(j).kingaku
        Next j

        ' Ⅱ 投資活動によるキャッシュフロー
        ' 定期預金の預入による支出

        cashkoumoku(26).mei = "定期預金の預入による支出"
        cashkoumoku(26).kingaku = 0

        ' The investment items use period debit and credit totals rather than balances. Debits of
        ' codes 22–26 over files 1–13 form item 26, which is negated below. Item 27 takes the
        ' credits of the same codes. Example: debits of 400 and credits of 150 give item 26 = -400
        ' and item 27 = 150.
        For j = 22 To 26
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(26).kingaku = cashkoumoku(26).kingaku + cashkamokudata(kamokueda).karitukikei
                End If
            Next k
        Next j
        cashkoumoku(26).kingaku = -cashkoumoku(26).kingaku

        ' 定期預金の取崩による収入

        cashkoumoku(27).mei = "定期預金の取崩による収入"
        cashkoumoku(27).kingaku = 0


        For j = 22 To 26
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(27).kingaku = cashkoumoku(27).kingaku + cashkamokudata(kamokueda).kasitukikei
                End If
            Next k
        Next j

        ' 有価証券の取得による支出
        cashkoumoku(28).mei = "有価証券の取得による支出"
        cashkoumoku(28).kingaku = 0

        ' &H2C is code 44. Its debits feed item 28, negated, and its credits feed item 29.
        For j = &H2C To &H2C
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(28).kingaku = cashkoumoku(28).kingaku + cashkamokudata(kamokueda).karitukikei
                End If
            Next k
        Next j
        cashkoumoku(28).kingaku = -cashkoumoku(28).kingaku

        ' 有価証券の売却による収入
        cashkoumoku(29).mei = "有価証券の売却による収入"
        cashkoumoku(29).kingaku = 0

        For j = &H2C To &H2C
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(29).kingaku = cashkoumoku(29).kingaku + cashkamokudata(kamokueda).kasitukikei
                End If
            Next k
        Next j

        ' &HCE is code 206, whose closing amount is added to item 29.
        For j = &HCE To &HCE
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(29).kingaku = cashkoumoku(29).kingaku + cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j

        ' 有形固定資産の取得による支出

        cashkoumoku(30).mei = "有形固定資産の取得による支出"
        cashkoumoku(30).kingaku = 0

        ' &H32 to &H3F is codes 50 to 63. Their debits form item 30, negated, and their credits
        ' start item 31.
        For j = &H32 To &H3F
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(30).kingaku = cashkoumoku(30).kingaku + cashkamokudata(kamokueda).karitukikei
                End If
            Next k
        Next j
        cashkoumoku(30).kingaku = -cashkoumoku(30).kingaku

        ' 有形固定資産の売却による収入
        cashkoumoku(31).mei = "有形固定資産の売却による収入"
        cashkoumoku(31).kingaku = 0

        For j = &H32 To &H3F
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(31).kingaku = cashkoumoku(31).kingaku + cashkamokudata(kamokueda).kasitukikei
                End If
            Next k
        Next j

        ' Item 31 also adds the closing amount of code 204 (&HCC). It then subtracts the closing
        ' amounts of 208 (&HD0), 209 (&HD1), 138 and 174. Codes 138 and 174 net to zero in item 4,
        ' so they reach the totals only through this item.
        For j = &HCC To &HCC
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(31).kingaku = cashkoumoku(31).kingaku + cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j
        For j = &HD0 To &HD0
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(31).kingaku = cashkoumoku(31).kingaku - cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j

        For j = &HD1 To &HD1
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(31).kingaku = cashkoumoku(31).kingaku - cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j
        For j = 138 To 138
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(31).kingaku = cashkoumoku(31).kingaku - cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j
        For j = 174 To 174
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(31).kingaku = cashkoumoku(31).kingaku - cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j

        ' 投資有価証券の取得による支出
        cashkoumoku(32).mei = "投資有価証券の取得による支出"
        cashkoumoku(32).kingaku = 0

        ' &H40 is code 64. Item 32 takes its debits negated, and item 33 takes its credits plus
        ' the closing amount of code 207 (&HCF).
        For j = &H40 To &H40
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(32).kingaku = cashkoumoku(32).kingaku + cashkamokudata(kamokueda).karitukikei
                End If
            Next k
        Next j
        cashkoumoku(32).kingaku = -cashkoumoku(32).kingaku
        ' 投資有価証券の売却による収入
        cashkoumoku(33).mei = "投資有価証券の売却による収入"
        cashkoumoku(33).kingaku = 0

        For j = &H40 To &H40
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(33).kingaku = cashkoumoku(33).kingaku + cashkamokudata(kamokueda).kasitukikei
                End If
            Next k
        Next j

        For j = &HCF To &HCF
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(33).kingaku = cashkoumoku(33).kingaku + cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j
        ' 貸付による支出
        cashkoumoku(34).mei = "貸付による支出"
        cashkoumoku(34).kingaku = 0

        ' &H28 and &H42 are codes 40 and 66. Their debits form item 34, negated, and their credits
        ' form item 35.
        For j = &H28 To &H28
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(34).kingaku = cashkoumoku(34).kingaku + cashkamokudata(kamokueda).karitukikei
                End If
            Next k
        Next j
        For j = &H42 To &H42
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(34).kingaku = cashkoumoku(34).kingaku + cashkamokudata(kamokueda).karitukikei
                End If
            Next k
        Next j

        cashkoumoku(34).kingaku = -cashkoumoku(34).kingaku
        ' 貸付金の回収による収入

        cashkoumoku(35).mei = "貸付金の回収による収入"
        cashkoumoku(35).kingaku = 0


        For j = &H28 To &H28
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(35).kingaku = cashkoumoku(35).kingaku + cashkamokudata(kamokueda).kasitukikei
                End If
            Next k
        Next j
        For j = &H42 To &H42
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(35).kingaku = cashkoumoku(35).kingaku + cashkamokudata(kamokueda).kasitukikei
                End If
            Next k
        Next j
        ' 投資活動によるキャッシュフロー
        cashkoumoku(36).mei = "投資活動によるキャッシュフロー"
        cashkoumoku(36).kingaku = 0

        ' &H1A to &H23 is items 26 to 35.
        For j = &H1A To &H23
            cashkoumoku(36).kingaku = cashkoumoku(36).kingaku + cashkoumoku(j).kingaku
        Next j

        ' Ⅲ 財務活動によるキャッシュ・フロー
        ' 短期借入金の増加・減少

        cashkoumoku(37).mei = "短期借入金の増加・減少"
        cashkoumoku(37).kingaku = 0


        ' &H4E is code 78. Item 37 is its net credit, credits minus debits, and is not negated, so
        ' a period with more debits than credits gives a negative item.
        For j = &H4E To &H4E
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(37).kingaku = cashkoumoku(37).kingaku + cashkamokudata(kamokueda).kasitukikei - cashkamokudata(kamokueda).karitukikei
                End If
            Next k
        Next j

        cashkoumoku(37).kingaku = cashkoumoku(37).kingaku


        ' 長期借入による収入

        cashkoumoku(38).mei = "長期借入による収入"
        cashkoumoku(38).kingaku = 0


        ' &H5B and &H5E are codes 91 and 94. Their credits form item 38, and their debits,
        ' negated, form item 39.
        For j = &H5B To &H5B
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(38).kingaku = cashkoumoku(38).kingaku + cashkamokudata(kamokueda).kasitukikei
                End If
            Next k
        Next j
        For j = &H5E To &H5E
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(38).kingaku = cashkoumoku(38).kingaku + cashkamokudata(kamokueda).kasitukikei
                End If
            Next k
        Next j


        ' 長期借入金の返済による支出
        cashkoumoku(39).mei = "長期借入金の返済による支出"
        cashkoumoku(39).kingaku = 0

        For j = &H5B To &H5B
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(39).kingaku = cashkoumoku(39).kingaku + cashkamokudata(kamokueda).karitukikei
                End If
            Next k
        Next j
        For j = &H5E To &H5E
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(39).kingaku = cashkoumoku(39).kingaku + cashkamokudata(kamokueda).karitukikei
                End If
            Next k
        Next j

        cashkoumoku(39).kingaku = -cashkoumoku(39).kingaku

        ' 株式の発行による収入
        cashkoumoku(40).mei = "株式の発行による収入"
        cashkoumoku(40).kingaku = 0


        ' Item 40 is the rise from opening to closing for codes 96 and 97. Example: opening 1000
        ' and closing 1500 give 500.
        For j = 96 To 97
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(40).kingaku = cashkoumoku(40).kingaku - cashkamokudata(kamokueda).kisyukingaku + cashkamokudata(kamokueda).kimatukingaku
                End If
            Next k
        Next j
        ' 配当金等の支払額
        cashkoumoku(41).mei = "配当金等の支払額"
        cashkoumoku(41).kingaku = 0

        ' &HD8 is code 216, whose debits are subtracted. The next block, &H63, is code 99, whose
        ' credits are added.
        For j = &HD8 To &HD8
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(41).kingaku = cashkoumoku(41).kingaku - cashkamokudata(kamokueda).karitukikei
                End If
            Next k
        Next j

        For j = &H63 To &H63
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(41).kingaku = cashkoumoku(41).kingaku + cashkamokudata(kamokueda).kasitukikei

                End If
            Next k
        Next j

        ' 財務活動によるキャッシュフロー
        cashkoumoku(42).mei = "財務活動によるキャッシュフロー"
        cashkoumoku(42).kingaku = 0

        For j = 37 To 41
            cashkoumoku(42).kingaku = cashkoumoku(42).kingaku + cashkoumoku(j).kingaku
        Next j

        '  現金及び現金同等物の増加額
        cashkoumoku(43).mei = "現金及び現金同等物の増加額"
        ' Item 43 adds the three activity totals: items 25, 36 and 42.
        cashkoumoku(43).kingaku = cashkoumoku(42).kingaku + cashkoumoku(36).kingaku + cashkoumoku(25).kingaku


        cashkoumoku(44).mei = "現金及び現金同等物の期首残高"
        cashkoumoku(44).kingaku = 0

        ' Opening cash is the sum of the opening amounts, taken from file 0, of every row reached
        ' through codes 1 to 21.
        For j = 1 To 21
            For k = 1 To 216
                If cashkamokuhen(k).senkamokuno = j Then
                    kamokueda = cashkamokuhen(k).kamokuno
                    cashkoumoku(44).kingaku = cashkoumoku(44).kingaku + cashkamokudata(kamokueda).kisyukingaku
                End If
            Next k
        Next j


        cashkoumoku(45).mei = "現金及び現金同等物の期末残高"
        ' Closing cash is computed, not read from file 13: it is opening cash plus item 43.
        cashkoumoku(45).kingaku = cashkoumoku(44).kingaku + cashkoumoku(43).kingaku

    End Sub


End Module
