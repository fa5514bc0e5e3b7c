''' <summary>
''' Builds a month's journal work files from fixed-length random-access record files and draws the
''' printed journal page. prnsiwanyusen copies the matching records of month tuki from densiwake.dum
''' and/or suisiwake.dum into tukisort.dum, then regroups them by day into tukidata.dum; each pass
''' sets densort to the record's output position. Mode 3 first orders the densiwake records by
''' denban, and mode 5 instead gathers pending suisiwake records of months 1 to 13. wakusiwaprn
''' draws the frame and headings for a page, and hyoujisiwa prints the current global siwake into
''' one row and adds its amounts to karitoutal and kasitoutal. The two drawing routines share the
''' siwadoc helper and the same row geometry, rows 1 to 23 at y 36 + row * 10.
''' </summary>
Module prnsiwa

    Public sasihikisyouhizei As Long
    Public Structure TGshokamokudata
        Dim kakunin As Integer
        Dim toutal As Long
        Dim shodata1 As Long
        Dim shodata2 As Long
        Dim shodata3 As Long
        Dim zeinukikingaku As Long
        Dim shouhigaku As Long
    End Structure
    Public Structure TGshouhisyuukei
        Dim kakunin As Integer
        Dim data1 As Long
        Dim data2 As Long
        Dim data3 As Long
        Dim data4 As Long
        Dim data5 As Long
    End Structure
    Public prnsentaku As Integer
    ''' <summary>
    ''' Declared with upper bound 216, so each array holds 217 entries, indexed 0 to 216.
    ''' </summary>
    Public shokamoku(216) As TGshokamokudata
    Public goukeishokamoku(216) As TGshokamokudata
    Public shouhisyuukei As TGshouhisyuukei

    ''' <summary>
    ''' Mode a picks the sources and the order: 1 takes densiwake.dum, 2 takes suisiwake.dum, 3
    ''' takes both with the voucher records first, and 5 collects pending suisiwake records; any
    ''' other value only sets Sname. Each copy pass writes its k-th match at record k, so the output
    ''' is packed from 1 with no gaps. Later passes read only records 1 to the count kept in tukimax
    ''' or max, so older records past that count are left in the file and never read.
    ''' </summary>
    Public Sub prnsiwanyusen(ByVal a As Integer)

        Dim filename As String
        Dim j As Integer
        Dim max As Integer

        ' The work folder is fixed at c:\kosumodum, and every file below is opened relative to
        ' Sname, so both globals are overwritten on each call.
        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"

        Select Case a           '日付順
            Case 1
                tukimax = 0
                '起動ファイルの仕訳データー数が０より大きい場合
                If kaidata.maxdensiwake >= 1 Then
                    ''仕訳データのソート作成
                    filename = Sname + "\densiwake.dum"
                    ' Both files use Len(siwake) as the record length, so a record number
                    ' addresses one whole siwake. File numbers 1 and 2 are closed after each pass
                    ' so the next pass can reuse them, and tukisort.dum, written here, becomes the
                    ' input of the day pass.
                    FileOpen(1, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    filename = Sname + "\tukisort.dum"
                    FileOpen(2, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    max = 0
                    For n = 1 To kaidata.maxdensiwake
                        datashoki(1)
                        FileGet(1, siwake, n)
                        ' A record is kept when its month equals the global tuki, its flag is 1
                        ' and at least one amount is 1 or more. For example, a month-4 record with
                        ' karikingaku 0 and kasikingaku 0 is dropped even though its flag is 1.
                        If (tuki = siwake.tuki) And (siwake.flag = 1) _
                            AndAlso ((siwake.karikingaku >= 1) Or (siwake.kasikingaku >= 1)) Then
                            max = max + 1
                            siwake.densort = max
                            FilePut(2, siwake, siwake.densort)
                        End If
                    Next
                    FileClose(1)
                    FileClose(2)
                    ' This is set only when source records exist; tukimax was zeroed above, so an
                    ' empty source skips the day pass.
                    tukimax = max
                End If
                If tukimax >= 1 Then
                    filename = Sname + "\tukisort.dum"
                    FileOpen(1, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    filename = Sname + "\tukidata.dum"
                    FileOpen(2, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    max = 0
                    j = 1
                    ' This is a stable bucket pass by day. For each day from 1 to 31, the whole
                    ' tukisort file is scanned and the matches are appended, so a record whose hi
                    ' is outside 1 to 31 is not copied. For example, days 3, 1, 3 at positions 1
                    ' to 3 come out as 1, 3, 3, and the two day-3 records keep their order. The
                    ' cost is 31 scans of tukimax records.
                    Do
                        For n = 1 To tukimax
                            datashoki(1)
                            FileGet(1, siwake, n)
                            If j = siwake.hi Then
                                max = max + 1
                                siwake.densort = max
                                FilePut(2, siwake, siwake.densort)
                            End If
                        Next
                        j = j + 1
                    Loop While j <= 31
                    FileClose(1)
                    FileClose(2)
                End If
            Case 2      '日付順,入力順
                tukimax = 0
                '起動ファイルの仕訳データー数が０より大きい場合
                If kaidata.maxsuisiwake >= 1 Then
                    ''仕訳データのソート作成
                    filename = Sname + "\suisiwake.dum"
                    FileOpen(1, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    filename = Sname + "\tukisort.dum"
                    FileOpen(2, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    ' max is a local Integer that starts at 0, so counting begins at 1 here
                    ' without an explicit reset.
                    For n = 1 To kaidata.maxsuisiwake
                        datashoki(1)
                        FileGet(1, siwake, n)
                        If (tuki = siwake.tuki) And (siwake.flag = 1) _
                            AndAlso ((siwake.karikingaku >= 1) Or (siwake.kasikingaku >= 1)) Then
                            max = max + 1
                            siwake.densort = max
                            FilePut(2, siwake, siwake.densort)
                        End If
                    Next
                    FileClose(1)
                    FileClose(2)
                End If
                ' This is assigned outside the If, so an empty suisiwake gives tukimax 0 and the
                ' day pass is skipped.
                tukimax = max
                If tukimax >= 1 Then
                    filename = Sname + "\tukisort.dum"
                    FileOpen(1, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    filename = Sname + "\tukidata.dum"
                    FileOpen(2, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    max = 0
                    j = 1
                    Do
                        For n = 1 To tukimax
                            datashoki(1)
                            FileGet(1, siwake, n)
                            If j = siwake.hi Then
                                max = max + 1
                                siwake.densort = max
                                FilePut(2, siwake, siwake.densort)
                            End If
                        Next
                        j = j + 1
                    Loop While j <= 31
                    FileClose(1)
                    FileClose(2)
                End If
            Case 3      '伝票順
                ''仕訳データのソート作成
                tukimax = 0
                ' denstart begins at the densiwake record count and denend at 0. The filter loop
                ' lowers denstart to any smaller denban and raises denend to any larger one, and
                ' the voucher pass then walks that range.
                Dim denstart As Long
                Dim denend As Long
                denend = 0
                denstart = kaidata.maxdensiwake
                '起動ファイルの仕訳データー数が０より大きい場合
                If kaidata.maxdensiwake >= 1 Then
                    ''伝票ファイル
                    filename = Sname + "\densiwake.dum"
                    FileOpen(1, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    filename = Sname + "\densort.dum"
                    FileOpen(2, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    max = 0
                    For n = 1 To kaidata.maxdensiwake
                        datashoki(1)
                        FileGet(1, siwake, n)
                        If (tuki = siwake.tuki) And (siwake.flag = 1) _
                           AndAlso ((siwake.karikingaku >= 1) Or (siwake.kasikingaku >= 1)) Then
                            max = max + 1
                            siwake.densort = max
                            '最小最大伝票番号の得る
                            If denstart > siwake.denban Then
                                denstart = siwake.denban
                            End If
                            If denend < siwake.denban Then
                                denend = siwake.denban
                            End If
                            FilePut(2, siwake, siwake.densort)
                        End If
                    Next
                    FileClose(1)
                    FileClose(2)
                End If
                tukimax = max
                If tukimax >= 1 Then
                    ''伝票ファイル
                    filename = Sname + "\densort.dum"
                    FileOpen(1, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    filename = Sname + "\tukisort.dum"
                    FileOpen(2, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    max = 0
                    ' Orders the month's voucher records by denban. It scans densort.dum once for
                    ' each number from denstart to denend and appends the matches to tukisort.dum,
                    ' so records that share a denban keep their filter order. For example, denban
                    ' 12, 10, 12 come out as 10, 12, 12.
                    For j = denstart To denend
                        For m = 1 To tukimax
                            datashoki(1)
                            FileGet(1, siwake, m)
                            If j = siwake.denban Then
                                max = max + 1
                                siwake.densort = max
                                FilePut(2, siwake, siwake.densort)
                            End If
                        Next
                    Next
                    FileClose(1)
                    FileClose(2)
                End If
                ' max is not reset here, so the sequential records are appended after the voucher
                ' records. With 5 voucher records, the first sequential match goes to record 6.
                If kaidata.maxsuisiwake >= 1 Then
                    ''遂次のデータの処理
                    filename = Sname + "\suisiwake.dum"
                    FileOpen(1, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    filename = Sname + "\tukisort.dum"
                    FileOpen(2, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    For n = 1 To kaidata.maxsuisiwake
                        datashoki(1)
                        FileGet(1, siwake, n)
                        If (tuki = siwake.tuki) And (siwake.flag = 1) _
                            AndAlso ((siwake.karikingaku >= 1) Or (siwake.kasikingaku >= 1)) Then
                            max = max + 1
                            siwake.densort = max
                            FilePut(2, siwake, siwake.densort)
                        End If
                    Next
                    FileClose(1)
                    FileClose(2)
                End If
                ' tukimax now covers both groups. Because the day pass is stable, each day lists
                ' its voucher records in denban order ahead of its sequential records.
                tukimax = max
                If tukimax >= 1 Then
                    filename = Sname + "\tukisort.dum"
                    FileOpen(1, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    filename = Sname + "\tukidata.dum"
                    FileOpen(2, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    max = 0
                    j = 1
                    Do
                        For n = 1 To tukimax
                            datashoki(1)
                            FileGet(1, siwake, n)
                            If j = siwake.hi Then
                                max = max + 1
                                siwake.densort = max
                                FilePut(2, siwake, siwake.densort)
                            End If
                        Next
                        j = j + 1
                    Loop While j <= 31
                    FileClose(1)
                    FileClose(2)

                End If

            ' Unlike the other modes, this keeps every suisiwake record of months 1 to 13 whose
            ' flag is 1 or 9. There is no amount test and no day pass.
            Case 5      '月別未処理データ
                If kaidata.maxsuisiwake >= 1 Then
                    ''遂次のデータの処理
                    filename = Sname + "\suisiwake.dum"
                    FileOpen(1, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    filename = Sname + "\tukisort.dum"
                    FileOpen(2, filename, OpenMode.Random, OpenAccess.Default, OpenShare.Default, Len(siwake))
                    For n = 1 To kaidata.maxsuisiwake
                        datashoki(1)
                        FileGet(1, siwake, n)
                        If ((siwake.tuki >= 1 And siwake.tuki <= 13) And ((siwake.flag = 1) Or _
                            (siwake.flag = 9))) Then
                            max = max + 1
                            siwake.densort = max
                            FilePut(2, siwake, siwake.densort)
                        End If
                    Next
                    FileClose(1)
                    FileClose(2)
                End If
                ' kaidata.maxsuisiwake then holds the number of records packed into tukisort.dum;
                ' when suisiwake is empty this is 0. Nothing is written back to suisiwake.dum
                ' here.
                kaidata.maxsuisiwake = max
        End Select
    End Sub

    ' Only its drawing routines are used; the page itself belongs to the caller's document.
    Private siwadoc As New CsmCtl.CsmDocument

    ''' <summary>
    ''' Draws the journal frame: 23 rows of 10 from y 46 under a heading band from y 36, the
    ''' column rules, the title, 商号, the page number (pageno, which the caller counts) and the
    ''' column headings. The amount columns end at x 164 and 193, where the rows and 合計 print.
    ''' </summary>
    Public Sub wakusiwaprn(ByVal row As Single, ByVal lm As Single, ByVal tm As Single, ByVal sfont As Font, ByVal sdrawformat As StringFormat, ByVal spen As Pen, ByVal sbrush As SolidBrush, ByVal g As System.Drawing.Graphics)
        ' zandaka is never assigned, so every drawing call below receives 0 for it.
        Dim zandaka As Integer
        Dim i As Integer
        Dim x2 As Single
        Dim tstr As String = ""
        With siwadoc
            .setsen(spen, sbrush, 1, 0.5)
            .hyouRectangle(15, 36, 195, 276, zandaka, 0, lm, tm, spen, sbrush, g)
            ' Rule i is at y 36 + i * 10, the same top edge hyoujisiwa uses for row i. Row i
            ' therefore sits between rule i and rule i + 1, or between rule 23 and the frame
            ' bottom for row 23.
            For i = 1 To 23
                x2 = 36 + i * 10
                .setsen(spen, sbrush, 1, 0.25)
                .hyouLine(15, x2, 195, x2, zandaka, 0, lm, tm, spen, sbrush, g)
                ' Splits the partner line from the description line of row i.
                .setsen(spen, sbrush, 2, 0.25)
                .hyouLine(93, x2 + 5, 140, x2 + 5, zandaka, 0, lm, tm, spen, sbrush, g)
            Next
            ' Column rules at x 27, 60, 93, 140 and 166 split the columns in this order: date,
            ' debit account, credit account, partner and description, debit amount and credit
            ' amount.
            .setsen(spen, sbrush, 1, 0.25)
            .hyouLine(27, 36, 27, 276, zandaka, 0, lm, tm, spen, sbrush, g)
            .hyouLine(60, 36, 60, 276, zandaka, 0, lm, tm, spen, sbrush, g)
            .hyouLine(93, 36, 93, 276, zandaka, 0, lm, tm, spen, sbrush, g)
            .hyouLine(140, 36, 140, 276, zandaka, 0, lm, tm, spen, sbrush, g)
            .hyouLine(166, 36, 166, 276, zandaka, 0, lm, tm, spen, sbrush, g)
            ' The title, the 商号 and page line, and the headings use sizes 16, 10 and 9 in turn, so
            ' each block sets its own size first.
            .setfont(sfont, 16, 0, 0, 0)
            .setsuumoji(0, sdrawformat)
            tstr = "【  仕　　訳　　帳  】"
            .hyoujitext(75, 14, tstr, zandaka, lm, tm, sfont, sdrawformat, 0, g)
            .setfont(sfont, 10, 0, 0, 0)
            tstr = "商号：" & Trim(kaidata.shogo)
            .hyoujitext(15, 29, tstr, zandaka, lm, tm, sfont, sdrawformat, 0, g)
            ' Str puts a leading space before a non-negative number, so page 3 prints as " 3頁".
            tstr = Str(pageno) & "頁"
            .hyoujitext(180, 29, tstr, zandaka, lm, tm, sfont, sdrawformat, 0, g)
            .setfont(sfont, 9, 0, 0, 0)
            .hyoujitext(17, 39, "月日", zandaka, lm, tm, sfont, sdrawformat, 0, g)
            .hyoujitext(36, 39, "借方科目", zandaka, lm, tm, sfont, sdrawformat, 0, g)
            .hyoujitext(69, 39, "貸方科目", zandaka, lm, tm, sfont, sdrawformat, 0, g)
            .hyoujitext(102, 39, "相手先・摘要", zandaka, lm, tm, sfont, sdrawformat, 0, g)
            .hyoujitext(145, 39, "借方金額", zandaka, lm, tm, sfont, sdrawformat, 0, g)
            .hyoujitext(172, 39, "貸方金額", zandaka, lm, tm, sfont, sdrawformat, 0, g)
        End With
    End Sub

    ''' <summary>
    ''' Prints the current siwake in row row (y 36 + row * 10): the date, the debit and credit code
    ''' and name with the sub-account below, the partner over the description, and the two amounts,
    ''' which it adds to karitoutal and kasitoutal.
    ''' </summary>
    Public Sub hyoujisiwa(ByVal row As Single, ByVal lm As Single, ByVal tm As Single, ByVal sfont As Font, ByVal sdrawformat As StringFormat, ByVal g As System.Drawing.Graphics)
        Dim wstr1 As String
        Dim wstr2 As String
        Dim zandaka As Integer
        Dim y As Single = 36 + row * 10
        With siwadoc
            .setfont(sfont, 8, 0, 0, 0)
            .setsuumoji(0, sdrawformat)
            ' Month 13 prints as the closing month, as the ledger does.
            If siwake.tuki = 13 Then
                ' Characters 3 and 4 of kimatuhi are taken as the month. Val, Str and Trim turn a
                ' value such as "03" into "3", which the padding below then prints as " 3".
                wstr1 = Trim(Str(Val(Mid(kaidata.kimatuhi, 3, 2))))
            Else
                wstr1 = Trim(Str(siwake.tuki))
            End If
            ' A single-digit month or day is padded with a leading space so the date keeps a fixed
            ' width. Month 3, day 5 prints as " 3. 5", and month 11, day 20 prints as "11.20".
            If Len(wstr1) = 1 Then wstr1 = " " & wstr1
            wstr2 = Trim(Str(siwake.hi))
            If Len(wstr2) = 1 Then wstr2 = " " & wstr2
            .hyoujitext(17, y + 1, wstr1 & "." & wstr2, zandaka, lm, tm, sfont, sdrawformat, 0, g)
            ' A zero code means that side has no account, so its code, name and sub-account are
            ' all skipped. The name is looked up in kamoku by karicodeno, not by the code itself.
            If siwake.karicode <> 0 Then
                .hyoujinum(35, y + 1, siwake.karicode, zandaka, 4, lm, tm, sfont, sdrawformat, 0, g)
                .hyoujitext(36, y + 1, Trim(kamoku(siwake.karicodeno).hyoukamomei), zandaka, lm, tm, sfont, sdrawformat, 0, g)
                .hyoujitext(36, y + 5.5, Trim(siwake.karihojomei), zandaka, lm, tm, sfont, sdrawformat, 0, g)
            End If
            If siwake.kasicode <> 0 Then
                .hyoujinum(68, y + 1, siwake.kasicode, zandaka, 4, lm, tm, sfont, sdrawformat, 0, g)
                .hyoujitext(69, y + 1, Trim(kamoku(siwake.kasicodeno).hyoukamomei), zandaka, lm, tm, sfont, sdrawformat, 0, g)
                .hyoujitext(69, y + 5.5, Trim(siwake.kasihojomei), zandaka, lm, tm, sfont, sdrawformat, 0, g)
            End If
            ' Partner and description use size 7 so that both lines fit in the 10-unit row. They
            ' print at y + 0.8 and y + 5.8, on either side of the rule that wakusiwaprn draws at y
            ' + 5.
            .setfont(sfont, 7, 0, 0, 0)
            .hyoujitext(94, y + 0.8, Trim(siwake.aitesaki), zandaka, lm, tm, sfont, sdrawformat, 0, g)
            .hyoujitext(94, y + 5.8, Trim(siwake.tekiyou), zandaka, lm, tm, sfont, sdrawformat, 0, g)
            .setfont(sfont, 9, 0, 0, 0)
            ' The amounts use setsuumoji(1). The next call sets setsuumoji(0) again at its top,
            ' before the date and names are drawn.
            .setsuumoji(1, sdrawformat)
            .hyoujinum(164, y + 1, siwake.karikingaku, zandaka, 12, lm, tm, sfont, sdrawformat, 0, g)
            ' Both amounts are added even when they are zero. Nothing in this module clears
            ' karitoutal or kasitoutal, so they accumulate across every call.
            karitoutal = karitoutal + siwake.karikingaku
            .hyoujinum(193, y + 1, siwake.kasikingaku, zandaka, 12, lm, tm, sfont, sdrawformat, 0, g)
            kasitoutal = kasitoutal + siwake.kasikingaku
        End With
    End Sub
End Module
