''' <summary>
''' Keeps per-account balance records in numbered files under c:\kosumodum: file 0 plus one file per
''' month, in two parallel sets (zen1… and zen2…) chosen by b or zenflag. zenzanyomikomi gathers one
''' account's record from each file into hyouzan, and zenzankakikomi writes hyouzan back to the same
''' records. The pair must run with the same kaidata and senkamoku so that each slot still matches
''' its file. zenzankousin (or kozenzankousin when kata is 3) rebuilds kingaku in every record as a
''' running total carried from file 0 through each month, using toutukizan for the file being
''' processed and maetukizan for the one before it. zankeisan totals one month file, and
''' hozanyomikomi/hozankakikomi do the read and write-back for senkamoku.hojono records in the hozan
''' files; the write-back also copies those files into Fname.
''' </summary>
Module zenzanteigi
    '表示残高
    Public hyouzan(14) As AccountBalanceRecord
    '前月以前試算表残高
    '当月以前試算表残高
    Public toutukizan(216) As AccountBalanceRecord
    ''' <summary>
    ''' During zenzankousin this holds the previous file's records: each month's kingaku is built on
    ''' the kingaku stored here, then the whole array is replaced by toutukizan before the next
    ''' month. Index 0 of both arrays is never used, since record numbers run from 1 to 216.
    ''' </summary>
    Public maetukizan(216) As AccountBalanceRecord


    ''' <summary>
    ''' A value of 0 selects the zen1 file set in zankeisan, hozanyomikomi and hozankakikomi; any
    ''' other value selects zen2.
    ''' </summary>
    Public zenflag As Integer

    ''' <summary>
    ''' Fills hyouzan(0) from file 0, then hyouzan(1) onward from the month files in fiscal order,
    ''' each time reading only record senkamoku.kamokuno, so hyouzan ends up holding one account's
    ''' values across all files. b = 0 reads the zen1kamozan files and b = 1 the zen2kamozan files;
    ''' any other b leaves hyouzan unchanged.
    ''' </summary>
    Public Sub zenzanyomikomi(ByVal b As Integer)

        ' Overwrites the shared DriveRoot and Sname, so every file here is looked up under
        ' c:\kosumodum whatever they held before.
        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"

        Select Case b

            Case 0

                Dim kaisitsk As Integer
                Dim fn As String

                Dim tsk As Integer
                fn = Sname & "\zen1kamozan0.dum"
                ' Random access with the record length of dummykamokuzan, so record n starts at
                ' (n-1) times that length. File number 1 must not already be open, or FileOpen
                ' raises an error.
                FileOpen(1, fn, OpenMode.Random, , , Len(dummykamokuzan))
                Call datashoki(6)
                FileGet(1, dummykamokuzan, senkamoku.kamokuno)
                hyouzan(0) = dummykamokuzan
                FileClose(1)

                ' The start month is the two characters at positions 3 and 4 of kaidata.kaisihi,
                ' turned into a number by Val.
                kaisitsk = Val(Mid(kaidata.kaisihi, 3, 2))


                ' Slots 1 to 13 take the months from the start month on. Example with start month
                ' 4 and end month 3: files 4 to 12, then 1, 2 and 3 fill slots 1 to 12, file 13
                ' fills slot 13, and then the Case 13 branch leaves the loop.
                For tsk = 1 To 13
                    ' Str puts a leading space before a positive number and Trim removes it, so
                    ' month 4 gives zen1kamozan4.dum.
                    fn = Sname & "\zen1kamozan" & Trim(Str(kaisitsk)) & ".dum"
                    FileOpen(1, fn, OpenMode.Random, , , Len(dummykamokuzan))
                    Call datashoki(6)
                    FileGet(1, dummykamokuzan, senkamoku.kamokuno)
                    hyouzan(tsk) = dummykamokuzan
                    FileClose(1)

                    ' Cases are tried in order, so the end month is checked before 12. When the
                    ' end month is 12, the next file is therefore 13 rather than 1. Example with
                    ' start 1 and end 12: months 1 to 12 fill slots 1 to 12, and file 13 fills
                    ' slot 13.
                    Select Case kaisitsk
                        Case Val(Mid(kaidata.kimatuhi, 3, 2))
                            kaisitsk = 13
                        Case 13
                            Exit For
                        Case 12
                            kaisitsk = 1
                        Case Else
                            kaisitsk = kaisitsk + 1
                    End Select

                Next


            ' The same steps on the zen2kamozan files.
            Case 1
                Dim kaisit As Integer
                Dim tt As Integer
                Dim fn As String

                fn = Sname & "\zen2kamozan0.dum"
                FileOpen(1, fn, OpenMode.Random, , , Len(dummykamokuzan))
                Call datashoki(6)
                FileGet(1, dummykamokuzan, senkamoku.kamokuno)
                hyouzan(0) = dummykamokuzan
                FileClose(1)

                ' The same start-month parse and month order as in the b = 0 branch.
                kaisit = Val(Mid(kaidata.kaisihi, 3, 2))
                For tt = 1 To 13
                    fn = Sname & "\zen2kamozan" & Trim(Str(kaisit)) & ".dum"
                    FileOpen(1, fn, OpenMode.Random, , , Len(dummykamokuzan))
                    Call datashoki(6)
                    FileGet(1, dummykamokuzan, senkamoku.kamokuno)
                    hyouzan(tt) = dummykamokuzan
                    FileClose(1)

                    Select Case kaisit
                        Case Val(Mid(kaidata.kimatuhi, 3, 2))
                            kaisit = 13
                        Case 13
                            Exit For
                        Case 12
                            kaisit = 1
                        Case Else
                            kaisit = kaisit + 1

                    End Select

                Next

        End Select

    End Sub

    ''' <summary>
    ''' Reverses zenzanyomikomi: writes hyouzan(0) to file 0 and hyouzan(1) onward to the month
    ''' files in the same order, each into record senkamoku.kamokuno. The slot-to-file mapping
    ''' depends on kaidata.kaisihi and kaidata.kimatuhi. If they or senkamoku.kamokuno change
    ''' between the read and this write, slots land in the wrong month or account.
    ''' </summary>
    Public Sub zenzankakikomi(ByVal b As Integer)

        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"

        Select Case b
            Case 0
                Dim kaisitsk As Integer
                Dim fn As String
                Dim tsk As Integer

                fn = Sname & "\zen1kamozan0.dum"

                FileOpen(1, fn, OpenMode.Random, , , Len(dummykamokuzan))
                ' The whole record is written, so every field of the slot replaces what the file
                ' held, not only the balance fields.
                dummykamokuzan = hyouzan(0)
                FilePut(1, dummykamokuzan, senkamoku.kamokuno)
                FileClose(1)

                kaisitsk = Val(Mid(kaidata.kaisihi, 3, 2))
                For tsk = 1 To 13
                    fn = Sname & "\zen1kamozan" & Trim(Str(kaisitsk)) & ".dum"
                    FileOpen(1, fn, OpenMode.Random, , , Len(dummykamokuzan))
                    dummykamokuzan = hyouzan(tsk)
                    FilePut(1, dummykamokuzan, senkamoku.kamokuno)
                    FileClose(1)
                    ' Advances the month exactly as the read does, which keeps each slot paired
                    ' with the file it came from.
                    Select Case kaisitsk
                        Case Val(Mid(kaidata.kimatuhi, 3, 2))
                            kaisitsk = 13
                        Case 13
                            Exit For
                        Case 12
                            kaisitsk = 1

                        Case Else
                            kaisitsk = kaisitsk + 1
                    End Select

                Next

            ' The same as the b = 0 branch, on the zen2kamozan files.
            Case 1
                Dim kaisit As Integer
                Dim tt As Integer
                Dim fn As String

                fn = Sname & "\zen2kamozan0.dum"

                FileOpen(1, fn, OpenMode.Random, , , Len(dummykamokuzan))
                dummykamokuzan = hyouzan(0)
                FilePut(1, dummykamokuzan, senkamoku.kamokuno)
                FileClose(1)

                kaisit = Val(Mid(kaidata.kaisihi, 3, 2))
                For tt = 1 To 13
                    fn = Sname & "\zen2kamozan" & Trim(Str(kaisit)) & ".dum"
                    FileOpen(1, fn, OpenMode.Random, , , Len(dummykamokuzan))
                    dummykamokuzan = hyouzan(tt)
                    FilePut(1, dummykamokuzan, senkamoku.kamokuno)
                    FileClose(1)
                    Select Case kaisit
                        Case Val(Mid(kaidata.kimatuhi, 3, 2))
                            kaisit = 13
                        Case 13
                            Exit For
                        Case 12
                            kaisit = 1

                        Case Else
                            kaisit = kaisit + 1

                    End Select

                Next


        End Select

    End Sub

    ''' <summary>
    ''' Recomputes kingaku in all 216 records of file 0 and of each month file and writes them back;
    ''' b chooses zen1 (0) or zen2 (1). When kata is 3 the work goes to kozenzankousin, whose shown
    ''' steps match the branch below.
    ''' </summary>
    Public Sub zenzankousin(ByVal b As Integer)

        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"

        If kata = 3 Then
            Call kozenzankousin(b)
        Else
            Dim i As Integer
            Dim fn As String
            Dim ii As Integer
            Dim j As Integer
            Dim k As Integer
            Dim l As Integer
            Dim kaisit As Integer
            Dim m As Integer
            Dim jjj As Integer
            Select Case b
                Case 0
                    fn = Sname & "\zen1kamozan0.dum"
                    FileOpen(2, fn, OpenMode.Random, , , Len(dummykamokuzan))
                    ' Loads records 1 to 216 of file 0, so slot i holds record i; the file is
                    ' expected to hold at least 216 records.
                    For i = 1 To 216
                        FileGet(2, dummykamokuzan, i)
                        toutukizan(i) = dummykamokuzan
                    Next
                    For ii = 1 To 216
                        ' Record numbers in the listed ranges take karitukikei minus kasitukikei,
                        ' and all others take kasitukikei minus karitukikei. Example: record 10
                        ' with karitukikei 500 and kasitukikei 200 gets 300, while record 80 with
                        ' the same figures gets -300.
                        Select Case ii
                            Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                                toutukizan(ii).kingaku = toutukizan(ii).karitukikei - toutukizan(ii).kasitukikei
                            Case Else
                                toutukizan(ii).kingaku = toutukizan(ii).kasitukikei - toutukizan(ii).karitukikei
                        End Select

                    Next

                    ' Writes the records back, replacing whatever kingaku the file held with the
                    ' value just derived; only the two monthly fields feed the result.
                    For j = 1 To 216
                        dummykamokuzan = toutukizan(j)
                        FilePut(2, dummykamokuzan, j)
                    Next

                    FileClose(2)

                    ' File 0's records become the base that the first month builds on.
                    For k = 1 To 216
                        maetukizan(k) = toutukizan(k)
                    Next

                    ' Months follow the same order as in zenzanyomikomi: from the start month to
                    ' the end month, wrapping after 12, then file 13.
                    kaisit = Val(Mid(kaidata.kaisihi, 3, 2))
                    For m = 1 To 13
                        fn = Sname & "\zen1kamozan" & Trim(Str(kaisit)) & ".dum"
                        FileOpen(2, fn, OpenMode.Random, , , Len(dummykamokuzan))
                        For jjj = 1 To 216
                            FileGet(2, dummykamokuzan, jjj)
                            toutukizan(jjj) = dummykamokuzan
                        Next
                        For ii = 1 To 216
                            Select Case ii
                                Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                                    ' Running total: the previous file's kingaku plus this month's
                                    ' movement, signed by the same record ranges. Example: record
                                    ' 10 stands at 300 after file 0; with this month's karitukikei
                                    ' 100 and kasitukikei 50 it becomes 350, and the next month
                                    ' adds to 350.
                                    toutukizan(ii).kingaku = maetukizan(ii).kingaku + toutukizan(ii).karitukikei - toutukizan(ii).kasitukikei
                                Case Else
                                    toutukizan(ii).kingaku = maetukizan(ii).kingaku + toutukizan(ii).kasitukikei - toutukizan(ii).karitukikei
                            End Select

                        Next

                        For j = 1 To 216
                            dummykamokuzan = toutukizan(j)
                            FilePut(2, dummykamokuzan, j)
                        Next

                        FileClose(2)

                        ' The loop exits here after file 13 has been written, so the copy below is
                        ' skipped only when no further month follows.
                        Select Case kaisit
                            Case Val(Mid(kaidata.kimatuhi, 3, 2))
                                kaisit = 13
                            Case 13
                                Exit For
                            Case 12
                                kaisit = 1
                            Case Else
                                kaisit = kaisit + 1
                        End Select
                        ' Copying after the write lets the next month add to this month's
                        ' cumulative kingaku rather than to file 0's.
                        For l = 1 To 216
                            maetukizan(l) = toutukizan(l)
                        Next
                    Next

                ' The same steps on the zen2kamozan files.
                Case 1
                    fn = Sname & "\zen2kamozan0.dum"
                    FileOpen(2, fn, OpenMode.Random, , , Len(dummykamokuzan))
                    For i = 1 To 216
                        FileGet(2, dummykamokuzan, i)
                        toutukizan(i) = dummykamokuzan
                    Next
                    For ii = 1 To 216
                        Select Case ii
                            Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                                toutukizan(ii).kingaku = toutukizan(ii).karitukikei - toutukizan(ii).kasitukikei
                            Case Else
                                toutukizan(ii).kingaku = toutukizan(ii).kasitukikei - toutukizan(ii).karitukikei
                        End Select

                    Next

                    For j = 1 To 216
                        dummykamokuzan = toutukizan(j)
                        FilePut(2, dummykamokuzan, j)
                    Next

                    FileClose(2)

                    For k = 1 To 216
                        maetukizan(k) = toutukizan(k)
                    Next

                    ' The same month order as the b = 0 branch, so the cumulative chain runs
                    ' through the zen2 files in fiscal order.
                    kaisit = Val(Mid(kaidata.kaisihi, 3, 2))
                    For m = 1 To 13
                        fn = Sname & "\zen2kamozan" & Trim(Str(kaisit)) & ".dum"
                        FileOpen(2, fn, OpenMode.Random, , , Len(dummykamokuzan))
                        For jjj = 1 To 216
                            FileGet(2, dummykamokuzan, jjj)
                            toutukizan(jjj) = dummykamokuzan
                        Next
                        For ii = 1 To 216
                            Select Case ii
                                Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                                    toutukizan(ii).kingaku = maetukizan(ii).kingaku + toutukizan(ii).karitukikei - toutukizan(ii).kasitukikei
                                Case Else
                                    toutukizan(ii).kingaku = maetukizan(ii).kingaku + toutukizan(ii).kasitukikei - toutukizan(ii).karitukikei
                            End Select

                        Next

                        For j = 1 To 216
                            dummykamokuzan = toutukizan(j)
                            FilePut(2, dummykamokuzan, j)
                        Next

                        FileClose(2)

                        Select Case kaisit
                            Case Val(Mid(kaidata.kimatuhi, 3, 2))
                                kaisit = 13
                            Case 13
                                Exit For
                            Case 12
                                kaisit = 1
                            Case Else
                                kaisit = kaisit + 1
                        End Select
                        For l = 1 To 216
                            maetukizan(l) = toutukizan(l)
                        Next
                    Next

            End Select

        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the running kingaku totals with the same steps as the non-kata-3 branch of
    ''' zenzankousin. It is reached from zenzankousin when kata is 3 and, being Public, can also be
    ''' called directly.
    ''' </summary>
    Public Sub kozenzankousin(ByVal b As Integer)

        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"
        Dim i As Integer
        Dim fn As String
        Dim ii As Integer
        Dim j As Integer
        Dim k As Integer
        Dim l As Integer
        Dim kaisit As Integer
        Dim m As Integer
        Dim jjj As Integer
        Select Case b
            Case 0
                fn = Sname & "\zen1kamozan0.dum"
                FileOpen(2, fn, OpenMode.Random, , , Len(dummykamokuzan))
                ' Records 1 to 216 of file 0 are loaded through file number 2, and each file is
                ' closed before the next one opens on that number.
                For i = 1 To 216
                    FileGet(2, dummykamokuzan, i)
                    toutukizan(i) = dummykamokuzan
                Next
                For ii = 1 To 216
                    Select Case ii
                        Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                            toutukizan(ii).kingaku = toutukizan(ii).karitukikei - toutukizan(ii).kasitukikei
                        Case Else
                            toutukizan(ii).kingaku = toutukizan(ii).kasitukikei - toutukizan(ii).karitukikei
                    End Select

                Next

                For j = 1 To 216
                    dummykamokuzan = toutukizan(j)
                    FilePut(2, dummykamokuzan, j)
                Next

                FileClose(2)

                For k = 1 To 216
                    maetukizan(k) = toutukizan(k)
                Next

                kaisit = Val(Mid(kaidata.kaisihi, 3, 2))
                For m = 1 To 13
                    fn = Sname & "\zen1kamozan" & Trim(Str(kaisit)) & ".dum"
                    FileOpen(2, fn, OpenMode.Random, , , Len(dummykamokuzan))
                    For jjj = 1 To 216
                        FileGet(2, dummykamokuzan, jjj)
                        toutukizan(jjj) = dummykamokuzan
                    Next
                    For ii = 1 To 216
                        Select Case ii
                            Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                                ' The same running total as in zenzankousin: the previous file's
                                ' kingaku plus this month's movement, signed by record range.
                                toutukizan(ii).kingaku = maetukizan(ii).kingaku + toutukizan(ii).karitukikei - toutukizan(ii).kasitukikei
                            Case Else
                                toutukizan(ii).kingaku = maetukizan(ii).kingaku + toutukizan(ii).kasitukikei - toutukizan(ii).karitukikei
                        End Select

                    Next

                    For j = 1 To 216
                        dummykamokuzan = toutukizan(j)
                        FilePut(2, dummykamokuzan, j)
                    Next

                    FileClose(2)

                    Select Case kaisit
                        Case Val(Mid(kaidata.kimatuhi, 3, 2))
                            kaisit = 13
                        Case 13
                            Exit For
                        Case 12
                            kaisit = 1
                        Case Else
                            kaisit = kaisit + 1
                    End Select
                    ' The carry-forward has to happen after the write and before the next month's
                    ' read, or each month would build on file 0 again.
                    For l = 1 To 216
                        maetukizan(l) = toutukizan(l)
                    Next
                Next

            Case 1
                fn = Sname & "\zen2kamozan0.dum"
                FileOpen(2, fn, OpenMode.Random, , , Len(dummykamokuzan))
                For i = 1 To 216
                    FileGet(2, dummykamokuzan, i)
                    toutukizan(i) = dummykamokuzan
                Next
                For ii = 1 To 216
                    Select Case ii
                        Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                            toutukizan(ii).kingaku = toutukizan(ii).karitukikei - toutukizan(ii).kasitukikei
                        Case Else
                            toutukizan(ii).kingaku = toutukizan(ii).kasitukikei - toutukizan(ii).karitukikei
                    End Select

                Next

                For j = 1 To 216
                    dummykamokuzan = toutukizan(j)
                    FilePut(2, dummykamokuzan, j)
                Next

                FileClose(2)

                For k = 1 To 216
                    maetukizan(k) = toutukizan(k)
                Next

                ' The zen2 chain starts from the same start month taken from kaidata.kaisihi.
                kaisit = Val(Mid(kaidata.kaisihi, 3, 2))
                For m = 1 To 13
                    fn = Sname & "\zen2kamozan" & Trim(Str(kaisit)) & ".dum"
                    FileOpen(2, fn, OpenMode.Random, , , Len(dummykamokuzan))
                    For jjj = 1 To 216
                        FileGet(2, dummykamokuzan, jjj)
                        toutukizan(jjj) = dummykamokuzan
                    Next
                    For ii = 1 To 216
                        Select Case ii
                            Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                                toutukizan(ii).kingaku = maetukizan(ii).kingaku + toutukizan(ii).karitukikei - toutukizan(ii).kasitukikei
                            Case Else
                                toutukizan(ii).kingaku = maetukizan(ii).kingaku + toutukizan(ii).kasitukikei - toutukizan(ii).karitukikei
                        End Select

                    Next

                    For j = 1 To 216
                        dummykamokuzan = toutukizan(j)
                        FilePut(2, dummykamokuzan, j)
                    Next

                    FileClose(2)

                    Select Case kaisit
                        Case Val(Mid(kaidata.kimatuhi, 3, 2))
                            kaisit = 13
                        Case 13
                            Exit For
                        Case 12
                            kaisit = 1
                        Case Else
                            kaisit = kaisit + 1
                    End Select
                    For l = 1 To 216
                        maetukizan(l) = toutukizan(l)
                    Next
                Next

        End Select

    End Sub

    ''' <summary>
    ''' Sums karitukikei and kasitukikei over records 1 to 216 of the month file numbered tuki (zen1
    ''' when zenflag is 0, zen2 otherwise) into karitoutal and kasitoutal, then sets toutalsagaku to
    ''' their difference. Example: totals of 1200 and 1150 give toutalsagaku 50. kingaku plays no
    ''' part in the totals.
    ''' </summary>
    Public Sub zankeisan()


        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"
        Dim fn As String
        Dim tl As Integer

        ' Reset first, so a repeat call does not add onto the previous call's totals.
        karitoutal = 0
        kasitoutal = 0
        If zenflag = 0 Then
            ' tuki passes through Str and Trim, so tuki 4 reads zen1kamozan4.dum; tuki 0 reads
            ' file 0.
            fn = Sname & "\zen1kamozan" & Trim(Str(tuki)) & ".dum"
        Else
            fn = Sname & "\zen2kamozan" & Trim(Str(tuki)) & ".dum"
        End If
        FileOpen(1, fn, OpenMode.Random, , , Len(dummykamokuzan))
        For tl = 1 To 216
            dummykamokuzan.kingaku = 0
            FileGet(1, dummykamokuzan, tl)
            karitoutal = karitoutal + dummykamokuzan.karitukikei
            kasitoutal = kasitoutal + dummykamokuzan.kasitukikei
        Next
        FileClose(1)

        toutalsagaku = karitoutal - kasitoutal

    End Sub

    ''' <summary>
    ''' Reads record senkamoku.hojono from hozan file 0 and from each month file, in the usual
    ''' fiscal order, into hyouzan; zenflag picks the set. Only karitukikei and kasitukikei of each
    ''' slot are replaced, so kingaku and the other fields keep what they held before, for example
    ''' from an earlier zenzanyomikomi.
    ''' </summary>
    Public Sub hozanyomikomi()


        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"
        Dim fn As String
        Dim hk As Integer
        Dim tk As Integer

        If zenflag = 0 Then
            fn = Sname & "\zen1hozan0.dum"
        Else
            fn = Sname & "\zen2hozan0.dum"
        End If
        FileOpen(1, fn, OpenMode.Random, , , Len(dummyhojozan))
        Call datashoki(7)
        FileGet(1, dummyhojozan, senkamoku.hojono)
        hyouzan(0).karitukikei = dummyhojozan.karitukikei
        hyouzan(0).kasitukikei = dummyhojozan.kasitukikei

        FileClose(1)

        ' The start month comes from kaidata.kaisihi as in the other readers, so slot numbers line
        ' up with those filled by zenzanyomikomi.
        hk = Val(Mid(kaidata.kaisihi, 3, 2))

        For tk = 1 To 13

            If zenflag = 0 Then
                fn = Sname & "\zen1hozan" & Trim(Str(hk)) & ".dum"
            Else
                fn = Sname & "\zen2hozan" & Trim(Str(hk)) & ".dum"
            End If
            ' Month files use file number 2, while file 0 used number 1; each is closed before the
            ' next open.
            FileOpen(2, fn, OpenMode.Random, , , Len(dummyhojozan))
            Call datashoki(7)
            FileGet(2, dummyhojozan, senkamoku.hojono)
            hyouzan(tk).karitukikei = dummyhojozan.karitukikei
            hyouzan(tk).kasitukikei = dummyhojozan.kasitukikei
            FileClose(2)

            Select Case hk
                Case Val(Mid(kaidata.kimatuhi, 3, 2))
                    hk = 13
                Case 13
                    Exit For
                Case 12
                    hk = 1

                Case Else
                    hk = hk + 1
            End Select

        Next

    End Sub

    ''' <summary>
    ''' Writes the karitukikei and kasitukikei of hyouzan back into record senkamoku.hojono of hozan
    ''' file 0 and of each month file, in the order hozanyomikomi read them, then copies all hozan
    ''' files of the chosen set to Fname.
    ''' </summary>
    Public Sub hozankakikomi()


        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"
        Dim fn As String
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        If zenflag = 0 Then
            fn = Sname & "\zen1hozan0.dum"
        Else
            fn = Sname & "\zen2hozan0.dum"
        End If
        FileOpen(1, fn, OpenMode.Random, , , Len(dummyhojozan))
        FileGet(1, dummyhojozan, senkamoku.hojono)
        ' Only these two fields are set before the write. The rest of dummyhojozan goes out as
        ' read from this record.
        dummyhojozan.karitukikei = hyouzan(0).karitukikei
        dummyhojozan.kasitukikei = hyouzan(0).kasitukikei
        FilePut(1, dummyhojozan, senkamoku.hojono)

        FileClose(1)

        Dim kaisi As Integer

        ' The same start month as hozanyomikomi, so hyouzan(i) goes back to the file it was read
        ' from.
        kaisi = Val(Mid(kaidata.kaisihi, 3, 2))

        For i = 1 To 13

            If zenflag = 0 Then
                fn = Sname & "\zen1hozan" & Trim(Str(kaisi)) & ".dum"
            Else
                fn = Sname & "\zen2hozan" & Trim(Str(kaisi)) & ".dum"
            End If
            FileOpen(1, fn, OpenMode.Random, , , Len(dummyhojozan))
            FileGet(1, dummyhojozan, senkamoku.hojono)
            dummyhojozan.karitukikei = hyouzan(i).karitukikei
            dummyhojozan.kasitukikei = hyouzan(i).kasitukikei
            FilePut(1, dummyhojozan, senkamoku.hojono)

            FileClose(1)
            ' The month advance matches the read exactly; a different kaidata between the two
            ' calls would write slots into other months.
            Select Case kaisi
                Case Val(Mid(kaidata.kimatuhi, 3, 2))
                    kaisi = 13
                Case 13
                    Exit For
                Case 12
                    kaisi = 1
                Case Else
                    kaisi = kaisi + 1
            End Select

        Next

        ' Copies files 0 to 13 by number, including months this run did not write, to zen1zan.h0
        ' through zen1zan.h13 (or the zen2 names) in Fname. FileCopy raises an error if any source
        ' file is missing.
        If zenflag = 0 Then

            For j = 0 To 13
                FileCopy(Sname & "\zen1hozan" & Trim(Str(j)) & ".dum", Fname & "\zen1zan.h" & Trim(Str(j)))
            Next j
        Else
            For k = 0 To 13
                FileCopy(Sname & "\zen2hozan" & Trim(Str(k)) & ".dum", Fname & "\zen2zan.h" & Trim(Str(k)))
            Next k
        End If
    End Sub
End Module
