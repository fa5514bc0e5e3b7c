' Reads, writes, filters and totals fixed-length journal records in random-access files under
' c:\kosumodum; a chooses the operation and b is the starting record for the scan steps. All data
' passes through fields of DataTeigi. siwake is the single record buffer that every read fills and
' every write saves, while tukimax, tuki, prndatano and the kamokuzan and hojozan arrays carry
' counts, the selected month and totals between calls. suisiwake.dum holds every entry at record
' denno. The filter steps copy entries flagged 1 for month tuki into tukisort.dum or tukidata.dum,
' renumber densort from 1 so it equals the record position, and set tukimax to the count. Steps 0,
' 1, 11, 4, 51 and 53 then read those files and depend on tukimax from an earlier filter step.
Partial Module Snyusen
    Public Sub siwakenyusen(ByVal a As Integer, ByVal b As Integer)
        Dim hackhq As String
        Dim hackdq As String
        Dim Phojono As Integer
        Dim Pkamokuno As Integer
        Dim Psheet As Integer
        Dim pp As Integer
        Dim Sr As System.IO.StreamReader = Nothing
        ' DriveRoot and Sname are overwritten on every call, so every path below resolves under
        ' c:\kosumodum whatever a caller set beforehand.
        DataTeigi.DriveRoot = "c:"
        DataTeigi.Sname = DataTeigi.DriveRoot & "\kosumodum"
        Try
            ' Each branch that opens files closes its own file numbers before finishing normally,
            ' so the next call can reuse the same numbers, including the recursive call in case 0.
            Select Case a
                Case 0 '全線
                    ' prngyou counts the records taken, and karitoutal and kasitoutal sum their
                    ' debit and credit amounts; none of the three is reset here, so their starting
                    ' values come from the caller.
                    DataTeigi.prndatano = 0
                    Do
                        ' With tukimax 0 the walk ends before any record is read; Exit Sub still
                        ' passes through the Finally block.
                        If DataTeigi.prndatano = DataTeigi.tukimax Then Exit Sub
                        DataTeigi.prndatano = DataTeigi.prndatano + 1
                        ' The recursive call gets its own copy of b, so prndatano is moved here to
                        ' the flagged record that step 1 found.
                        siwakenyusen(1, DataTeigi.prndatano)
                        ' Example with tukimax 3, record 1 unflagged and record 2 flagged:
                        ' prndatano becomes 1, case 1 reads record 1, moves to 2 and stops, so
                        ' prndatano is set to 2 and record 2's amounts are added. The next pass
                        ' moves to 3, and the walk ends after adding it. densort can serve as the
                        ' new position because it equals the record number in tukidata.dum.
                        If DataTeigi.siwake.flag = 1 Then DataTeigi.prndatano = DataTeigi.siwake.densort
                        ' If the scan stopped on an unflagged last record, prndatano is not moved,
                        ' but the count and totals are still updated from whatever siwake holds
                        ' after case 1.
                        DataTeigi.prngyou = DataTeigi.prngyou + 1
                        DataTeigi.karitoutal = DataTeigi.karitoutal + DataTeigi.siwake.karikingaku
                        DataTeigi.kasitoutal = DataTeigi.kasitoutal + DataTeigi.siwake.kasikingaku
                        ' Checked again after the move, so reaching the final record ends the walk
                        ' without another read past tukimax.
                        If DataTeigi.prndatano = DataTeigi.tukimax Then Exit Sub
                    Loop
                ' Scans tukidata.dum forward from record b until it finds a record with flag 1 or
                ' the record whose densort equals tukimax, and leaves that record in siwake for
                ' the caller; b is a ByVal copy, so the caller's variable is unchanged.
                Case 1
                    hackhq = DataTeigi.Sname & "\tukidata.dum"
                    FileOpen(1, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    Do
                        FileGet(1, DataTeigi.siwake, b)
                        ' The last-record test relies on densort matching the record number, which
                        ' every step that writes tukidata.dum maintains.
                        If DataTeigi.siwake.flag = 1 Or DataTeigi.siwake.densort = DataTeigi.tukimax Then
                            If DataTeigi.siwake.densort = DataTeigi.tukimax Then
                                If DataTeigi.siwake.flag <> 1 Then
                                    DataTeigi.datashoki(1)
                                End If
                            End If
                            Exit Do
                        Else
                            ' Second stop for when densort never reaches tukimax: b is never
                            ' raised past tukimax, so the scan reads no further than the record
                            ' count.
                            If b >= DataTeigi.tukimax Then Exit Do
                            b = b + 1
                        End If
                    Loop
                    FileClose(1)
                ' Mirror of case 1 that scans backward from b, stopping at a flagged record or at
                ' densort 1, the first record of tukidata.dum.
                Case 11
                    hackhq = DataTeigi.Sname & "\tukidata.dum"
                    FileOpen(1, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    Do
                        FileGet(1, DataTeigi.siwake, b)
                        If DataTeigi.siwake.flag = 1 Or DataTeigi.siwake.densort = 1 Then
                            Exit Do
                        Else
                            If b < 1 Then Exit Do
                            b = b - 1
                        End If
                    Loop
                    FileClose(1)
                ' Saves the entry in siwake to both files: at record denno in suisiwake.dum and at
                ' record densort in tukidata.dum, so both numbers must already be set to at least
                ' 1, since random-file records start at 1.
                Case 2
                    hackhq = DataTeigi.Sname & "\suisiwake.dum"
                    FileOpen(1, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    FilePut(1, DataTeigi.siwake, DataTeigi.siwake.denno)
                    FileClose(1)
                    hackdq = DataTeigi.Sname & "\tukidata.dum"
                    FileOpen(2, hackdq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    FilePut(2, DataTeigi.siwake, DataTeigi.siwake.densort)
                    FileClose(2)
                ' Builds a day-ordered tukidata.dum for one account. Flagged entries of month tuki
                ' that have an amount of at least 1 and carry suikamoku.kamokucode on either side
                ' go to tukisort.dum, then are copied day by day to tukidata.dum while maezandata
                ' is adjusted by each one.
                Case 3
                    DataTeigi.tukimax = 0
                    DataTeigi.datashoki(1)
                    Pkamokuno = 0
                    ' With maxsuisiwake below 1 no file is opened, Pkamokuno stays 0, and the GoTo
                    ' below ends the step with tukimax 0.
                    If DataTeigi.kaidata.maxsuisiwake >= 1 Then
                        hackhq = DataTeigi.Sname & "\suisiwake.dum"
                        FileOpen(3, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                        hackdq = DataTeigi.Sname & "\tukisort.dum"
                        FileOpen(4, hackdq, OpenMode.Random, , , Len(DataTeigi.siwake))
                        For Psheet = 1 To DataTeigi.kaidata.maxsuisiwake
                            DataTeigi.datashoki(1)
                            FileGet(3, DataTeigi.siwake, Psheet)
                            ' Same month and flag filter as cases 6, 7, 8, 9 and 32. Each kept
                            ' record gets the next densort and is written at that position, so
                            ' tukisort.dum positions 1 to n are filled without gaps.
                            If DataTeigi.tuki = DataTeigi.siwake.tuki And DataTeigi.siwake.flag = 1 Then
                                If DataTeigi.siwake.karikingaku >= 1 Or DataTeigi.siwake.kasikingaku >= 1 Then
                                    ' When suikamoku.hojono is set, a side matches only if both
                                    ' its account code and its sub number equal the selection;
                                    ' otherwise the code alone decides. The debit side is tested
                                    ' first, and ElseIf stops a record that matches on both sides
                                    ' from being written twice.
                                    If DataTeigi.suikamoku.hojono >= 1 Then
                                        If DataTeigi.siwake.karicode = DataTeigi.suikamoku.kamokucode And DataTeigi.siwake.karihojono = DataTeigi.suikamoku.hojono Then
                                            Pkamokuno = Pkamokuno + 1
                                            DataTeigi.siwake.densort = Pkamokuno
                                            FilePut(4, DataTeigi.siwake, DataTeigi.siwake.densort)
                                        ElseIf DataTeigi.siwake.kasicode = DataTeigi.suikamoku.kamokucode And DataTeigi.siwake.kasihojono = DataTeigi.suikamoku.hojono Then
                                            Pkamokuno = Pkamokuno + 1
                                            DataTeigi.siwake.densort = Pkamokuno
                                            FilePut(4, DataTeigi.siwake, DataTeigi.siwake.densort)
                                        End If
                                    Else
                                        If DataTeigi.siwake.karicode = DataTeigi.suikamoku.kamokucode Then
                                            Pkamokuno = Pkamokuno + 1
                                            DataTeigi.siwake.densort = Pkamokuno
                                            FilePut(4, DataTeigi.siwake, DataTeigi.siwake.densort)
                                        ElseIf DataTeigi.siwake.kasicode = DataTeigi.suikamoku.kamokucode Then
                                            Pkamokuno = Pkamokuno + 1
                                            DataTeigi.siwake.densort = Pkamokuno
                                            FilePut(4, DataTeigi.siwake, DataTeigi.siwake.densort)
                                        End If
                                    End If
                                End If
                            End If
                        Next
                        FileClose(3)
                        FileClose(4)
                    End If
                    ' tukimax now counts the matched records, which occupy tukisort.dum records 1
                    ' to tukimax.
                    DataTeigi.tukimax = Pkamokuno
                    ' When nothing matched, GoTo syuuryou skips the day sort and leaves
                    ' tukidata.dum untouched.
                    If DataTeigi.tukimax < 1 Then GoTo syuuryou
                    hackhq = DataTeigi.Sname & "\tukisort.dum"
                    FileOpen(5, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    hackdq = DataTeigi.Sname & "\tukidata.dum"
                    FileOpen(6, hackdq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    ' Day sort: for each day pp from 1 to 31, the whole of tukisort.dum is
                    ' scanned, and records whose hi equals pp are appended to tukidata.dum, so
                    ' order within a day follows tukisort.dum order. Example: hi values 5, 2, 5 in
                    ' records 1 to 3 come out as record 2, then 1, then 3. Records with hi outside
                    ' 1 to 31 are not copied, yet tukimax keeps the tukisort.dum count.
                    Pkamokuno = 0 : pp = 1
                    Do
                        For Psheet = 1 To DataTeigi.tukimax
                            DataTeigi.datashoki(1)
                            FileGet(5, DataTeigi.siwake, Psheet)
                            If pp = DataTeigi.siwake.hi Then
                                Pkamokuno = Pkamokuno + 1
                                DataTeigi.siwake.densort = Pkamokuno
                                FilePut(6, DataTeigi.siwake, DataTeigi.siwake.densort)
                                ' maezandata is not reset here, so it continues from the caller's
                                ' value. Account codes up to 300, 711 to 869 and 921 to 926 rise
                                ' with debits and fall with credits; all other codes move the
                                ' opposite way. Example: for code 150, a debit of 1000 and a
                                ' credit of 400 leave +600; for code 500 the same entries give
                                ' −600.
                                If DataTeigi.siwake.karicode = DataTeigi.suikamoku.kamokucode Then
                                    Select Case DataTeigi.suikamoku.kamokucode
                                        Case Is <= 300, 711 To 869, 921 To 926
                                            DataTeigi.maezandata = DataTeigi.maezandata + DataTeigi.siwake.karikingaku
                                        Case Else
                                            DataTeigi.maezandata = DataTeigi.maezandata - DataTeigi.siwake.karikingaku
                                    End Select
                                End If
                                ' This is a separate If rather than ElseIf, so a record with the
                                ' account on both sides changes maezandata twice; with equal debit
                                ' and credit amounts the two changes cancel.
                                If DataTeigi.siwake.kasicode = DataTeigi.suikamoku.kamokucode Then
                                    Select Case DataTeigi.suikamoku.kamokucode
                                        Case Is <= 300, 711 To 869, 921 To 926
                                            DataTeigi.maezandata = DataTeigi.maezandata - DataTeigi.siwake.kasikingaku
                                        Case Else
                                            DataTeigi.maezandata = DataTeigi.maezandata + DataTeigi.siwake.kasikingaku
                                    End Select
                                End If
                            End If
                        Next
                        pp = pp + 1
                    Loop Until pp > 31
                    FileClose(5)
                    FileClose(6)

                ' Rebuilds per-account monthly totals for months 1 to 13 and accounts 1 to 216
                ' from all of suisiwake.dum, not only month tuki; the reset loop also stores each
                ' account index in kamokuno.
                Case 31
                    Pkamokuno = 1
                    Do
                        For Phojono = 1 To 216
                            DataTeigi.kamokuzan(Pkamokuno, Phojono).karitukikei = 0
                            DataTeigi.kamokuzan(Pkamokuno, Phojono).kasitukikei = 0
                            DataTeigi.kamokuzan(Pkamokuno, Phojono).kamokuno = Phojono
                        Next
                        Pkamokuno = Pkamokuno + 1
                    Loop Until Pkamokuno > 13
                    hackhq = DataTeigi.Sname & "\suisiwake.dum"
                    FileOpen(2, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    For Psheet = 1 To DataTeigi.kaidata.maxsuisiwake
                        DataTeigi.datashoki(1)
                        FileGet(2, DataTeigi.siwake, Psheet)
                        ' Entries with tuki below 1 or a flag other than 1 are skipped, and a side
                        ' whose codeno is 0 adds nothing. Example: a flagged month-4 entry with
                        ' karicodeno 12, kasicodeno 30 and 1000 on both sides adds 1000 to
                        ' kamokuzan(4, 12).karitukikei and to kamokuzan(4, 30).kasitukikei.
                        If DataTeigi.siwake.flag = 1 And DataTeigi.siwake.tuki >= 1 Then
                            If DataTeigi.siwake.karicodeno >= 1 Then
                                Pkamokuno = DataTeigi.siwake.tuki
                                Phojono = DataTeigi.siwake.karicodeno
                                DataTeigi.kamokuzan(Pkamokuno, Phojono).karitukikei = DataTeigi.kamokuzan(Pkamokuno, Phojono).karitukikei + DataTeigi.siwake.karikingaku
                            End If
                            If DataTeigi.siwake.kasicodeno >= 1 Then
                                Pkamokuno = DataTeigi.siwake.tuki
                                Phojono = DataTeigi.siwake.kasicodeno
                                DataTeigi.kamokuzan(Pkamokuno, Phojono).kasitukikei = DataTeigi.kamokuzan(Pkamokuno, Phojono).kasitukikei + DataTeigi.siwake.kasikingaku
                            End If
                        End If
                    Next
                    FileClose(2)
                ' Copies month tuki's flagged entries straight to tukidata.dum in file order,
                ' renumbered from 1, with no amount filter and no day sort. tukimax becomes their
                ' count, or 0 when maxsuisiwake is below 1.
                Case 32
                    DataTeigi.tukimax = 0
                    DataTeigi.datashoki(1)
                    If DataTeigi.kaidata.maxsuisiwake >= 1 Then
                        hackhq = DataTeigi.Sname & "\suisiwake.dum"
                        FileOpen(3, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                        hackdq = DataTeigi.Sname & "\tukidata.dum"
                        FileOpen(4, hackdq, OpenMode.Random, , , Len(DataTeigi.siwake))
                        Pkamokuno = 0
                        For Psheet = 1 To DataTeigi.kaidata.maxsuisiwake
                            DataTeigi.datashoki(1)
                            FileGet(3, DataTeigi.siwake, Psheet)
                            If DataTeigi.tuki = DataTeigi.siwake.tuki And DataTeigi.siwake.flag = 1 Then
                                Pkamokuno = Pkamokuno + 1
                                DataTeigi.siwake.densort = Pkamokuno
                                FilePut(4, DataTeigi.siwake, DataTeigi.siwake.densort)
                            End If
                        Next
                        FileClose(3)
                        FileClose(4)
                    End If
                    DataTeigi.tukimax = Pkamokuno
                ' Runs only the day sort of cases 3 and 9 on whatever tukisort.dum already holds,
                ' so a filter step that wrote tukisort.dum and set tukimax must run first; with
                ' tukimax 0 the For loop makes no passes.
                Case 4
                    hackhq = DataTeigi.Sname & "\tukisort.dum"
                    FileOpen(1, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    hackdq = DataTeigi.Sname & "\tukidata.dum"
                    FileOpen(2, hackdq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    Pkamokuno = 0 : pp = 1
                    Do
                        For Psheet = 1 To DataTeigi.tukimax
                            DataTeigi.datashoki(1)
                            FileGet(1, DataTeigi.siwake, Psheet)
                            If pp = DataTeigi.siwake.hi Then
                                Pkamokuno = Pkamokuno + 1
                                DataTeigi.siwake.densort = Pkamokuno
                                FilePut(2, DataTeigi.siwake, DataTeigi.siwake.densort)
                            End If
                        Next
                        pp = pp + 1
                    Loop Until pp > 31
                    FileClose(1)
                    FileClose(2)
                ' Writes records 1 to 216 of the file for month tuki, each prepared by
                ' datashoki(10) and given kamokuno equal to its record number.
                Case 5
                    ' Str puts a leading space before a positive number and Trim removes it, so
                    ' month 4 gives toukamozan4.dum.
                    hackhq = DataTeigi.Sname & "\toukamozan" & Trim(Str(DataTeigi.tuki)) & ".dum"
                    FileOpen(5, hackhq, OpenMode.Random, , , Len(DataTeigi.dummykamokuzan))
                    For Psheet = 1 To 216
                        DataTeigi.datashoki(10)
                        DataTeigi.dummykamokuzan.kamokuno = Psheet
                        FilePut(5, DataTeigi.dummykamokuzan, Psheet)
                    Next
                    FileClose(5)
                ' Recomputes kamokuzan totals for month tuki only, from tukidata.dum records 1 to
                ' tukimax. No flag or month test is made here, so the totals reflect exactly what
                ' the last filter step wrote to that file.
                Case 51
                    hackhq = DataTeigi.Sname & "\tukidata.dum"
                    FileOpen(2, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    For Phojono = 1 To 216
                        DataTeigi.kamokuzan(DataTeigi.tuki, Phojono).karitukikei = 0
                        DataTeigi.kamokuzan(DataTeigi.tuki, Phojono).kasitukikei = 0
                    Next
                    Psheet = 1
                    ' Do While tests first, so no record is read when tukimax is 0.
                    Do While Psheet <= DataTeigi.tukimax
                        DataTeigi.datashoki(1)
                        FileGet(2, DataTeigi.siwake, Psheet)
                        ' A codeno of 0 means that side adds nothing to any account.
                        If DataTeigi.siwake.karicodeno >= 1 Then
                            Phojono = DataTeigi.siwake.karicodeno
                            DataTeigi.kamokuzan(DataTeigi.tuki, Phojono).karitukikei = DataTeigi.kamokuzan(DataTeigi.tuki, Phojono).karitukikei + DataTeigi.siwake.karikingaku
                        End If
                        If DataTeigi.siwake.kasicodeno >= 1 Then
                            Phojono = DataTeigi.siwake.kasicodeno
                            DataTeigi.kamokuzan(DataTeigi.tuki, Phojono).kasitukikei = DataTeigi.kamokuzan(DataTeigi.tuki, Phojono).kasitukikei + DataTeigi.siwake.kasikingaku
                        End If
                        Psheet = Psheet + 1
                    Loop
                    FileClose(2)
                ' Sets hojozan(tuki, n) for each sub-account n from 1 to maxhojo: zero totals, its
                ' own number, and the account number read from hojo.dum record n. Other months are
                ' untouched.
                Case 52
                    hackdq = DataTeigi.Sname & "\hojo.dum"
                    FileOpen(5, hackdq, OpenMode.Random, , , Len(DataTeigi.AuxiliaryBuffer))
                    For Psheet = 1 To DataTeigi.kaidata.maxhojo
                        DataTeigi.datashoki(2)
                        FileGet(5, DataTeigi.AuxiliaryBuffer, Psheet)
                        DataTeigi.dummyhojozan.karitukikei = 0
                        DataTeigi.dummyhojozan.kasitukikei = 0
                        DataTeigi.dummyhojozan.kingaku = 0
                        DataTeigi.dummyhojozan.hojono = Psheet
                        DataTeigi.dummyhojozan.kamokuno = DataTeigi.AuxiliaryBuffer.kamokuno
                        DataTeigi.hojozan(DataTeigi.tuki, Psheet) = DataTeigi.dummyhojozan
                    Next
                    FileClose(5)
                ' Adds tukidata.dum amounts onto hojozan without clearing it first, so a second
                ' run adds the same amounts again unless case 52 zeros month tuki in between. The
                ' month index comes from each record's own tuki, not from DataTeigi.tuki.
                Case 53
                    hackhq = DataTeigi.Sname & "\tukidata.dum"
                    FileOpen(6, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    For Psheet = 1 To DataTeigi.tukimax
                        DataTeigi.datashoki(1)
                        FileGet(6, DataTeigi.siwake, Psheet)
                        If DataTeigi.siwake.karihojono >= 1 Then
                            ' Example: a month-4 record with karihojono 7 and a debit of 2000 adds
                            ' 2000 to hojozan(4, 7).karitukikei; a sub number of 0 on a side skips
                            ' that side.
                            Pkamokuno = DataTeigi.siwake.tuki
                            Phojono = DataTeigi.siwake.karihojono
                            DataTeigi.hojozan(Pkamokuno, Phojono).karitukikei = DataTeigi.hojozan(Pkamokuno, Phojono).karitukikei + DataTeigi.siwake.karikingaku
                        End If
                        If DataTeigi.siwake.kasihojono >= 1 Then
                            Pkamokuno = DataTeigi.siwake.tuki
                            Phojono = DataTeigi.siwake.kasihojono
                            DataTeigi.hojozan(Pkamokuno, Phojono).kasitukikei = DataTeigi.hojozan(Pkamokuno, Phojono).kasitukikei + DataTeigi.siwake.kasikingaku
                        End If
                    Next
                    FileClose(6)
                ' Full rebuild of hojozan for months 1 to 13 and sub numbers 1 to 50 from every
                ' flagged entry in suisiwake.dum; it is the sub-account counterpart of case 31.
                Case 54
                    Pkamokuno = 1
                    Do
                        For Phojono = 1 To 50
                            DataTeigi.hojozan(Pkamokuno, Phojono).karitukikei = 0
                            DataTeigi.hojozan(Pkamokuno, Phojono).kasitukikei = 0
                            DataTeigi.hojozan(Pkamokuno, Phojono).hojono = Phojono
                        Next
                        Pkamokuno = Pkamokuno + 1
                    Loop Until Pkamokuno > 13
                    hackhq = DataTeigi.Sname & "\suisiwake.dum"
                    FileOpen(6, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    For Psheet = 1 To DataTeigi.kaidata.maxsuisiwake
                        DataTeigi.datashoki(1)
                        FileGet(6, DataTeigi.siwake, Psheet)
                        If DataTeigi.siwake.flag = 1 Then
                            If DataTeigi.siwake.karihojono >= 1 Then
                                Pkamokuno = DataTeigi.siwake.tuki
                                Phojono = DataTeigi.siwake.karihojono
                                DataTeigi.hojozan(Pkamokuno, Phojono).karitukikei = DataTeigi.hojozan(Pkamokuno, Phojono).karitukikei + DataTeigi.siwake.karikingaku
                            End If
                            If DataTeigi.siwake.kasihojono >= 1 Then
                                Pkamokuno = DataTeigi.siwake.tuki
                                Phojono = DataTeigi.siwake.kasihojono
                                DataTeigi.hojozan(Pkamokuno, Phojono).kasitukikei = DataTeigi.hojozan(Pkamokuno, Phojono).kasitukikei + DataTeigi.siwake.kasikingaku
                            End If
                        End If
                    Next
                    FileClose(6)
                ' Same filter into tukidata.dum as case 32, but datashoki(1) is not called before
                ' the files are opened.
                Case 6
                    DataTeigi.tukimax = 0
                    Pkamokuno = 0
                    If DataTeigi.kaidata.maxsuisiwake >= 1 Then
                        hackhq = DataTeigi.Sname & "\suisiwake.dum"
                        FileOpen(3, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                        hackdq = DataTeigi.Sname & "\tukidata.dum"
                        FileOpen(4, hackdq, OpenMode.Random, , , Len(DataTeigi.siwake))
                        For Psheet = 1 To DataTeigi.kaidata.maxsuisiwake
                            DataTeigi.datashoki(1)
                            FileGet(3, DataTeigi.siwake, Psheet)
                            If DataTeigi.tuki = DataTeigi.siwake.tuki And DataTeigi.siwake.flag = 1 Then
                                Pkamokuno = Pkamokuno + 1
                                DataTeigi.siwake.densort = Pkamokuno
                                FilePut(4, DataTeigi.siwake, DataTeigi.siwake.densort)
                            End If
                        Next
                        FileClose(3)
                        FileClose(4)
                    End If
                    DataTeigi.tukimax = Pkamokuno
                ' Like case 9, but entries whose debit and credit amounts are both below 1 are
                ' also dropped before the day sort.
                Case 7
                    DataTeigi.tukimax = 0
                    DataTeigi.datashoki(1)
                    If DataTeigi.kaidata.maxsuisiwake >= 1 Then
                        hackhq = DataTeigi.Sname & "\suisiwake.dum"
                        FileOpen(3, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                        hackdq = DataTeigi.Sname & "\tukisort.dum"
                        FileOpen(4, hackdq, OpenMode.Random, , , Len(DataTeigi.siwake))
                        For Psheet = 1 To DataTeigi.kaidata.maxsuisiwake
                            DataTeigi.datashoki(1)
                            FileGet(3, DataTeigi.siwake, Psheet)
                            If DataTeigi.tuki = DataTeigi.siwake.tuki And DataTeigi.siwake.flag = 1 Then
                                If DataTeigi.siwake.karikingaku >= 1 Or DataTeigi.siwake.kasikingaku >= 1 Then
                                    Pkamokuno = Pkamokuno + 1
                                    DataTeigi.siwake.densort = Pkamokuno
                                    FilePut(4, DataTeigi.siwake, DataTeigi.siwake.densort)
                                End If
                            End If
                        Next
                        FileClose(3)
                        FileClose(4)
                    End If
                    DataTeigi.tukimax = Pkamokuno
                    If DataTeigi.tukimax < 1 Then GoTo syuuryou
                    hackhq = DataTeigi.Sname & "\tukisort.dum"
                    FileOpen(5, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    hackdq = DataTeigi.Sname & "\tukidata.dum"
                    FileOpen(6, hackdq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    ' Unlike cases 3, 4 and 9, pp is raised at the top of each pass, so passes
                    ' cover hi from 1 up to 32. After the pass with pp 31 the test fails, pp
                    ' becomes 32, and one more pass runs before pp > 31 ends the loop.
                    Pkamokuno = 0 : Psheet = 1 : pp = 0
                    Do
                        pp = pp + 1
                        For Psheet = 1 To DataTeigi.tukimax
                            DataTeigi.datashoki(1)
                            FileGet(5, DataTeigi.siwake, Psheet)
                            If pp = DataTeigi.siwake.hi Then
                                Pkamokuno = Pkamokuno + 1
                                DataTeigi.siwake.densort = Pkamokuno
                                FilePut(6, DataTeigi.siwake, DataTeigi.siwake.densort)
                            End If
                        Next
                    Loop Until pp > 31
                    FileClose(5)
                    FileClose(6)
                ' Applies the same filter as the first stage of case 7 but writes straight to
                ' tukidata.dum in file order. Do ... Loop Until reads before testing, and the
                ' maxsuisiwake >= 1 guard means record 1 exists for that first read.
                Case 8
                    DataTeigi.tukimax = 0
                    DataTeigi.datashoki(1)
                    If DataTeigi.kaidata.maxsuisiwake >= 1 Then
                        hackhq = DataTeigi.Sname & "\suisiwake.dum"
                        FileOpen(6, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                        hackdq = DataTeigi.Sname & "\tukidata.dum"
                        FileOpen(7, hackdq, OpenMode.Random, , , Len(DataTeigi.siwake))
                        Psheet = 1 : Pkamokuno = 0
                        Do
                            DataTeigi.datashoki(1)
                            FileGet(6, DataTeigi.siwake, Psheet)
                            If DataTeigi.tuki = DataTeigi.siwake.tuki And DataTeigi.siwake.flag = 1 Then
                                If DataTeigi.siwake.karikingaku >= 1 Or DataTeigi.siwake.kasikingaku >= 1 Then
                                    Pkamokuno = Pkamokuno + 1
                                    DataTeigi.siwake.densort = Pkamokuno
                                    FilePut(7, DataTeigi.siwake, DataTeigi.siwake.densort)
                                End If
                            End If
                            Psheet = Psheet + 1
                        Loop Until Psheet > DataTeigi.kaidata.maxsuisiwake
                        FileClose(6)
                        FileClose(7)
                    End If
                    DataTeigi.tukimax = Pkamokuno
                ' Flagged entries of month tuki go to tukisort.dum with no amount or account
                ' filter, then are day sorted into tukidata.dum as in case 3, without changing
                ' maezandata.
                Case 9
                    DataTeigi.tukimax = 0
                    DataTeigi.datashoki(1)
                    If DataTeigi.kaidata.maxsuisiwake >= 1 Then
                        hackhq = DataTeigi.Sname & "\suisiwake.dum"
                        FileOpen(3, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                        hackdq = DataTeigi.Sname & "\tukisort.dum"
                        FileOpen(4, hackdq, OpenMode.Random, , , Len(DataTeigi.siwake))
                        For Psheet = 1 To DataTeigi.kaidata.maxsuisiwake
                            DataTeigi.datashoki(1)
                            FileGet(3, DataTeigi.siwake, Psheet)
                            If DataTeigi.tuki = DataTeigi.siwake.tuki And DataTeigi.siwake.flag = 1 Then
                                Pkamokuno = Pkamokuno + 1
                                DataTeigi.siwake.densort = Pkamokuno
                                FilePut(4, DataTeigi.siwake, DataTeigi.siwake.densort)
                            End If
                        Next
                        FileClose(3)
                        FileClose(4)
                    End If
                    DataTeigi.tukimax = Pkamokuno
                    If DataTeigi.tukimax < 1 Then GoTo syuuryou
                    hackhq = DataTeigi.Sname & "\tukisort.dum"
                    FileOpen(5, hackhq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    hackdq = DataTeigi.Sname & "\tukidata.dum"
                    FileOpen(6, hackdq, OpenMode.Random, , , Len(DataTeigi.siwake))
                    Pkamokuno = 0 : pp = 1
                    Do
                        For Psheet = 1 To DataTeigi.tukimax
                            DataTeigi.datashoki(1)
                            FileGet(5, DataTeigi.siwake, Psheet)
                            If pp = DataTeigi.siwake.hi Then
                                Pkamokuno = Pkamokuno + 1
                                DataTeigi.siwake.densort = Pkamokuno
                                FilePut(6, DataTeigi.siwake, DataTeigi.siwake.densort)
                            End If
                        Next
                        pp = pp + 1
                    Loop Until pp > 31
                    FileClose(5)
                    FileClose(6)
                ' Codes 10, 12 to 30 and 33 to 50 are accepted but change nothing; control falls
                ' through to syuuryou.
                Case 10
                Case 12
                Case 13
                Case 14
                Case 15
                Case 16
                Case 17
                Case 18
                Case 19
                Case 20
                Case 21
                Case 22
                Case 23
                Case 24
                Case 25
                Case 26
                Case 27
                Case 28
                Case 29
                Case 30
                Case 33
                Case 34
                Case 35
                Case 36
                Case 37
                Case 38
                Case 39
                Case 40
                Case 41
                Case 42
                Case 43
                Case 44
                Case 45
                Case 46
                Case 47
                Case 48
                Case 49
                Case 50
                ' Any other code returns at once without touching files; only DriveRoot and Sname
                ' have been set by this point.
                Case Else
                    Exit Sub
            End Select
' Target of the GoTo in cases 3, 7 and 9 when no entry matched, so those steps end with tukimax 0
' and tukidata.dum unchanged.
syuuryou:
        Finally
            If Sr IsNot Nothing Then
                Sr.Close()
            End If
        End Try
    End Sub
End Module
