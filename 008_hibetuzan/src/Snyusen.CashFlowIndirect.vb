Option Explicit On

Partial Module Snyusen
    ''' <summary>
    ''' Fills cashkoumoku(1..45) with the statement lines from the files toukamozan0.dum to
    ''' toukamozan13.dum. Each line scans all 216 cashkamokuhen rows for one or more senkamokuno
    ''' groups and adds those accounts' totals with the sign the line needs.
    ''' </summary>
    Public Sub cashnyusen()
        'キャッシュフロー計算書

        Dim zk As Integer
        Dim kname As String
        ' i is the cashkamokudata slot in the file loops and the group in the opening-cash scan. j
        ' is the merged row an account maps to, and k takes that role only in the opening-cash
        ' scan, where j is already the cashkamokuhen index.
        Dim i, j, k As Integer
        ' hr is the senkamokuno group being matched in each statement line. In the For hr loops it
        ' steps through a range of groups, and in the totals for cashkoumoku(25) and (36) it
        ' indexes cashkoumoku instead.
        Dim hr As Integer
        Dim filen As Integer
        Dim 当期純利益 As Long

        ' Sname ends up as "c:\kosumodum", and every file name below is built from it.
        DriveRoot = "c:"
        filen = FreeFile()
        Sname = DriveRoot + "\kosumodum"

        ' All 45 labels and amounts are cleared first. A line whose amount is never assigned below
        ' therefore reads 0 and still counts in any total that sums over it.
        For i = 1 To 45
            cashkoumoku(i).mei = ""
            cashkoumoku(i).kingaku = 0
        Next

        ' Totals restart at zero on every call. The movement loop below adds to them, so without
        ' this reset a second run would count the periods twice. kamokuno is copied from
        ' cashkamokuhen for the merge step.
        For i = 1 To 216
            cashkamokudata(i).kakunin = 0
            ' cashkamokuhen must be loaded before this call. Its kamokuno is the target each row
            ' is merged into, and its senkamokuno chooses the group each statement line reads.
            cashkamokudata(i).kamokuno = cashkamokuhen(i).kamokuno
            cashkamokudata(i).kisyukingaku = 0
            cashkamokudata(i).karitukikei = 0
            cashkamokudata(i).kasitukikei = 0
            cashkamokudata(i).kimatukingaku = 0
        Next

        '期首残高
        zk = 0
        ' Trim removes the leading space that Str gives a non-negative number. zk = 0 yields
        ' "c:\kosumodum\toukamozan0.dum" and zk = 13 yields "c:\kosumodum\toukamozan13.dum".
        kname = Sname + "\toukamozan" + Trim(Str(zk)) + ".dum"
        ' Random access uses the structure's length, so record i is the i-th fixed-size record.
        ' Each file must hold its rows in cashkamokuhen order, because record i lands in slot i.
        FileOpen(1, kname, OpenMode.Random, , , Len(dummykamokuzan))
        ' The loop bound is fixed at 216, the same row count used for cashkamokuhen and
        ' cashkamokudata throughout.
        i = 1
        Do While i <= 216
            ' Zeroing first means a field the read leaves unset shows 0 rather than the previous
            ' record's value.
            dummykamokuzan.kakunin = 0
            dummykamokuzan.kamokuno = 0
            dummykamokuzan.hojono = 0
            dummykamokuzan.karitukikei = 0
            dummykamokuzan.kasitukikei = 0
            dummykamokuzan.kingaku = 0

            ' FileGet with an explicit record number seeks straight to record i, so i selects both
            ' the record in the file and the slot it fills.
            FileGet(1, dummykamokuzan, i)
            ' Only kingaku is kept from file 0. Its debit and credit totals are not used.
            cashkamokudata(i).kisyukingaku = dummykamokuzan.kingaku
            i = i + 1
        Loop
        ' Every file here is opened as number 1, so each FileOpen must be matched by this close
        ' before the next one. Opening a file number that is still open raises an error.
        FileClose(1)

        '増減
        For zk = 1 To 13
            ' Only periods 1 to 13 add movements. File 0 supplies just the opening balance, so any
            ' debit or credit totals it holds never reach karitukikei or kasitukikei.
            kname = Sname + "\toukamozan" + Trim(Str(zk)) + ".dum"
            FileOpen(1, kname, OpenMode.Random, , , Len(dummykamokuzan))
            i = 1
            Do While i <= 216
                dummykamokuzan.kakunin = 0
                dummykamokuzan.kamokuno = 0
                dummykamokuzan.hojono = 0
                dummykamokuzan.karitukikei = 0
                dummykamokuzan.kasitukikei = 0
                dummykamokuzan.kingaku = 0

                ' kingaku from the period files is read but not kept in this loop. Balances come
                ' only from file 0 and file 13.
                FileGet(1, dummykamokuzan, i)
                ' Debit and credit totals are summed over periods 1 to 13. For example, debits of
                ' 100, 0 and 40 in three periods give 140.
                cashkamokudata(i).karitukikei = cashkamokudata(i).karitukikei + dummykamokuzan.karitukikei
                cashkamokudata(i).kasitukikei = cashkamokudata(i).kasitukikei + dummykamokuzan.kasitukikei
                i = i + 1
            Loop
            FileClose(1)
        Next

        '期末残高
        zk = 13
        ' File 13 is read a second time. Its movements are already in the sums above, and here its
        ' kingaku becomes the closing balance.
        kname = Sname + "\toukamozan" + Trim(Str(zk)) + ".dum"
        FileOpen(1, kname, OpenMode.Random, , , Len(dummykamokuzan))
        i = 1
        Do While i <= 216
            dummykamokuzan.kakunin = 0
            dummykamokuzan.kamokuno = 0
            dummykamokuzan.hojono = 0
            dummykamokuzan.karitukikei = 0
            dummykamokuzan.kasitukikei = 0
            dummykamokuzan.kingaku = 0

            FileGet(1, dummykamokuzan, i)
            ' The closing balance is taken as stored in file 13 and is never rebuilt from
            ' kisyukingaku plus the summed movements. A change to the movement sums therefore does
            ' not alter kimatukingaku.
            cashkamokudata(i).kimatukingaku = dummykamokuzan.kingaku
            i = i + 1
        Loop
        FileClose(1)

        ' Moves the totals of row i into row kamokuno, which the lines below read, and clears row i,
        ' so each field's sum over all 216 rows is unchanged. Rows are taken in ascending order. If
        ' row 5 points at 7 and row 7 at 9, 5 is folded into 7 before 7 into 9, so 5's amounts end
        ' up in row 9. kamokuno must be a valid index into cashkamokudata.
        For i = 1 To 216
            If cashkamokudata(i).kamokuno <> i Then
                ' The loop never changes row i's kamokuno, so all four fields go to the same
                ' target. A target at a lower index has already been passed, so its own redirect
                ' is not followed again. With row 3 pointing at 1 and row 9 at 3, row 3 is emptied
                ' into row 1 first, and row 9's totals then stay in row 3.
                cashkamokudata(cashkamokudata(i).kamokuno).kisyukingaku = _
                cashkamokudata(cashkamokudata(i).kamokuno).kisyukingaku + cashkamokudata(i).kisyukingaku
                cashkamokudata(i).kisyukingaku = 0

                cashkamokudata(cashkamokudata(i).kamokuno).karitukikei = _
                cashkamokudata(cashkamokudata(i).kamokuno).karitukikei + cashkamokudata(i).karitukikei
                cashkamokudata(cashkamokudata(i).kamokuno).kasitukikei = _
                cashkamokudata(cashkamokudata(i).kamokuno).kasitukikei + cashkamokudata(i).kasitukikei
                cashkamokudata(i).karitukikei = 0
                cashkamokudata(i).kasitukikei = 0
                cashkamokudata(cashkamokudata(i).kamokuno).kimatukingaku = _
                cashkamokudata(cashkamokudata(i).kamokuno).kimatukingaku + cashkamokudata(i).kimatukingaku
                cashkamokudata(i).kimatukingaku = 0

            End If
        Next

        'キャッシュフロー
        '営業活動によるキャッシュフロー

        cashkoumoku(1).mei = "税引前当期純利益"
        cashkoumoku(1).kingaku = 当期純利益

        cashkoumoku(2).mei = "減価償却費"
        ' Each statement line follows one pattern: zero kingaku, then for each group hr scan all
        ' 216 cashkamokuhen rows and read the merged row
        ' cashkamokudata(cashkamokuhen(i).kamokuno). A merged row is read once for each
        ' cashkamokuhen row in the group that names it. If two rows of group 138 both name row 7,
        ' row 7's closing balance is added twice.
        cashkoumoku(2).kingaku = 0
        ' Closing balances of groups 138 and 174 are added with no sign change. cashkoumoku(31)
        ' subtracts the same two groups, so they net to zero in cashkoumoku(43).
        hr = 138
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(2).kingaku = cashkoumoku(2).kingaku + cashkamokudata(j).kimatukingaku
            End If
        Next
        hr = 174
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(2).kingaku = cashkoumoku(2).kingaku + cashkamokudata(j).kimatukingaku
            End If
        Next

        cashkoumoku(3).mei = "有形固定資産除却損"
        cashkoumoku(3).kingaku = 0
        ' Group 209 here and group 208 in the next line add their closing balances.
        ' cashkoumoku(31) subtracts both, so across the operating and investing sections they net
        ' to zero in cashkoumoku(43).
        hr = 209
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(3).kingaku = cashkoumoku(3).kingaku + cashkamokudata(j).kimatukingaku
            End If
        Next

        cashkoumoku(4).mei = "有形固定資産売却損"
        cashkoumoku(4).kingaku = 0
        hr = 208
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(4).kingaku = cashkoumoku(4).kingaku + cashkamokudata(j).kimatukingaku
            End If
        Next

        cashkoumoku(5).mei = "貸倒引当金の増加額"
        cashkoumoku(5).kingaku = 0
        hr = 32
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                ' Subtracting opening minus closing equals closing minus opening, so opening 200
                ' and closing 260 add 60.
                cashkoumoku(5).kingaku = cashkoumoku(5).kingaku - (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
            End If
        Next
        ' The line also subtracts group 191's closing balance and adds group 205's. With group 32
        ' rising by 60, group 191 closing at 10 and group 205 at 4, the line is 60 - 10 + 4 = 54.
        hr = 191
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(5).kingaku = cashkoumoku(5).kingaku - cashkamokudata(j).kimatukingaku
            End If
        Next
        hr = 205
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(5).kingaku = cashkoumoku(5).kingaku + cashkamokudata(j).kimatukingaku
            End If
        Next

        cashkoumoku(6).mei = "債権償却特別勘定の増加額"
        cashkoumoku(6).kingaku = 0
        hr = 31
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(6).kingaku = cashkoumoku(6).kingaku - (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
            End If
        Next

        cashkoumoku(7).mei = "退職給与引当金の増加額"
        cashkoumoku(7).kingaku = 0
        hr = 95
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(7).kingaku = cashkoumoku(7).kingaku - (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
            End If
        Next

        cashkoumoku(8).mei = "賞与引当金の増加額"
        cashkoumoku(8).kingaku = 0
        hr = 89
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(8).kingaku = cashkoumoku(8).kingaku - (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
            End If
        Next

        cashkoumoku(9).mei = "受取利息及び受取配当金"
        cashkoumoku(9).kingaku = 0
        ' Groups 196 and 197 are subtracted here and added back in cashkoumoku(22), so they cancel
        ' in the operating total (25). A closing balance of 80 gives -80 here and +80 there.
        For hr = 196 To 197
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(9).kingaku = cashkoumoku(9).kingaku - cashkamokudata(j).kimatukingaku
                End If
            Next
        Next

        cashkoumoku(10).mei = "支払利息及び割引料"
        cashkoumoku(10).kingaku = 0
        ' Group 200 is added here and subtracted in cashkoumoku(23), so it also cancels in
        ' cashkoumoku(25).
        hr = 200
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(10).kingaku = cashkoumoku(10).kingaku + cashkamokudata(j).kimatukingaku
            End If
        Next

        cashkoumoku(11).mei = "有価証券売却益"
        cashkoumoku(11).kingaku = 0
        ' Group 206's closing balance is added here and again in cashkoumoku(29), with the same
        ' sign in both.
        hr = 206
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(11).kingaku = cashkoumoku(11).kingaku + cashkamokudata(j).kimatukingaku
            End If
        Next

        cashkoumoku(12).mei = "投資有価証券売却益"
        cashkoumoku(12).kingaku = 0
        ' Group 207's closing balance is likewise added here and again in cashkoumoku(33).
        hr = 207
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(12).kingaku = cashkoumoku(12).kingaku + cashkamokudata(j).kimatukingaku
            End If
        Next

        cashkoumoku(13).mei = "売上債権の増加額"
        cashkoumoku(13).kingaku = 0
        ' hr takes each of groups 27, 28, 29 and 30 in turn, and every matching row adds to the
        ' same line.
        For hr = 27 To 30
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    ' Opening minus closing, so a growing balance lowers the line. Opening 500 and
                    ' closing 800 give -300.
                    cashkoumoku(13).kingaku = cashkoumoku(13).kingaku + (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
                End If
            Next
        Next

        cashkoumoku(14).mei = "たな卸資産の減少額"
        cashkoumoku(14).kingaku = 0
        ' Groups 33 to 38 use the same opening-minus-closing sign, so a fall from 700 to 650 gives
        ' +50.
        For hr = 33 To 38
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(14).kingaku = cashkoumoku(14).kingaku + (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
                End If
            Next
        Next
        cashkoumoku(14).kingaku = cashkoumoku(14).kingaku

        cashkoumoku(15).mei = "仕入債務の増加額"
        cashkoumoku(15).kingaku = 0
        ' Groups 76 and 77 are first summed as opening minus closing. The sign is flipped once
        ' after both loops, not for each row.
        For hr = 76 To 77
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(15).kingaku = cashkoumoku(15).kingaku + (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
                End If
            Next
        Next
        ' The negation turns opening minus closing into closing minus opening. Opening 400 and
        ' closing 250 give -150.
        cashkoumoku(15).kingaku = 0 - cashkoumoku(15).kingaku

        cashkoumoku(16).mei = "未払費用の増加額"
        cashkoumoku(16).kingaku = 0
        hr = 80
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                ' This gives closing minus opening without a later negation. Opening 90 and
                ' closing 120 give +30.
                cashkoumoku(16).kingaku = cashkoumoku(16).kingaku _
                + (0 - cashkamokudata(j).kisyukingaku + cashkamokudata(j).kimatukingaku)
            End If
        Next

        cashkoumoku(17).mei = "未払消費税の増加額"
        cashkoumoku(17).kingaku = 0
        ' This uses the same closing-minus-opening form as cashkoumoku(16), for group 86.
        hr = 86
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(17).kingaku = cashkoumoku(17).kingaku _
                + (0 - cashkamokudata(j).kisyukingaku + cashkamokudata(j).kimatukingaku)
            End If
        Next


        cashkoumoku(18).mei = "割引手形の減少額"
        cashkoumoku(18).kingaku = 0
        ' Group 85 uses that form too, so a balance rising from 0 to 50 adds 50.
        hr = 85
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(18).kingaku = cashkoumoku(18).kingaku _
                + (0 - cashkamokudata(j).kisyukingaku + cashkamokudata(j).kimatukingaku)
            End If
        Next

        ' Only the label is set. kingaku keeps the 0 from the opening reset and is still summed
        ' into cashkoumoku(21).
        cashkoumoku(19).mei = "役員賞与の支払額"

        cashkoumoku(20).mei = "その他の増加額"
        cashkoumoku(20).kingaku = 0
        ' cashkoumoku(20) gathers many groups with two signs. Groups 39, 41-43, 45-49, 65 and
        ' 67-75 add opening minus closing. Groups 79, 82-84, 87-88, 90 and 92-93 add closing minus
        ' opening. Group 204 subtracts its closing balance. A fall from 100 to 40 gives +60 in
        ' group 39 and -60 in group 79.
        hr = 39
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(20).kingaku = cashkoumoku(20).kingaku + (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
            End If
        Next

        For hr = 41 To 43
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(20).kingaku = cashkoumoku(20).kingaku + (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
                End If
            Next
        Next

        ' Groups 40 and 44 are skipped between these ranges. They feed the loan and securities
        ' lines in the investing section.
        For hr = 45 To 49
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(20).kingaku = cashkoumoku(20).kingaku + (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
                End If
            Next
        Next

        ' Group 65 stands alone here, since groups 50 to 64 and 66 are read by the investing
        ' lines.
        hr = 65
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(20).kingaku = cashkoumoku(20).kingaku + (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
            End If
        Next

        For hr = 67 To 75
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(20).kingaku = cashkoumoku(20).kingaku + (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
                End If
            Next
        Next

        ' Groups 76-78, 80, 81, 85, 86, 89, 91, 94 and 95 are left out of this line. Each is
        ' summed in a line of its own.
        hr = 79
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(20).kingaku = cashkoumoku(20).kingaku - (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
            End If
        Next

        For hr = 82 To 84
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(20).kingaku = cashkoumoku(20).kingaku - (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
                End If
            Next
        Next

        For hr = 87 To 88
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(20).kingaku = cashkoumoku(20).kingaku - (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
                End If
            Next
        Next

        hr = 90
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(20).kingaku = cashkoumoku(20).kingaku - (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
            End If
        Next

        For hr = 92 To 93
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(20).kingaku = cashkoumoku(20).kingaku - (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)

                End If
            Next
        Next

        ' Group 204's closing balance is subtracted here and added in cashkoumoku(31), so it
        ' cancels in cashkoumoku(43).
        hr = 204
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(20).kingaku = cashkoumoku(20).kingaku - cashkamokudata(j).kimatukingaku
            End If
        Next
        cashkoumoku(20).kingaku = cashkoumoku(20).kingaku

        cashkoumoku(21).mei = "小　　　計"
        cashkoumoku(21).kingaku = 0
        For i = 1 To 20
            cashkoumoku(21).kingaku = cashkoumoku(21).kingaku + cashkoumoku(i).kingaku
        Next

        cashkoumoku(22).mei = "利息及び配当金の受取額"
        cashkoumoku(22).kingaku = 0
        For hr = 196 To 197
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(22).kingaku = cashkoumoku(22).kingaku + cashkamokudata(j).kimatukingaku
                End If
            Next
        Next

        cashkoumoku(23).mei = "利息及び割引料の支払額"
        cashkoumoku(23).kingaku = 0
        hr = 200
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(23).kingaku = cashkoumoku(23).kingaku - cashkamokudata(j).kimatukingaku
            End If
        Next

        cashkoumoku(24).mei = "法人税等の支払額"
        cashkoumoku(24).kingaku = 0
        hr = 211
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(24).kingaku = cashkoumoku(24).kingaku - cashkamokudata(j).kimatukingaku
            End If
        Next
        ' Group 81 adds closing minus opening, because the bracket is subtracted. With group 211
        ' closing at 300 and group 81 rising from 100 to 120, the line is -300 + 20 = -280.
        hr = 81
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(24).kingaku = cashkoumoku(24).kingaku - (cashkamokudata(j).kisyukingaku - cashkamokudata(j).kimatukingaku)
            End If
        Next

        cashkoumoku(25).mei = "営業活動によるキャッシュフロー"
        cashkoumoku(25).kingaku = 0
        For hr = 21 To 24
            cashkoumoku(25).kingaku = cashkoumoku(25).kingaku + cashkoumoku(hr).kingaku
        Next

        '投資活動によるキャッシュフロー
        cashkoumoku(26).mei = "定期預金の預入による支出"
        cashkoumoku(26).kingaku = 0
        ' Groups 22 to 26 feed two lines. Their debit totals here become the outflow after the
        ' negation below, and their credit totals become the inflow in cashkoumoku(27). Debits of
        ' 500 and credits of 200 give -500 and +200, shown gross rather than netted.
        For hr = 22 To 26
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(26).kingaku = cashkoumoku(26).kingaku + cashkamokudata(j).karitukikei
                End If
            Next
        Next
        ' Outflows are shown negative. The same negation follows at 510, 539, 596, 630 and 707.
        cashkoumoku(26).kingaku = 0 - cashkoumoku(26).kingaku

        cashkoumoku(27).mei = "定期預金の取崩による収入"
        cashkoumoku(27).kingaku = 0
        For hr = 22 To 26
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(27).kingaku = cashkoumoku(27).kingaku + cashkamokudata(j).kasitukikei
                End If
            Next
        Next

        cashkoumoku(28).mei = "有価証券の取得による支出"
        cashkoumoku(28).kingaku = 0
        ' The acquisition line uses group 44's debit totals and makes them negative below.
        hr = 44
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(28).kingaku = cashkoumoku(28).kingaku + cashkamokudata(j).karitukikei
            End If
        Next
        cashkoumoku(28).kingaku = 0 - cashkoumoku(28).kingaku

        cashkoumoku(29).mei = "有価証券の売却による収入"
        cashkoumoku(29).kingaku = 0
        ' The sale line adds group 44's closing balance rather than its credit totals, and then
        ' adds group 206's closing balance.
        hr = 44
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(29).kingaku = cashkoumoku(29).kingaku + cashkamokudata(j).kimatukingaku
            End If
        Next
        hr = 206
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(29).kingaku = cashkoumoku(29).kingaku + cashkamokudata(j).kimatukingaku
            End If
        Next

        cashkoumoku(30).mei = "有形固定資産の取得による支出"
        cashkoumoku(30).kingaku = 0
        ' hr runs through the fourteen groups 50 to 63. Their debit totals are summed and then
        ' made negative.
        For hr = 50 To 63
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(30).kingaku = cashkoumoku(30).kingaku + cashkamokudata(j).karitukikei
                End If
            Next
        Next
        cashkoumoku(30).kingaku = 0 - cashkoumoku(30).kingaku

        cashkoumoku(31).mei = "有形固定資産の売却による収入"
        cashkoumoku(31).kingaku = 0
        ' The sale line starts from the credit totals of groups 50 to 63, adds group 204's closing
        ' balance and subtracts the closing balances of groups 208, 209, 138 and 174. Credits of
        ' 1,000, group 204 at 50, groups 208 and 209 at 30 and 20, and groups 138 and 174 at 400
        ' together give 1,000 + 50 - 30 - 20 - 400 = 600.
        For hr = 50 To 63
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(31).kingaku = cashkoumoku(31).kingaku + cashkamokudata(j).kasitukikei
                End If
            Next
        Next
        hr = 204
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(31).kingaku = cashkoumoku(31).kingaku + cashkamokudata(j).kimatukingaku
            End If
        Next
        hr = 208
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(31).kingaku = cashkoumoku(31).kingaku - cashkamokudata(j).kimatukingaku
            End If
        Next
        hr = 209
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(31).kingaku = cashkoumoku(31).kingaku - cashkamokudata(j).kimatukingaku
            End If
        Next
        ' Groups 138 and 174 were added in cashkoumoku(2), so subtracting them here nets them out
        ' of cashkoumoku(43).
        hr = 138
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(31).kingaku = cashkoumoku(31).kingaku - cashkamokudata(j).kimatukingaku
            End If
        Next
        hr = 174
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(31).kingaku = cashkoumoku(31).kingaku - cashkamokudata(j).kimatukingaku
            End If
        Next

        cashkoumoku(32).mei = "投資有価証券の取得による支出"
        cashkoumoku(32).kingaku = 0
        ' Group 64 splits the same way as groups 50 to 63. Its debit totals form the negative
        ' acquisition line, and its credit totals plus group 207's closing balance form the sale
        ' line below.
        hr = 64
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(32).kingaku = cashkoumoku(32).kingaku + cashkamokudata(j).karitukikei
            End If
        Next
        cashkoumoku(32).kingaku = 0 - cashkoumoku(32).kingaku
        cashkoumoku(33).mei = "投資有価証券の売却による収入"
        cashkoumoku(33).kingaku = 0
        hr = 64
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(33).kingaku = cashkoumoku(33).kingaku + cashkamokudata(j).kasitukikei
            End If
        Next
        hr = 207
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(33).kingaku = cashkoumoku(33).kingaku + cashkamokudata(j).kimatukingaku
            End If
        Next

        cashkoumoku(34).mei = "貸付による支出"
        cashkoumoku(34).kingaku = 0
        ' Groups 40 and 66 both add their debit totals before the single negation. Their credit
        ' totals form the collection line that follows.
        hr = 40
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(34).kingaku = cashkoumoku(34).kingaku + cashkamokudata(j).karitukikei
            End If
        Next
        hr = 66
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(34).kingaku = cashkoumoku(34).kingaku + cashkamokudata(j).karitukikei
            End If
        Next
        cashkoumoku(34).kingaku = 0 - cashkoumoku(34).kingaku

        cashkoumoku(35).mei = "貸付金の回収による収入"
        cashkoumoku(35).kingaku = 0
        hr = 40
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(35).kingaku = cashkoumoku(35).kingaku + cashkamokudata(j).kasitukikei
            End If
        Next
        hr = 66
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(35).kingaku = cashkoumoku(35).kingaku + cashkamokudata(j).kasitukikei
            End If
        Next

        cashkoumoku(36).mei = "投資活動によるキャッシュフロー"
        cashkoumoku(36).kingaku = 0
        For hr = 26 To 35
            cashkoumoku(36).kingaku = cashkoumoku(36).kingaku + cashkoumoku(hr).kingaku
        Next

        '財務活動によるキャッシュフロー

        cashkoumoku(37).mei = "短期借入金の増加額"
        cashkoumoku(37).kingaku = 0
        hr = 78
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                ' Credits minus debits, so borrowing 300 and repaying 100 in the year gives +200.
                cashkoumoku(37).kingaku = cashkoumoku(37).kingaku + cashkamokudata(j).kasitukikei - _
                cashkamokudata(j).karitukikei
            End If
        Next
        cashkoumoku(37).kingaku = cashkoumoku(37).kingaku

        cashkoumoku(38).mei = "長期借入による収入"
        cashkoumoku(38).kingaku = 0
        ' Groups 91 and 94 are shown gross. Their credit totals here are the inflow, and their
        ' debit totals, negated, are the outflow in cashkoumoku(39). Credits of 1,000 and debits
        ' of 300 give +1,000 and -300, unlike cashkoumoku(37), which nets one group.
        hr = 91
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(38).kingaku = cashkoumoku(38).kingaku + cashkamokudata(j).kasitukikei
            End If
        Next
        hr = 94
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(38).kingaku = cashkoumoku(38).kingaku + cashkamokudata(j).kasitukikei
            End If
        Next

        cashkoumoku(39).mei = "長期借入金の返済による支出"
        cashkoumoku(39).kingaku = 0
        hr = 91
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(39).kingaku = cashkoumoku(39).kingaku + cashkamokudata(j).karitukikei
            End If
        Next
        hr = 94
        For i = 1 To 216
            If cashkamokuhen(i).senkamokuno = hr Then
                j = cashkamokuhen(i).kamokuno
                cashkoumoku(39).kingaku = cashkoumoku(39).kingaku + cashkamokudata(j).karitukikei
            End If
        Next
        cashkoumoku(39).kingaku = 0 - cashkoumoku(39).kingaku

        cashkoumoku(40).mei = "株式の発行による収入"
        cashkoumoku(40).kingaku = 0
        ' Groups 96 and 97 add closing minus opening, so a rise from 1,000 to 1,200 adds 200.
        For hr = 96 To 97
            For i = 1 To 216
                If cashkamokuhen(i).senkamokuno = hr Then
                    j = cashkamokuhen(i).kamokuno
                    cashkoumoku(40).kingaku = cashkoumoku(40).kingaku + cashkamokudata(j).kimatukingaku - cashkamokudata(j).kisyukingaku
                End If
            Next
        Next

        ' Only the label is set. kingaku keeps the 0 from the opening reset and still counts in
        ' cashkoumoku(42).
        cashkoumoku(41).mei = "配当金の支払額"

        cashkoumoku(42).mei = "財務活動によるキャッシュフロー"
        cashkoumoku(42).kingaku = 0
        For i = 37 To 41
            cashkoumoku(42).kingaku = cashkoumoku(42).kingaku + cashkoumoku(i).kingaku
        Next

        cashkoumoku(43).mei = "現金及び現金同等物の増加額"
        ' The net change is the sum of the three section totals, so all three must already be set.
        ' Operating 500, investing -200 and financing -50 give 250.
        cashkoumoku(43).kingaku = cashkoumoku(42).kingaku + cashkoumoku(36).kingaku + cashkoumoku(25).kingaku

        cashkoumoku(44).mei = "現金及び現金同等物の期首残高"
        cashkoumoku(44).kingaku = 0
        ' Opening cash is the opening balance of every account whose group is 1 to 21. The scan
        ' uses j and k because i holds the group here.
        For i = 1 To 21
            ' Groups 22 to 26, whose movements feed the deposit lines, lie outside the range 1 to
            ' 21 and so are not part of opening cash.
            For j = 1 To 216
                If cashkamokuhen(j).senkamokuno = i Then
                    k = cashkamokuhen(j).kamokuno
                    cashkoumoku(44).kingaku = cashkoumoku(44).kingaku + cashkamokudata(k).kisyukingaku
                End If
            Next
        Next

        cashkoumoku(45).mei = "現金及び現金同等物の期末残高"
        ' Closing cash is derived, not read from a file. Opening 1,000 plus a net change of 250
        ' gives 1,250.
        cashkoumoku(45).kingaku = cashkoumoku(44).kingaku + cashkoumoku(43).kingaku


    End Sub
End Module
