' Reads and writes the fixed-length record files in the work folder under c:\kosumodum, moving
' data between them and shared buffers and tables defined outside these routines. One routine
' filters description records by account code and writes them out in kana order, and another
' copies the work files into a backup folder. Others build an archive folder path from the company
' name, pick a consumption tax class from the current year and month, and load or save the cash
' account display tables. The shared Sname path is assigned by the description and cash account
' routines, and the backup routine depends on it being set.
Partial Module Snyusen
    Public Sub tekiyounyusen(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        Dim susidata As System.IO.StreamReader = Nothing
        Dim direct As String
        Dim cnt As Integer
        Dim ix As Integer
        Dim ax As Integer
        Try
            ' The drive and work folder are reset on each call, so the later file names always
            ' point under c:\kosumodum.
            DriveRoot = "c:"
            Sname = DriveRoot & "\kosumodum"
            ' A value of 1 rebuilds the sorted list for account code b, 2 writes DescriptionBuffer
            ' back to its original slot, and 3 loads entry b of the sorted list into the buffer.
            Select Case a
                Case 1
                    direct = Sname & "\tekiyou.dum"
                    FileOpen(1, direct, OpenMode.Random, , , Len(DescriptionBuffer))
                    direct = Sname & "\sortdum.dum"
                    FileOpen(2, direct, OpenMode.Random, , , Len(DescriptionBuffer))
                    cnt = 0
                    For ix = 1 To kaidata.DescriptionCount Step 1
                        ' The buffer is cleared before each read so fields from the previous
                        ' record do not carry over.
                        Call datashoki(4)
                        FileGet(1, DescriptionBuffer, ix)
                        ' The original record number is stored in the buffer so that a later call
                        ' with 2 can write an edited entry back to the same slot in tekiyou.dum.
                        DescriptionBuffer.DescriptionNumber = ix
                        If DescriptionBuffer.kamokucode = b And DescriptionBuffer.kakunin = 1 Then
                            ' Only confirmed entries for the requested account are kept, and an
                            ' entry whose first kana code falls outside 177–221 is given a fixed
                            ' kana before it is counted.
                            If Asc(DescriptionBuffer.senkana) < 177 Or Asc(DescriptionBuffer.senkana) > 221 Then
                                DescriptionBuffer.senkana = "ﾝ"
                            End If
                            cnt = cnt + 1
                            FilePut(2, DescriptionBuffer, cnt)
                        End If
                    Next ix
                    ' tekiyoumax holds the count of matching entries, and it sets how far the sort
                    ' pass below reads.
                    tekiyoumax = cnt
                    FileClose(1)
                    FileClose(2)
                    direct = Sname & "\sortdum.dum"
                    FileOpen(3, direct, OpenMode.Random, , , Len(DescriptionBuffer))
                    direct = Sname & "\tekisort.dum"
                    FileOpen(4, direct, OpenMode.Random, , , Len(DescriptionBuffer))
                    cnt = 0
                    ' One full scan of the filtered file is made for each kana code from 177 to
                    ' 221, so entries come out grouped by code and keep their file order within a
                    ' code. For example, codes 180, 177 and 180 are written in the order 177, 180,
                    ' 180, with sortno 1, 2 and 3.
                    For ix = 177 To 221 Step 1
                        For ax = 1 To tekiyoumax
                            FileGet(3, DescriptionBuffer, ax)
                            If ix = Asc(DescriptionBuffer.senkana) Then
                                cnt = cnt + 1
                                DescriptionBuffer.sortno = cnt
                                FilePut(4, DescriptionBuffer, cnt)
                            End If
                        Next ax
                    Next ix
                    FileClose(3)
                    FileClose(4)
                Case 2
                    direct = Sname & "\tekiyou.dum"
                    FileOpen(1, direct, OpenMode.Random, , , Len(DescriptionBuffer))
                    FilePut(1, DescriptionBuffer, DescriptionBuffer.DescriptionNumber)
                    FileClose(1)
                Case 3
                    ' A position below 1 cannot be read from the sorted file, so the buffer is
                    ' cleared instead.
                    If b >= 1 Then
                        direct = Sname & "\tekisort.dum"
                        FileOpen(1, direct, OpenMode.Random, , , Len(DescriptionBuffer))
                        FileGet(1, DescriptionBuffer, b)
                        FileClose(1)
                    Else
                        Call datashoki(4)
                    End If
            End Select
        Catch excepIOProb As System.IO.IOException
            MessageBox.Show(excepIOProb.Message, "エラー")
        Finally
            If susidata IsNot Nothing Then
                susidata.Close()
            End If
        End Try
    End Sub
    Public Sub bakkunyusen()
        Dim ix As Integer
        ' A file that the work folder lacks is skipped and the next one is copied; any other failed
        ' copy (the backup folder gone or full) stops the backup and reaches the caller.
        On Error GoTo HIRO
        FileCopy(Sname & "\kshogo.dum", Bakkudrv & "\kshogo.kei")
        FileCopy(Sname & "\kamoku.dum", Bakkudrv & "\kamoku.kei")
        FileCopy(Sname & "\hojo.dum", Bakkudrv & "\hojo.kei")
        FileCopy(Sname & "\aitesaki.dum", Bakkudrv & "\aitesaki.kei")
        FileCopy(Sname & "\tekiyou.dum", Bakkudrv & "\tekiyou.kei")
        FileCopy(Sname & "\densiwake.dum", Bakkudrv & "\siwake.den")
        FileCopy(Sname & "\suisiwake.dum", Bakkudrv & "\siwake.sui")
        ' Each of these groups covers fourteen numbered files, 0 to 13. Trim removes the leading
        ' space that Str$ puts before a positive number, so ix = 5 copies toukamozan5.dum to
        ' touzan.k5.
        For ix = 0 To 13
            FileCopy(Sname & "\toukamozan" & Trim(Str$(ix)) & ".dum", Bakkudrv & "\touzan.k" & Trim(Str$(ix)))
        Next ix
        For ix = 0 To 13
            FileCopy(Sname & "\touhozan" & Trim(Str$(ix)) & ".dum", Bakkudrv & "\touzan.h" & Trim(Str$(ix)))
        Next ix
        For ix = 0 To 13
            FileCopy(Sname & "\zen1kamozan" & Trim(Str$(ix)) & ".dum", Bakkudrv & "\zen1zan.k" & Trim(Str$(ix)))
        Next ix
        For ix = 0 To 13
            FileCopy(Sname & "\zen2kamozan" & Trim(Str$(ix)) & ".dum", Bakkudrv & "\zen2zan.k" & Trim(Str$(ix)))
        Next ix
        For ix = 0 To 13
            FileCopy(Sname & "\zen1hozan" & Trim(Str$(ix)) & ".dum", Bakkudrv & "\zen1zan.h" & Trim(Str$(ix)))
        Next ix
        For ix = 0 To 13
            FileCopy(Sname & "\zen2hozan" & Trim(Str$(ix)) & ".dum", Bakkudrv & "\zen2zan.h" & Trim(Str$(ix)))
        Next ix
        FileCopy(Sname & "\cashkamokuhd.dum", Bakkudrv & "\cashkamokuhd.kei")
        FileCopy(Sname & "\cashkamoku.dum", Bakkudrv & "\cashkamoku.kei")
        FileCopy(Sname & "\shouhiku.dum", Bakkudrv & "\shouhiku.kei")
        FileCopy(Sname & "\gaidata.dum", Bakkudrv & "\gaidata.kei")
        FileCopy(Sname & "\gaikyukamoku.dum", Bakkudrv & "\gaikyukamoku.kei")
        FileCopy(Sname & "\gaikyutuki.dum", Bakkudrv & "\gaikyutuki.kei")
        FileCopy(Sname & "\gaikyumei.dum", Bakkudrv & "\gaikyumei.kei")
        FileCopy(Sname & "\kyupass.dum", Bakkudrv & "\kyupass.kei")
        Exit Sub
HIRO:
        ' Error 53 is the file-not-found error, and Resume Next carries on with the following
        ' copy.
        If Err.Number = 53 Then Resume Next
        Err.Raise(Err.Number, , Err.Description)
    End Sub
    Public Sub taimake()
        Dim zen As String
        Dim ichi As Integer
        Dim dna1, dna2, dnasai As String
        On Error Resume Next
        ' When kata is 2, no archive folder is made and ArchiveFolder keeps its old value.
        Select Case kata
            Case 2
                Exit Sub
            Case Else
                zen = Trim(kaidata.shogo)
                ' The company form is removed from the trade name. When 株式会社 starts the name, the
                ' next four characters are dropped, so "株式会社ABCDE" becomes "ABCDE". When it
                ' appears later, only the text before it is kept.
                Select Case InStr(zen, "株式会社")
                    Case Is >= 1
                        ichi = InStr(zen, "株式会社")
                        Select Case ichi
                            Case 1
                                zen = Trim(Mid(zen, 5, Len(zen) - 4))
                            Case Else
                                zen = Trim(Mid(zen, 1, ichi - 1))
                        End Select
                    Case Else
                        Select Case InStr(zen, "有限会社")
                            Case Is >= 1
                                ichi = InStr(zen, "有限会社")
                                Select Case ichi
                                    ' For 有限会社 found within the first four characters, the first
                                    ' four characters are dropped whatever its exact position.
                                    Case Is <= 4
                                        zen = Trim(Mid(zen, 5, Len(zen) - 4))
                                    Case Else
                                        zen = Trim(Mid(zen, 1, ichi - 1))
                                End Select
                        End Select
                End Select
                ArchiveFolder = Trim(Mid(zen, 1, 4))
                ' Each level is created in turn, and On Error Resume Next lets a folder that
                ' already exists pass without stopping the routine.
                MkDir(IO.Path.GetFullPath(DriveRoot & "\taihi"))
                MkDir(IO.Path.GetFullPath(DriveRoot & "\taihi\" & ArchiveFolder))
                dna1 = Trim(Mid(zen, 1, 4))
                dna2 = Trim(Mid(zen, 6, 2))
                ' The subfolder name joins characters 1–4 of the name with characters 6–7, so
                ' "ABCDEFGH" gives taihi\ABCD\ABCDFG.
                dnasai = dna1 & dna2
                ArchiveFolder = ArchiveFolder & "\" & dnasai
                MkDir(IO.Path.GetFullPath(DriveRoot & "\taihi\" & ArchiveFolder))
        End Select
    End Sub
    Public Sub shouhikubunsentaku(ByVal a As Integer)
        Dim yymm As String
        Dim mmyy As String
        Dim kazan As Long
        Dim nenmoji As String
        On Error GoTo SOBA
        nenmoji = nen
        mmyy = Trim(tuki)
        ' The year and month are packed into one number, year × 100 + month. For example, nen "5"
        ' and tuki "3" give 503, which is padded to "0503" so the month can be read from
        ' characters 3–4.
        kazan = Val(nenmoji) * 100 + Val(mmyy)
        yymm = Trim(Str$(kazan))
        If Len(yymm) = 3 Then
            yymm = "0" & yymm
        End If
        ' A month of 13 takes the year and month from the first four characters of the term-end
        ' date instead. For example, "3013" is replaced by that date's value.
        If Val(Mid(yymm, 3, 2)) = 13 Then
            kazan = Val(Mid(kaidata.kimatuhi, 1, 4))
        End If
        Select Case a
            Case 0, 9
                shouhibangou = 23
                shouhimei = shouhizeikubun(23).hyoumei
            Case 1
                ' For 1 to 4, the tax class depends on which range kazan falls in. For example,
                ' kazan 3010 with a = 1 gives class 4, and 3110 gives class 7. A kazan outside
                ' every range, or a = 7 or 8, leaves shouhibangou and shouhimei unchanged.
                Select Case kazan
                    Case 2604 To 3109, 101 To 109
                        shouhibangou = 04
                        shouhimei = shouhizeikubun(04).hyoumei
                    Case 3110 To 3412, 110 To 2012
                        shouhibangou = 07
                        shouhimei = shouhizeikubun(07).hyoumei
                End Select
            Case 2
                Select Case kazan
                    Case 2604 To 3109, 101 To 109
                        shouhibangou = 05
                        shouhimei = shouhizeikubun(05).hyoumei
                    Case 3110 To 3412, 110 To 2012
                        shouhibangou = 08
                        shouhimei = shouhizeikubun(08).hyoumei
                End Select
            Case 3
                Select Case kazan
                    Case 2604 To 3109, 101 To 109
                        shouhibangou = 14
                        shouhimei = shouhizeikubun(14).hyoumei
                    Case 3110 To 3412, 110 To 2012
                        shouhibangou = 17
                        shouhimei = shouhizeikubun(17).hyoumei
                End Select
            Case 4
                Select Case kazan
                    Case 2604 To 3109, 101 To 109
                        shouhibangou = 15
                        shouhimei = shouhizeikubun(15).hyoumei
                    Case 3110 To 3412, 110 To 2012
                        shouhibangou = 18
                        shouhimei = shouhizeikubun(18).hyoumei
                End Select
            Case 5
                shouhibangou = 10
                shouhimei = shouhizeikubun(10).hyoumei
            Case 6
                shouhibangou = 20
                shouhimei = shouhizeikubun(20).hyoumei
            Case 7
            Case 8
        End Select
        Exit Sub
' Any error ends the routine quietly, leaving whatever class was set before it.
SOBA:
        Exit Sub
    End Sub
    Public Sub cashkamokunyusen(ByVal a As Integer)
        Dim direct As String
        Dim fc1 As Integer
        Dim ix As Integer
        On Error GoTo HIRO
        DriveRoot = "c:"
        ' FreeFile picks an unused file number, unlike the fixed numbers 1–4 used in
        ' tekiyounyusen.
        fc1 = FreeFile()
        Sname = DriveRoot & "\kosumodum"
        Select Case a
            ' The display table is built from cakamoku, so the account names must already be
            ' loaded by a call with 2 before a call with 0.
            Case 0 '' 資金繰りデータ表示区分読込み
                direct = Sname & "\cashkamokuhd.dum"
                FileOpen(fc1, direct, OpenMode.Random, , , Len(dummycashkamokuhen))
                For ix = 1 To 216
                    ' The fields are zeroed before each read so a slot does not keep values from
                    ' the previous one.
                    dummycashkamokuhen.kakunin = 0
                    dummycashkamokuhen.kamokuno = 0
                    dummycashkamokuhen.senkamokuno = 0
                    FileGet(fc1, dummycashkamokuhen, ix)
                    cashkamokuhen(ix) = dummycashkamokuhen
                    hyoucakamo(ix) = cakamoku(ix)
                    ' The code and name shown in each slot come from the account that the slot's
                    ' senkamokuno points to, not from the slot's own position in cakamoku.
                    hyoucakamo(ix).kamokucode = cakamoku(cashkamokuhen(ix).senkamokuno).kamokucode
                    hyoucakamo(ix).hyoukamomei = cakamoku(cashkamokuhen(ix).senkamokuno).hyoukamomei
                Next ix
                FileClose(fc1)
            Case 1 '' 資金繰りデータ更新
                direct = Sname & "\cashkamokuhd.dum"
                FileOpen(fc1, direct, OpenMode.Random, , , Len(dummycashkamokuhen))
                ' All 216 slots of cashkamokuhen are written back in order, so slot ix in the
                ' table goes to record ix in the file.
                For ix = 1 To 216
                    dummycashkamokuhen.kakunin = 0
                    dummycashkamokuhen.kamokuno = 0
                    dummycashkamokuhen.senkamokuno = 0
                    dummycashkamokuhen = cashkamokuhen(ix)
                    FilePut(fc1, dummycashkamokuhen, ix)
                Next ix
                FileClose(fc1)
            Case 2   ' 科目名称を読み込み単項目で行う
                direct = Sname & "\cashkamoku.dum"
                FileOpen(fc1, direct, OpenMode.Random, , , Len(dummykamoku))
                For ix = 1 To 216
                    Call datashoki(5)
                    FileGet(fc1, dummykamoku, ix)
                    cakamoku(ix) = dummykamoku
                Next ix
                FileClose(fc1)
        End Select
        Exit Sub
' Errors are swallowed, so the caller cannot tell a failed read or write from a successful one.
HIRO:
        Exit Sub
    End Sub
End Module
