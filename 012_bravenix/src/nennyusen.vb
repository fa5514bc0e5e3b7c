''' <summary>
''' Filters fixed-length entry records from a working file against the search criteria held in this
''' module's fields, then writes the matches in an order chosen by the first argument. Callers set
''' kssiwake, ksaitesaki and kstekiyou before calling nensiwakenyusen, which leaves the match count
''' in DataTeigi.tukimax. Matches are first packed into tukisort.dum, then copied to tukidata.dum
''' either regrouped by fiscal month and day (a = 0) or in their filtered order (a = 1). Both stages
''' reuse file numbers 1 and 2, closing them before reopening.
''' </summary>
Module nennyusen
    ''' <summary>
    ''' Search template: any numeric field set to 1 or more must equal the same field of a record
    ''' for it to match, and fields at 0 or below are ignored.
    ''' </summary>
    Public kssiwake As DataTeigi.TGsiwake
    ''' <summary>
    ''' When non-empty after trimming, this must occur somewhere in a record's aitesaki for a match;
    ''' kstekiyou does the same for tekiyou.
    ''' </summary>
    Public ksaitesaki As String
    Public kstekiyou As String
    Public datahyooji As Integer
    ''' <summary>
    ''' Set to 1 by each criterion that matches and to 0 by the first that fails; it must end at 1
    ''' for a record to be kept, so with no criterion set nothing is kept.
    ''' </summary>
    Public kensakuflag As Integer

    Public Sub nensiwakenyusen(ByVal a As Integer, ByVal b As Integer)
        '帳簿の年月選択のマスタファイルより抽出する  
        Dim ks As String = ""
        ' All working files live in the kosumodum folder on drive C.
        DataTeigi.DriveRoot = "c:"
        DataTeigi.Sname = DataTeigi.DriveRoot & "\kosumodum"
        Dim ncod As Integer
        Dim buf As String
        Dim i, j, k, ecount As Integer
        DataTeigi.tukimax = 0
        ecount = 0
        ' With no source records, neither file is opened and tukimax becomes 0.
        If DataTeigi.kaidata.maxsuisiwake < 1 Then GoTo GoTo111end
        buf = DataTeigi.Sname & "\suisiwake.dum"
        ' Both files use the record length of DataTeigi.siwake, so record k starts at byte offset
        ' (k-1) times that length.
        FileOpen(1, buf, OpenMode.Random, , , Len(DataTeigi.siwake))
        buf = DataTeigi.Sname & "\tukisort.dum"
        FileOpen(2, buf, OpenMode.Random, , , Len(DataTeigi.siwake))

        For i = 1 To DataTeigi.kaidata.maxsuisiwake
            kensakuflag = 0
            DataTeigi.datashoki(1)
            FileGet(1, DataTeigi.siwake, i)
            ' Only records with flag 1 and a month of 1 or more are tested; all others are
            ' skipped.
            If DataTeigi.siwake.flag = 1 And DataTeigi.siwake.tuki >= 1 Then
                ' Each check below follows one pattern: a mismatch jumps straight to GoTo111 with
                ' kensakuflag 0, skipping the remaining checks.
                If kssiwake.tuki >= 1 Then
                    If kssiwake.tuki = DataTeigi.siwake.tuki Then
                        kensakuflag = 1
                    Else
                        kensakuflag = 0
                        GoTo GoTo111
                    End If
                End If
                If kssiwake.hi >= 1 Then
                    If kssiwake.hi = DataTeigi.siwake.hi Then
                        kensakuflag = 1
                    Else
                        kensakuflag = 0
                        GoTo GoTo111
                    End If
                End If
                If kssiwake.karicode >= 1 Then
                    If kssiwake.karicode = DataTeigi.siwake.karicode Then
                        kensakuflag = 1
                    Else
                        kensakuflag = 0
                        GoTo GoTo111
                    End If
                End If
                If kssiwake.kasicode >= 1 Then
                    If kssiwake.kasicode = DataTeigi.siwake.kasicode Then
                        kensakuflag = 1
                    Else
                        kensakuflag = 0
                        GoTo GoTo111
                    End If
                End If
                If kssiwake.karihojono >= 1 Then
                    If kssiwake.karihojono = DataTeigi.siwake.karihojono Then
                        kensakuflag = 1
                    Else
                        kensakuflag = 0
                        GoTo GoTo111
                    End If
                End If
                If kssiwake.kasihojono >= 1 Then
                    If kssiwake.kasihojono = DataTeigi.siwake.kasihojono Then
                        kensakuflag = 1
                    Else
                        kensakuflag = 0
                        GoTo GoTo111
                    End If
                End If
                If kssiwake.karishouhino >= 1 Then
                    If kssiwake.karishouhino = DataTeigi.siwake.karishouhino Then
                        kensakuflag = 1
                    Else
                        kensakuflag = 0
                        GoTo GoTo111
                    End If
                End If
                If kssiwake.kasishouhino >= 1 Then
                    If kssiwake.kasishouhino = DataTeigi.siwake.kasishouhino Then
                        kensakuflag = 1
                    Else
                        kensakuflag = 0
                        GoTo GoTo111
                    End If
                End If
                If kssiwake.karikingaku >= 1 Then
                    If kssiwake.karikingaku = DataTeigi.siwake.karikingaku Then
                        kensakuflag = 1
                    Else
                        kensakuflag = 0
                        GoTo GoTo111
                    End If
                End If
                If kssiwake.kasikingaku >= 1 Then
                    If kssiwake.kasikingaku = DataTeigi.siwake.kasikingaku Then
                        kensakuflag = 1
                    Else
                        kensakuflag = 0
                        GoTo GoTo111
                    End If
                End If
                ks = Trim(ksaitesaki)
                If Len(ks) >= 1 Then
                    ' InStr gives the 1-based position of ks in the field, or 0 when absent, so >=
                    ' 1 means contained; e.g. "ab" in "xaby" gives 2.
                    If InStr(DataTeigi.siwake.aitesaki, ks) >= 1 Then
                        kensakuflag = 1
                    Else
                        kensakuflag = 0
                        GoTo GoTo111
                    End If
                End If
                ' As the last check, a mismatch here simply falls through to GoTo111.
                ks = Trim(kstekiyou)
                If Len(ks) >= 1 Then
                    If InStr(DataTeigi.siwake.tekiyou, ks) >= 1 Then
                        kensakuflag = 1
                    Else
                        kensakuflag = 0
                    End If
                End If
GoTo111:
                If kensakuflag = 1 Then
                    If DataTeigi.siwake.flag = 1 Then
                        ' Matching records whose amounts are both below 1 are also dropped.
                        If DataTeigi.siwake.karikingaku >= 1 Or
                         DataTeigi.siwake.kasikingaku >= 1 Then
                            ecount = ecount + 1
                            ' densort doubles as the target record number, so matches are packed
                            ' into records 1, 2, 3 and on of tukisort.dum in source order.
                            DataTeigi.siwake.densort = ecount
                            FilePut(2, DataTeigi.siwake, DataTeigi.siwake.densort)
                        End If
                    End If
                End If
            End If
        Next i
        FileClose(1)
        FileClose(2)
GoTo111end:
        ' From here tukimax is the count of packed records; both branches read only that many, so
        ' older records left past it in tukisort.dum are not used.
        DataTeigi.tukimax = ecount
        ' Any value of a other than 0 or 1 stops after the filter stage and leaves tukidata.dum
        ' untouched.
        Select Case a
            Case 0
                DataTeigi.tukimax = ecount
                If DataTeigi.tukimax < 1 Then GoTo GoToend
                buf = DataTeigi.Sname & "\tukisort.dum"
                FileOpen(1, buf, OpenMode.Random, , , Len(DataTeigi.siwake))
                buf = DataTeigi.Sname & "\tukidata.dum"
                FileOpen(2, buf, OpenMode.Random, , , Len(DataTeigi.siwake))
                'データをファイルに書き込む
                ecount = 0
                ' The starting month is taken from characters 3 and 4 of kaisihi; e.g. "04" there
                ' gives ncod 4.
                ncod = Val(Trim(Mid(DataTeigi.kaidata.kaisihi, 3, 2)))
                ' Thirteen passes: twelve months from the start month, then month 13. Each pass
                ' rescans every packed record for each day 1 to 31, so output is ordered by fiscal
                ' month, then day, then filtered order.
                For i = 1 To 13
                    For j = 1 To 31
                        'データの読み込み
                        For k = 1 To DataTeigi.tukimax
                            DataTeigi.datashoki(1)
                            FileGet(1, DataTeigi.siwake, k)
                            If ncod = DataTeigi.siwake.tuki Then
                                If j = DataTeigi.siwake.hi Then
                                    ecount = ecount + 1
                                    DataTeigi.siwake.densort = ecount
                                    FilePut(2, DataTeigi.siwake, DataTeigi.siwake.densort)
                                End If
                            End If
                        Next k
                    Next j
                    ' The closing month from kimatuhi goes to 13, December wraps to 1, and the
                    ' rest add 1. The closing case is tested first, so a December close goes to
                    ' 13. E.g. start 4, close 3: 4 to 12, 1, 2, 3, then 13.
                    Select Case ncod
                        Case CInt(Val(Trim(Mid(DataTeigi.kaidata.kimatuhi, 3, 2))))
                            ncod = 13
                        Case 12
                            ncod = 1
                        Case Else
                            ncod = ncod + 1
                    End Select
                Next i
                FileClose(1)
                FileClose(2)
GoToend:
            Case 1
                'データを読み込なう
                DataTeigi.tukimax = ecount
                ' Copies the packed matches to tukidata.dum in their filtered order, renumbering
                ' densort from 1 to tukimax.
                If DataTeigi.tukimax < 1 Then Exit Sub
                buf = DataTeigi.Sname & "\tukisort.dum"
                FileOpen(1, buf, OpenMode.Random, , , Len(DataTeigi.siwake))
                buf = DataTeigi.Sname & "\tukidata.dum"
                FileOpen(2, buf, OpenMode.Random, , , Len(DataTeigi.siwake))
                'データをファイルに書き込む
                'データの読み込み
                ecount = 0
                For k = 1 To DataTeigi.tukimax
                    DataTeigi.datashoki(1)
                    FileGet(1, DataTeigi.siwake, k)
                    ecount = ecount + 1
                    DataTeigi.siwake.densort = ecount
                    FilePut(2, DataTeigi.siwake, DataTeigi.siwake.densort)
                Next k
                FileClose(1)
                FileClose(2)
        End Select
    End Sub
End Module
