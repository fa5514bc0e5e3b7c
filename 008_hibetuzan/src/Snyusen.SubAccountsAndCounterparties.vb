' Keeps hojo and aitesaki master records and monthly hojozan balance rows in fixed-length
' random-access files under c:\kosumodum. Each routine is a dispatcher: the first argument picks
' the operation, the second is usually a kamoku code or a record number, and the third is a month.
' Hojo records are loaded into the shared hojo array, then filtered by kamoku code and ordered
' into hyouhojo. Aitesaki records are filtered and ordered on disk into aitesort.dum. Both
' orderings pass through the scratch file sortdum.dum, and some lookups only give meaningful
' results after the matching load or sort call has run.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO


Partial Module Snyusen
    ''' <summary>
    ''' Dispatches on a. Cases 0, 1 and 3 work on the hojo masters, 31, 32 and 63 copy whole months
    ''' of hojozan to or from files, 4 looks up the previous period's kingaku, and 7, 71 and 72
    ''' total one kamoku's rows. Results go into shared module variables, not a return value.
    ''' </summary>
    Public Sub hojonyusen(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        Dim sfilname, sfilname2, sfilname3, zenen As String
        Dim hoji, sortj, i, dd As Integer
        Dim sr As StreamReader

        ' Any failing statement is skipped and execution continues at the next line. No error is
        ' reported, and a failed read leaves whatever the buffer held before.
        On Error Resume Next
        ' DriveRoot and Sname are shared module state that is reassigned on every call, so every
        ' path below resolves under c:\kosumodum.
        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"
        Select Case a
            Case 0
                datashoki(2)
                sfilname3 = Sname & "\hojo.dum"
                FileOpen(2, sfilname3, OpenMode.Random, , , Len(AuxiliaryBuffer))
                ' Loads records 1 through kaidata.maxhojo in record order, so hojo(n) always holds
                ' record n of hojo.dum. Case 3 relies on this indexing.
                For hoji = 1 To kaidata.maxhojo
                    FileGet(2, AuxiliaryBuffer, hoji)
                    hojo(hoji) = AuxiliaryBuffer
                Next hoji
                FileClose(2)
                hojomax = kaidata.maxhojo
            Case 1
                sfilname3 = Sname & "\sortdum.dum"
                FileOpen(4, sfilname3, OpenMode.Random, , , Len(AuxiliaryBuffer))
                sortj = 0
                hojomax = 0
                ' Copies only the confirmed (kakunin = 1) records of kamoku b to sortdum.dum,
                ' numbered 1 upward. Records left beyond that count from an earlier run are never
                ' read back, because the next pass stops at hojomax.
                For hoji = 1 To kaidata.maxhojo
                    If (hojo(hoji).kamokucode = b And hojo(hoji).kakunin = 1) Then
                        ' The sort below only visits Asc codes 177 to 221. A senkana whose first
                        ' character falls outside that range is overwritten with "ﾝ" before being
                        ' copied. This also changes the entry in the hojo array itself.
                        If (Asc(hojo(hoji).senkana) < 177 Or Asc(hojo(hoji).senkana) > 221) Then hojo(hoji).senkana = "ﾝ"
                        sortj = sortj + 1
                        AuxiliaryBuffer = hojo(hoji)
                        FilePut(4, AuxiliaryBuffer, sortj)
                    End If
                Next hoji
                hojomax = sortj
                FileClose(4)
                sfilname2 = Sname & "\sortdum.dum"
                FileOpen(5, sfilname2, OpenMode.Random, , , Len(AuxiliaryBuffer))
                sortj = 0
                ' Bucket pass: for each code from 177 to 221, every filtered record is scanned and
                ' the matches are appended. For example, keys 180, 177, 180 come out as the 177
                ' record with sortno 1, then the two 180 records in their original order with
                ' sortno 2 and 3.
                dd = 177
                Do
                    For i = 1 To hojomax
                        datashoki(2)
                        FileGet(5, AuxiliaryBuffer, i)
                        If (dd = Asc(AuxiliaryBuffer.senkana)) Then
                            sortj = sortj + 1
                            hyouhojo(sortj) = AuxiliaryBuffer
                            hyouhojo(sortj).sortno = sortj
                        End If
                    Next i
                    dd = dd + 1
                Loop Until (dd > 221)
                FileClose(5)
                ' hojomax now counts the entries actually placed in hyouhojo. Records whose key
                ' matched no code from 177 to 221 are left out.
                hojomax = sortj
            Case 2
                sfilname3 = Sname & "\hojo.dum"
                FileOpen(1, sfilname3, OpenMode.Random, , , Len(AuxiliaryBuffer))
                ' The caller must fill AuxiliaryBuffer first. It is written back at its own
                ' hojono, so hojono has to be a valid record number.
                FilePut(1, AuxiliaryBuffer, AuxiliaryBuffer.hojono)
                FileClose(1)
                'マスター引当区分入
                If (AuxiliaryBuffer.kakunin = 9) Then
                    ' Str gives a leading space for positive numbers, which Trim removes. For
                    ' example, tuki = 4 gives touhozan4.dum. The dummyhojozan row must also be
                    ' prepared by the caller.
                    sfilname = Sname & "\touhozan" & Trim(Str(tuki)) & ".dum"
                    FileOpen(2, sfilname, OpenMode.Random, , , Len(dummyhojozan))
                    FilePut(2, dummyhojozan, AuxiliaryBuffer.hojono)
                    FileClose(2)
                End If
            Case 3
                ' b is a record number into the hojo array loaded by case 0, not a position in
                ' hyouhojo.
                If b >= 1 Then
                    AuxiliaryBuffer = hojo(b)
                Else
                    datashoki(2)
                End If
            Case 31  '全補助に０データ入
                sfilname = Sname & "\touhozan0.dum"
                FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyhojozan))
                For hoji = 1 To kaidata.maxhojo
                    dummyhojozan.kakunin = 0
                    dummyhojozan.kamokuno = 0
                    dummyhojozan.hojono = 0
                    dummyhojozan.karitukikei = 0
                    dummyhojozan.kasitukikei = 0
                    dummyhojozan.kingaku = 0
                    ' The fields are zeroed before each read. If the read fails under Resume Next,
                    ' row 0 gets zeros instead of the previous record's values.
                    FileGet(1, dummyhojozan, hoji)
                    hojozan(0, hoji) = dummyhojozan
                Next hoji
                FileClose(1)
            Case 32  '全補助に０データ出
                sfilname = Sname & "\touhozan0.dum"
                FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyhojozan))
                ' Writes row 0 back, record for record, to the same file that case 31 reads, so a
                ' 31, edit, 32 sequence round-trips the opening balances.
                For hoji = 1 To kaidata.maxhojo
                    dummyhojozan = hojozan(0, hoji)
                    FilePut(1, dummyhojozan, hoji)
                Next hoji
                FileClose(1)
            Case 4
                '前年度の行数
                Select Case c
                    ' The order of the cases matters. With a start month of 4 read from kaisihi: c
                    ' = 4 gives row 0, c = 5 gives row 4, and c = 1 gives row 12. If the start
                    ' month is 1, c = 1 matches the kaisihi case first and gives 0, not 12.
                    Case 13
                        zenen = Trim(VB.Mid(kaidata.kimatuhi, 3, 2))
                    Case Val(VB.Mid(kaidata.kaisihi, 3, 2))
                        zenen = "0"
                    Case 1
                        zenen = "12"
                    Case Else
                        zenen = Trim(Str(c - 1))
                End Select
                ' b is the hojo record number, so the result is that record's kingaku from the
                ' previous row.
                maezandata = hojozan(Val(zenen), b).kingaku
            Case 5
                sfilname = Sname & "\touhozan" & Trim(Str(tuki)) & ".dum"
                FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyhojozan))
                hojozan(sortj, hoji).kakunin = 0
                hojozan(sortj, hoji).kamokuno = 0
                hojozan(sortj, hoji).hojono = 0
                hojozan(sortj, hoji).karitukikei = 0
                hojozan(sortj, hoji).kasitukikei = 0
                hojozan(sortj, hoji).kingaku = 0
                FileClose(1)
            Case 51
                sfilname = Sname & "\zen1hozan" & Trim(Str(tuki)) & ".dum"
                FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyhojozan))
                hojozan(sortj, hoji).kakunin = 0
                hojozan(sortj, hoji).kamokuno = 0
                hojozan(sortj, hoji).hojono = 0
                hojozan(sortj, hoji).karitukikei = 0
                hojozan(sortj, hoji).kasitukikei = 0
                hojozan(sortj, hoji).kingaku = 0
                FileClose(1)
            Case 52
                sfilname = Sname & "\zen2hozan" & Trim(Str(tuki)) & ".dum"
                FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyhojozan))
                hojozan(sortj, hoji).kakunin = 0
                hojozan(sortj, hoji).kamokuno = 0
                hojozan(sortj, hoji).hojono = 0
                hojozan(sortj, hoji).karitukikei = 0
                hojozan(sortj, hoji).kasitukikei = 0
                hojozan(sortj, hoji).kingaku = 0
                FileClose(1)
            Case 6
                ' In Random mode, opening a missing file creates it. This open-and-close leaves
                ' the month's file in place without touching its records.
                sfilname = Sname & "\touhozan" & Trim(Str(tuki)) & ".dum"
                FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyhojozan))
                FileClose(1)
            Case 61
                sfilname = Sname & "\zen1hozan" & Trim(Str(tuki)) & ".dum"
                FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyhojozan))
                FileClose(1)
            Case 62
                sfilname = Sname & "\zen2hozan" & Trim(Str(tuki)) & ".dum"
                FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyhojozan))
                FileClose(1)
            Case 63
                ' c selects the month here, not tuki. Every row of hojozan(c, *) is written to
                ' touhozan<c>.dum at the matching record number.
                dd = c
                sfilname = Sname & "\touhozan" & Trim(Str(dd)) & ".dum"
                FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyhojozan))
                For hoji = 1 To kaidata.maxhojo
                    dummyhojozan = hojozan(dd, hoji)
                    FilePut(1, dummyhojozan, hoji)
                Next hoji
                FileClose(1)
            Case 7
                sfilname = Sname & "\touhozan" & Trim(Str(tuki)) & ".dum"
                FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyhojozan))
                dummykamokuzan.kakunin = 1
                dummykamokuzan.karitukikei = 0
                dummykamokuzan.kasitukikei = 0
                dummykamokuzan.kingaku = 0
                dummykamokuzan.kamokuno = senkamoku.kamokuno
                dummykamokuzan.hojono = 0  '241108
                ' Totals only the in-memory hojozan row for tuki. The opened file is not read in
                ' this case. For example, two matching rows with kingaku 1000 and 2500 produce a
                ' kingaku of 3500.
                sortj = tuki
                For hoji = 1 To kaidata.maxhojo
                    datashoki(7)
                    If (hojozan(sortj, hoji).kamokuno = senkamoku.kamokuno _
                      And hojozan(sortj, hoji).kakunin = 1) Then
                        dummykamokuzan.karitukikei = dummykamokuzan.karitukikei + hojozan(sortj, hoji).karitukikei
                        dummykamokuzan.kasitukikei = dummykamokuzan.kasitukikei + hojozan(sortj, hoji).kasitukikei
                        dummykamokuzan.kingaku = dummykamokuzan.kingaku + hojozan(sortj, hoji).kingaku
                    End If
                Next hoji
                FileClose(1)
            Case 71
                sfilname = Sname & "\zen1hozan" & Trim(Str(tuki)) & ".dum"
                FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyhojozan))
                dummykamokuzan.kakunin = 1
                dummykamokuzan.karitukikei = 0
                dummykamokuzan.kasitukikei = 0
                dummykamokuzan.kingaku = 0
                dummykamokuzan.kamokuno = senkamoku.kamokuno
                dummykamokuzan.hojono = 0  '241108
                For hoji = 1 To kaidata.maxhojo
                    datashoki(7)
                    ' Clearing kakunin before the read means a failed read cannot pass the kakunin
                    ' = 1 test and be added to the totals.
                    dummyhojozan.kakunin = 0
                    FileGet(1, dummyhojozan, hoji)
                    If (dummyhojozan.kamokuno = senkamoku.kamokuno _
                      And dummyhojozan.kakunin = 1) Then
                        dummykamokuzan.karitukikei = dummykamokuzan.karitukikei + dummyhojozan.karitukikei
                        dummykamokuzan.kasitukikei = dummykamokuzan.kasitukikei + dummyhojozan.kasitukikei
                        dummykamokuzan.kingaku = dummykamokuzan.kingaku + dummyhojozan.kingaku
                    End If
                Next hoji
                FileClose(1)
            Case 72
                sfilname = Sname & "\zen2hozan" & Trim(Str(tuki)) & ".dum"
                FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyhojozan))
                dummykamokuzan.kakunin = 1
                dummykamokuzan.karitukikei = 0
                dummykamokuzan.kasitukikei = 0
                dummykamokuzan.kingaku = 0
                dummykamokuzan.kamokuno = senkamoku.kamokuno
                dummykamokuzan.hojono = 0  '241108
                For hoji = 1 To kaidata.maxhojo
                    datashoki(7)
                    ' Same as 71 but over the zen2hozan file for tuki. The result is left in
                    ' dummykamokuzan with hojono 0.
                    dummyhojozan.kakunin = 0
                    FileGet(1, dummyhojozan, hoji)
                    If (dummyhojozan.kamokuno = senkamoku.kamokuno _
                      And dummyhojozan.kakunin = 1) Then
                        dummykamokuzan.karitukikei = dummykamokuzan.karitukikei + dummyhojozan.karitukikei
                        dummykamokuzan.kasitukikei = dummykamokuzan.kasitukikei + dummyhojozan.kasitukikei
                        dummykamokuzan.kingaku = dummykamokuzan.kingaku + dummyhojozan.kingaku
                    End If
                Next hoji
                FileClose(1)
        End Select
    End Sub
    ''' <summary>
    ''' Case 1 builds aitesort.dum, case 2 writes one aitesaki record, and case 3 reads by sorted
    ''' position. Unlike hojonyusen, the ordered list lives on disk, so case 3 only reflects the
    ''' kamoku used in the last case 1 call.
    ''' </summary>
    Public Sub aitesakinyusen(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        Dim sfilname, sfilname2 As String
        Dim aitej, sortj As Integer
        Dim sr As StreamReader
        Dim dd As Integer

        Try
            DriveRoot = "c:"
            Sname = DriveRoot & "\kosumodum"
            Select Case a
                Case 1
                    sfilname = Sname & "\aitesaki.dum"
                    FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyaitesaki))
                    sfilname2 = Sname & "\sortdum.dum"
                    FileOpen(2, sfilname2, OpenMode.Random, , , Len(dummyaitesaki))
                    sortj = 0
                    For aitej = 1 To kaidata.maxaitesaki
                        datashoki(3)
                        FileGet(1, dummyaitesaki, aitej)
                        ' The record number is stamped into aitesakino before filtering. A later
                        ' case 2 write therefore lands back on the original record.
                        dummyaitesaki.aitesakino = aitej
                        If (dummyaitesaki.kamokucode = b And dummyaitesaki.kakunin = 1) Then
                            If (Asc(dummyaitesaki.senkana) < 177 Or Asc(dummyaitesaki.senkana) > 221) Then dummyaitesaki.senkana = "ﾝ"
                            sortj = sortj + 1
                            ' sortdum.dum is the same scratch file that hojonyusen case 1 uses.
                            ' Either call overwrites the other's records from 1 upward.
                            FilePut(2, dummyaitesaki, sortj)
                        End If
                    Next aitej
                    aitesakimax = sortj
                    FileClose(1)
                    FileClose(2)
                    sfilname = Sname & "\sortdum.dum"
                    FileOpen(3, sfilname, OpenMode.Random, , , Len(dummyaitesaki))
                    sfilname2 = Sname & "\aitesort.dum"
                    FileOpen(4, sfilname2, OpenMode.Random, , , Len(dummyaitesaki))
                    sortj = 0
                    ' Same bucket pass over Asc codes 177 to 221 as in hojonyusen. Positions are
                    ' written both into sortno and as the record number in aitesort.dum, so both
                    ' always agree.
                    dd = 177
                    Do
                        For aitej = 1 To aitesakimax
                            FileGet(3, dummyaitesaki, aitej)
                            If (dd = Asc(dummyaitesaki.senkana)) Then
                                sortj = sortj + 1
                                dummyaitesaki.sortno = sortj
                                FilePut(4, dummyaitesaki, sortj)
                            End If
                        Next aitej
                        dd = dd + 1
                    Loop Until (dd > 221)
                    FileClose(3)
                    FileClose(4)
                Case 2
                    sfilname = Sname & "\aitesaki.dum"
                    FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyaitesaki))
                    ' The caller fills dummyaitesaki, usually from a case 3 read. It is stored at
                    ' its aitesakino rather than its sorted position.
                    FilePut(1, dummyaitesaki, dummyaitesaki.aitesakino)
                    FileClose(1)
                Case 3
                    ' b is a 1-based position in aitesort.dum. Anything below 1 reinitialises the
                    ' buffer through datashoki(3) instead.
                    If (b >= 1) Then
                        sfilname = Sname & "\aitesort.dum"
                        FileOpen(1, sfilname, OpenMode.Random, , , Len(dummyaitesaki))
                        FileGet(1, dummyaitesaki, b)
                        FileClose(1)
                    Else
                        datashoki(3)
                    End If
            End Select
        Catch ex As IOException
            ' Only IOException is caught and shown in a message box. Any other exception
            ' propagates to the caller after Finally runs.
            MessageBox.Show(ex.Message, "エラー")
        Finally
            If sr IsNot Nothing Then
                sr.Close()
            End If
            ' Releases file numbers 1 to 4 that a case may have left open when an exception cut it
            ' short.
            FileClose(1, 2, 3, 4)
        End Try
    End Sub
End Module
