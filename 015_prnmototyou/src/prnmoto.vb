' Finds accounts or sub-accounts that have journal entries in a month range, then builds a
' day-ordered work file of one month's entries for one of them. prnkakunin walks the range and
' calls prndatakakunin once per month to test for a qualifying entry. The two share suikamoku,
' dummytuki and hanteiflag as module-level state. prndatanyusen then uses the same suikamoku and
' dummytuki to copy that month's matching entries from suisiwake.dum into tukisort.dum, and from
' there into tukidata.dum in day order, leaving the count in tukimax.
Imports System.IO
Imports CsmCtl
Imports System.Drawing.Printing
Module prnmoto
    Public gyousuu As Integer
    Public gyoukan As Integer
    Public gyoumoji1 As Double
    Public gyoumoji2 As Double
    Public gyoumoji3 As Double
    Public wakugyoukan1 As Double
    Public wakugyoukan2 As Double
    Public wakugyoukan3 As Double
    Public gyousuumoji1 As Double
    Public gyousuumoji2 As Double
    Public insatuflag As Object
    Public urainsatuflag As Object
    Public gyousuuflag As Long
    Public hojono1 As Integer
    Public hojono2 As Integer
    ''' <summary>
    ''' prnkamoku1 is the base record copied into suikamoku when sub-accounts are scanned, and
    ''' prnkamoku2.kamokuno is the last account number scanned in account mode.
    ''' </summary>
    Public prnkamoku1 As DataTeigi.AccountRecord
    Public prnkamoku2 As DataTeigi.AccountRecord
    Public maehi As Integer
    Public wakuinsatuflag As Object
    Public newpagekakunin As Integer
    ''' <summary>
    ''' tuki1 and tuki2 are the first and last months tested by prnkakunin. The months between them
    ''' are visited in the order set by the month advance there, not numerically.
    ''' </summary>
    Public tuki1 As Integer
    Public tuki2 As Integer
    ''' <summary>
    ''' From the current account (a = 1: kamoku(hyoukamokuno) up to prnkamoku2.kamokuno) or
    ''' sub-account (a = 2: hyouhojo(hojorenban) up to hojono2), moves to the first one with entries
    ''' in tuki1..tuki2 and sets suikamoku, dummytuki, tukimax, prndatano and maezandata for it.
    ''' hanteiflag is 0 when one is found and 9 when the range is used up.
    ''' </summary>
    Sub prnkakunin(ByVal a As Integer)
        ' Each pass tests one account or sub-account. The loop ends when a month with data is
        ' found, leaving hyoukamokuno or hojorenban on that entry, or when the range bound makes
        ' the routine exit with hanteiflag 9.
        Do
            If a = 1 Then
                If hyoukamokuno > prnkamoku2.kamokuno Then hanteiflag = 9 : Exit Sub
                suikamoku = kamoku(hyoukamokuno)
                suikamoku.hojono = 0
            Else
                If hojorenban > hojono2 Then hanteiflag = 9 : Exit Sub
                suikamoku = prnkamoku1
                suikamoku.hojo = hyouhojo(hojorenban).sortno
                suikamoku.hojono = hyouhojo(hojorenban).hojono
                suikamoku.hojomei = hyouhojo(hojorenban).mei
            End If
            dummytuki = tuki1
            Do
                prndatakakunin()
                ' The month loop stops on the first month with data, on tuki2, or after month 13
                ' has been tested.
                If hanteiflag = 0 Or dummytuki = tuki2 Or dummytuki = 13 Then Exit Do
                ' Case order matters: the closing month, taken from characters 3 to 4 of
                ' kaidata.kimatuhi, is tested before 12. So with a closing month of 12 the next
                ' value is 13, not 1. With closing month 3 and tuki1 = 4, the order is 4, 5 … 12,
                ' 1, 2, 3.
                Select Case dummytuki
                    Case Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                        dummytuki = 13
                    Case 12
                        dummytuki = 1
                    Case Else
                        dummytuki = dummytuki + 1
                End Select
            Loop
            If hanteiflag = 0 Then Exit Do
            ' This advances only when no month matched, so a found entry is not skipped.
            If a = 1 Then hyoukamokuno = hyoukamokuno + 1 Else hojorenban = hojorenban + 1
        Loop
        ' This resets the month cursor and counters for the found entry before the entry routine
        ' is called with mode 4.
        dummytuki = tuki1 : tukimax = 0 : prndatano = 0
        If a = 1 Then
            kamokunyusen(4, suikamoku.kamokuno, tuki1)
        Else
            hojonyusen(4, suikamoku.hojono, tuki1)
        End If
    End Sub
    Sub prndatakakunin()
        ' The default is "not found", which is also the result when there are no records.
        hanteiflag = 9
        If kaidata.maxsuisiwake >= 1 Then
            Dim fname As String
            Dim d As Integer
            fname = Sname & "\suisiwake.dum"
            ' This opens random-access records of the siwake length, numbered from 1 to
            ' kaidata.maxsuisiwake.
            FileOpen(1, fname, OpenMode.Random, , , Len(siwake))
            For d = 1 To kaidata.maxsuisiwake
                datashoki(1)
                FileGet(1, siwake, d)
                ' An entry qualifies only if flag is 1, its month is at least 1 and equals
                ' dummytuki, and at least one amount is 1 or more.
                If siwake.flag = 1 And siwake.tuki >= 1 And dummytuki = siwake.tuki Then
                    If siwake.karikingaku >= 1 Or siwake.kasikingaku >= 1 Then
                        ' With a sub-account, the sub-account number must match on the same side
                        ' as the account code. Without one, the account code alone on either side
                        ' is enough.
                        If suikamoku.hojono >= 1 Then
                            If siwake.karicode = suikamoku.kamokucode And siwake.karihojono = suikamoku.hojono Then
                                hanteiflag = 0
                                Exit For
                            ElseIf siwake.kasicode = suikamoku.kamokucode And siwake.kasihojono = suikamoku.hojono Then
                                hanteiflag = 0
                                Exit For
                            End If
                        Else
                            If siwake.karicode = suikamoku.kamokucode Then
                                hanteiflag = 0
                                Exit For
                            ElseIf siwake.kasicode = suikamoku.kamokucode Then
                                hanteiflag = 0
                                Exit For
                            End If
                        End If
                    End If
                End If
            Next
        End If
        FileClose(1)
    End Sub
    Sub prndatanyusen()
        ' The work files are always read from and written to c:\kosumodum, whatever Sname held
        ' before.
        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"
        tukimax = 0
        Dim a As Integer = 0
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Try
            If kaidata.maxsuisiwake >= 1 Then
                Dim fname As String
                Dim gname As String
                fname = Sname & "\suisiwake.dum"
                ' Pass one copies each qualifying entry of month dummytuki into tukisort.dum in
                ' file order. densort holds the new record number, starting at 1.
                FileOpen(1, fname, OpenMode.Random, , , Len(siwake))
                gname = Sname & "\tukisort.dum"
                FileOpen(2, gname, OpenMode.Random, , , Len(siwake))
                For i = 1 To kaidata.maxsuisiwake
                    datashoki(1)
                    FileGet(1, siwake, i)
                    ' These are the same tests as in prndatakakunin, so an entry found there is
                    ' also copied here.
                    If dummytuki = siwake.tuki And siwake.flag = 1 And siwake.tuki >= 1 Then
                        If siwake.karikingaku >= 1 Or siwake.kasikingaku >= 1 Then
                            If suikamoku.hojono >= 1 Then
                                If siwake.karicode = suikamoku.kamokucode And siwake.karihojono = suikamoku.hojono Then
                                    a = a + 1
                                    siwake.densort = a
                                    FilePut(2, siwake, siwake.densort)
                                ElseIf siwake.kasicode = suikamoku.kamokucode And siwake.kasihojono = suikamoku.hojono Then
                                    a = a + 1
                                    siwake.densort = a
                                    FilePut(2, siwake, siwake.densort)
                                End If
                            Else
                                If siwake.karicode = suikamoku.kamokucode Then
                                    a = a + 1
                                    siwake.densort = a
                                    FilePut(2, siwake, siwake.densort)
                                ElseIf siwake.kasicode = suikamoku.kamokucode Then
                                    a = a + 1
                                    siwake.densort = a
                                    FilePut(2, siwake, siwake.densort)
                                End If
                            End If
                        End If
                    End If
                Next
                FileClose(1)
                FileClose(2)
            End If
            ' tukimax is the number of entries copied in pass one. It bounds the reads in pass
            ' two.
            tukimax = a
            If tukimax >= 1 Then flag = 0
            If tukimax >= 1 Then
                Dim kname As String
                Dim lname As String
                kname = Sname & "\tukisort.dum"
                FileOpen(3, kname, OpenMode.Random, , , Len(siwake))
                lname = Sname & "\tukidata.dum"
                FileOpen(4, lname, OpenMode.Random, , , Len(siwake))
                a = 0
                ' Pass two is a bucket sort by day. Entries keep their pass-one order within a
                ' day, and entries whose hi is outside 1 to 31 are not written. For example, days
                ' 5, 2, 5 become records 1 (day 2), 2 (first 5), 3 (second 5).
                For j = 1 To 31
                    For k = 1 To tukimax
                        datashoki(1)
                        FileGet(3, siwake, k)
                        If j = siwake.hi Then
                            If suikamoku.hojono >= 1 Then
                                ' denshurui is 3 when both sides match the account (and
                                ' sub-account), 1 when only the debit side matches, and 2 when
                                ' only the credit side matches.
                                If siwake.karicode = suikamoku.kamokucode And siwake.karihojono = suikamoku.hojono And siwake.kasicode = suikamoku.kamokucode And siwake.kasihojono = suikamoku.hojono Then
                                    siwake.denshurui = 3
                                    a = a + 1
                                    siwake.densort = a
                                    FilePut(4, siwake, siwake.densort)
                                ElseIf siwake.karicode = suikamoku.kamokucode And siwake.karihojono = suikamoku.hojono Then
                                    siwake.denshurui = 1
                                    a = a + 1
                                    siwake.densort = a
                                    FilePut(4, siwake, siwake.densort)
                                ElseIf siwake.kasicode = suikamoku.kamokucode And siwake.kasihojono = suikamoku.hojono Then
                                    siwake.denshurui = 2
                                    a = a + 1
                                    siwake.densort = a
                                    FilePut(4, siwake, siwake.densort)
                                End If
                            Else
                                If siwake.karicode = suikamoku.kamokucode And siwake.kasicode = suikamoku.kamokucode Then
                                    siwake.denshurui = 3
                                    a = a + 1
                                    siwake.densort = a
                                    FilePut(4, siwake, siwake.densort)
                                ElseIf siwake.karicode = suikamoku.kamokucode Then
                                    siwake.denshurui = 1
                                    a = a + 1
                                    siwake.densort = a
                                    FilePut(4, siwake, siwake.densort)
                                ElseIf siwake.kasicode = suikamoku.kamokucode Then
                                    siwake.denshurui = 2
                                    a = a + 1
                                    siwake.densort = a
                                    FilePut(4, siwake, siwake.densort)
                                End If
                            End If
                        End If
                    Next
                Next
                FileClose(3)
                FileClose(4)
            End If
            ' tukimax is reset to the number of records written to tukidata.dum. This can be fewer
            ' than pass one when some days fall outside 1 to 31.
            tukimax = a
        Catch ex As IOException
            MessageBox.Show(ex.Message, "エラー")
        Finally
            ' All four file numbers are closed here, so a failure midway through either pass does
            ' not leave them open.
            FileClose(1, 2, 3, 4)
        End Try
    End Sub
End Module
