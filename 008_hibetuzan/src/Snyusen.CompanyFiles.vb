' Moves company data between the company folder in Fname and a fixed scratch folder, c:\kosumodum,
' with argument a choosing the operation. Mode 0 copies the company files into the scratch folder
' under .dum names and writes a fresh 35-entry consumption-tax table there. Modes 3, 4 and 5 write
' or read records in the scratch folder. Modes 8 and 9 copy the scratch set back into Fname, and
' mode 10 copies it to c:\taihi\ArchiveFolder. State is shared through module-level variables
' (Fname, Sname, DriveRoot, kaidata, shouhizeikubun and the record buffers), so the current
' kaidata decides which optional files each copy includes, and mode 8 expects the sorted files
' that only mode 9 writes.
Partial Module Snyusen

    ''' <summary>
    ''' Only cases 0, 3, 4, 5, 8, 9 and 10 do anything; any other value of a only resets the path
    ''' variables below and returns.
    ''' </summary>
    Public Sub datanyusen(ByVal a As Integer, Optional ByVal b As Integer = 0)
        Dim f2 As String
        Dim f4 As String
        Dim fs As System.IO.StreamReader = Nothing
        Dim cnt As Integer
        Dim cnt3 As Integer
        Dim fflg As Integer
        ' The free number is used for the kshogo and shouhiku opens. In mode 9 that file is closed
        ' before fixed numbers 1 and 2 are opened, because FreeFile may have returned one of them.
        fflg = FreeFile()
        ' DriveRoot and Sname are module-level and are reassigned on every call, so the scratch
        ' folder and the mode 10 backup root are always on c: whatever they held before.
        DriveRoot = "c:"
        Sname = DriveRoot & "\" & "kosumodum"
        ' From here on every runtime error is skipped and the next statement runs. MkDir on an
        ' existing folder, a missing source in FileCopy, and a failed FileOpen followed by its
        ' Get, Put and Close all pass silently, so optional files that do not exist are simply not
        ' copied.
        On Error Resume Next
        Select Case a
            Case 0

                ' On a second run the folder already exists; the resulting error is ignored and
                ' the existing .dum files are overwritten by the copies that follow.
                MkDir(IO.Path.GetFullPath(Sname))
                FileCopy(Fname & "\" & "kshogo.kei", Sname & "\" & "kshogo.dum")
                FileCopy(Fname & "\" & "kamoku.kei", Sname & "\" & "kamoku.dum")

                ' Every one of the 35 tax categories starts as active (kakunin 1) with sortno 1
                ' and shouhino equal to its index, and with blank-padded names that are
                ' overwritten below.
                For cnt = 1 To 35
                    shouhizeikubun(cnt).kakunin = 1
                    shouhizeikubun(cnt).sortno = 1
                    shouhizeikubun(cnt).shouhino = cnt
                    shouhizeikubun(cnt).shouhimei = Space(20)
                    shouhizeikubun(cnt).hyoumei = Space(8)
                Next

                ' Entries 1 to 10 are the sales categories, 11 to 20 the matching purchase
                ' categories in the same order, 21 to 23 the export, import and non-taxable kinds,
                ' and 24 to 35 the 免 variants. Records are addressed by these indices, so the
                ' numbering must stay stable.
                shouhizeikubun(1).shouhimei = "(軽)課税売上8%"
                shouhizeikubun(2).shouhimei = "(軽)課税売上返還8%"
                shouhizeikubun(3).shouhimei = "(軽)課税売上貸倒8%"
                shouhizeikubun(4).shouhimei = "課税売上8%"
                shouhizeikubun(5).shouhimei = "課税売上返還8%"
                shouhizeikubun(6).shouhimei = "課税売上貸倒8%"
                shouhizeikubun(7).shouhimei = "課税売上10%"
                shouhizeikubun(8).shouhimei = "課税売上返還10%"
                shouhizeikubun(9).shouhimei = "課税売上貸倒10%"
                shouhizeikubun(10).shouhimei = "非課税売上"

                shouhizeikubun(11).shouhimei = "(軽)課税仕入8%"
                shouhizeikubun(12).shouhimei = "(軽)課税仕入返還8%"
                shouhizeikubun(13).shouhimei = "(軽)課税仕入貸倒8%"
                shouhizeikubun(14).shouhimei = "課税仕入8%"
                shouhizeikubun(15).shouhimei = "課税仕入返還8%"
                shouhizeikubun(16).shouhimei = "課税仕入貸倒8%"
                shouhizeikubun(17).shouhimei = "課税仕入10%"
                shouhizeikubun(18).shouhimei = "課税仕入返還10%"
                shouhizeikubun(19).shouhimei = "課税仕入貸倒10%"
                shouhizeikubun(20).shouhimei = "非課税仕入"

                shouhizeikubun(21).shouhimei = "輸出免税売上"
                shouhizeikubun(22).shouhimei = "輸入免税仕入"
                shouhizeikubun(23).shouhimei = "不課税取引"

                shouhizeikubun(24).shouhimei = "免・(軽)課税売上8%"
                shouhizeikubun(25).shouhimei = "免・(軽)課税売上返還8%"
                shouhizeikubun(26).shouhimei = "免・(軽)課税売上貸倒8%"
                shouhizeikubun(27).shouhimei = "免・課税売上10%"
                shouhizeikubun(28).shouhimei = "免・課税売上返還10%"
                shouhizeikubun(29).shouhimei = "免・課税売上貸倒10%"

                shouhizeikubun(30).shouhimei = "免・(軽)課税仕入8%"
                shouhizeikubun(31).shouhimei = "免・(軽)課税仕入返還8%"
                shouhizeikubun(32).shouhimei = "免・(軽)課税仕入貸倒8%"
                shouhizeikubun(33).shouhimei = "免・課税仕入10%"
                shouhizeikubun(34).shouhimei = "免・課税仕入返還10%"
                shouhizeikubun(35).shouhimei = "免・課税仕入貸倒10%"

                ' Short labels use the same index order as the full names above, so entry n's
                ' label must describe entry n.
                shouhizeikubun(1).hyoumei = "軽売8%"
                shouhizeikubun(2).hyoumei = "軽還8%"
                shouhizeikubun(3).hyoumei = "軽貸8%"
                shouhizeikubun(4).hyoumei = "売上8%"
                shouhizeikubun(5).hyoumei = "売返8%"
                shouhizeikubun(6).hyoumei = "売貸8%"
                shouhizeikubun(7).hyoumei = "売上10"
                shouhizeikubun(8).hyoumei = "売返10"
                shouhizeikubun(9).hyoumei = "売貸10"
                shouhizeikubun(10).hyoumei = "非売上"

                shouhizeikubun(11).hyoumei = "軽仕8%"
                shouhizeikubun(12).hyoumei = "軽返8%"
                shouhizeikubun(13).hyoumei = "軽貸8%"
                shouhizeikubun(14).hyoumei = "仕入8%"
                shouhizeikubun(15).hyoumei = "仕返8%"
                shouhizeikubun(16).hyoumei = "仕貸8%"
                shouhizeikubun(17).hyoumei = "仕入10"
                shouhizeikubun(18).hyoumei = "仕返10"
                shouhizeikubun(19).hyoumei = "仕貸10"
                shouhizeikubun(20).hyoumei = "非仕入"

                shouhizeikubun(21).hyoumei = "輸免売"
                shouhizeikubun(22).hyoumei = "輸免仕"
                shouhizeikubun(23).hyoumei = "不課税"

                shouhizeikubun(24).hyoumei = "免軽売8"
                shouhizeikubun(25).hyoumei = "免軽返8"
                shouhizeikubun(26).hyoumei = "免軽貸8"
                shouhizeikubun(27).hyoumei = "免売10"
                shouhizeikubun(28).hyoumei = "免返10"
                shouhizeikubun(29).hyoumei = "免貸10"

                shouhizeikubun(30).hyoumei = "免軽仕8"
                shouhizeikubun(31).hyoumei = "免軽返8"
                shouhizeikubun(32).hyoumei = "免軽貸8"
                shouhizeikubun(33).hyoumei = "免仕10"
                shouhizeikubun(34).hyoumei = "免返10"
                shouhizeikubun(35).hyoumei = "免貸10"

                ' The record length is fixed to the buffer's size, and record n of shouhiku.dum
                ' holds entry n. Mode 5 reads the file back with the same length and numbering, so
                ' both must change together.
                FileOpen(1, Sname & "\" & "shouhiku.dum", OpenMode.Random, , , Len(TaxCategoryBuffer))

                For cnt = 1 To 35
                    ' Each entry is copied into the buffer first, so every record is written
                    ' through the same variable whose length defined the file.
                    TaxCategoryBuffer = shouhizeikubun(cnt)
                    FilePut(1, TaxCategoryBuffer, cnt)
                Next
                FileClose(1)

                FileCopy(Fname & "\" & "hojo.kei", Sname & "\" & "hojo.dum")

                FileCopy(Fname & "\" & "aitesaki.kei", Sname & "\" & "aitesaki.dum")

                FileCopy(Fname & "\" & "tekiyou.kei", Sname & "\" & "tekiyou.dum")

                FileCopy(Fname & "\" & "siwake.den", Sname & "\" & "densiwake.dum")

                FileCopy(Fname & "\" & "siwake.sui", Sname & "\" & "suisiwake.dum")

                ' Fourteen numbered files (0 to 13) are copied in each loop. For cnt = 5, Str
                ' gives " 5" with a leading sign space and Trim removes it, so touzan.k5 becomes
                ' toukamozan5.dum. Modes 8, 9 and 10 reverse this naming exactly.
                For cnt = 0 To 13
                    FileCopy(Fname & "\" & "touzan.k" & Trim(Str(cnt)), Sname & "\" & "toukamozan" & Trim(Str(cnt)) & ".dum")
                Next

                For cnt = 0 To 13
                    FileCopy(Fname & "\" & "touzan.h" & Trim(Str(cnt)), Sname & "\" & "touhozan" & Trim(Str(cnt)) & ".dum")
                Next

                For cnt = 0 To 13
                    FileCopy(Fname & "\" & "zen1zan.k" & Trim(Str(cnt)), Sname & "\" & "zen1kamozan" & Trim(Str(cnt)) & ".dum")
                Next
                For cnt = 0 To 13
                    FileCopy(Fname & "\" & "zen2zan.k" & Trim(Str(cnt)), Sname & "\" & "zen2kamozan" & Trim(Str(cnt)) & ".dum")
                Next

                For cnt = 0 To 13
                    FileCopy(Fname & "\" & "zen1zan.h" & Trim(Str(cnt)), Sname & "\" & "zen1hozan" & Trim(Str(cnt)) & ".dum")
                Next
                For cnt = 0 To 13
                    FileCopy(Fname & "\" & "zen2zan.h" & Trim(Str(cnt)), Sname & "\" & "zen2hozan" & Trim(Str(cnt)) & ".dum")
                Next

                ' The header just copied is read back so that its kfile value can decide which
                ' optional files to copy next. It stays in kaidata for later modes.
                f2 = Sname & "\" & "kshogo.dum"
                FileOpen(fflg, f2, OpenMode.Random, , , Len(kaidata))
                datashoki(0)
                FileGet(fflg, kaidata, 1)
                FileClose(fflg)
                ' The six extra files are staged only when kfile is not "ke". Modes 8, 9 and 10
                ' apply the same test to the kaidata in memory, so a header must be loaded before
                ' they run or they may copy a different set.
                If kaidata.kfile <> "ke" Then
                    FileCopy(Fname & "\" & "gaidata.kei", Sname & "\" & "gaidata.dum")
                    FileCopy(Fname & "\" & "gaikyukamoku.kei", Sname & "\" & "gaikyukamoku.dum")
                    FileCopy(Fname & "\" & "gaikyutuki.kei", Sname & "\" & "gaikyutuki.dum")
                    FileCopy(Fname & "\" & "gaikyumei.kei", Sname & "\" & "gaikyumei.dum")
                    FileCopy(Fname & "\" & "tyuudata.kei", Sname & "\" & "tyuudata.dum")
                    FileCopy(Fname & "\" & "hendata.kei", Sname & "\" & "hendata.dum")
                End If

            ' Saves the in-memory header as record 1 of the scratch copy only. It reaches Fname
            ' only when mode 8 or 9 later copies kshogo.dum back.
            Case 3  '会社ファイル
                f2 = Sname & "\" & "kshogo.dum"
                FileOpen(fflg, f2, OpenMode.Random, , , Len(kaidata))
                FilePut(fflg, kaidata, 1)
                FileClose(fflg)
            ' Reloads record 1 of the scratch header into kaidata. datashoki(0) runs before the
            ' read, as in mode 0.
            Case 4  '会社ファイル入力
                f2 = Sname & "\" & "kshogo.dum"
                FileOpen(fflg, f2, OpenMode.Random, , , Len(kaidata))
                datashoki(0)
                FileGet(fflg, kaidata, 1)
                FileClose(fflg)
            ' Loads all 35 tax records into shouhizeikubun by record number. datashoki(12) is
            ' called before each read, so a record that cannot be read leaves whatever that call
            ' set in the buffer.
            Case 5  '消費税区分の呼び込み
                f2 = Sname & "\" & "shouhiku.dum"
                FileOpen(fflg, f2, OpenMode.Random, , , Len(TaxCategoryBuffer))
                For cnt = 1 To 35
                    datashoki(12)
                    FileGet(fflg, TaxCategoryBuffer, cnt)
                    shouhizeikubun(cnt) = TaxCategoryBuffer
                Next
                FileClose(fflg)
            ' The partner and description files come from aisortdum.dum and tesortdum.dum, which
            ' only mode 9 writes. If mode 9 has not run, those copies fail silently and Fname
            ' keeps its previous aitesaki.kei and tekiyou.kei, while hojo.kei is taken from the
            ' unsorted hojo.dum.
            Case 8  '呼び込み
                FileCopy(Sname & "\" & "kshogo.dum", Fname & "\" & "kshogo.kei")
                FileCopy(Sname & "\" & "kamoku.dum", Fname & "\" & "kamoku.kei")
                FileCopy(Sname & "\" & "shouhiku.dum", Fname & "\" & "shouhiku.kei")
                FileCopy(Sname & "\" & "hojo.dum", Fname & "\" & "hojo.kei")
                FileCopy(Sname & "\" & "aisortdum.dum", Fname & "\" & "aitesaki.kei")
                FileCopy(Sname & "\" & "tesortdum.dum", Fname & "\" & "tekiyou.kei")
                FileCopy(Sname & "\" & "densiwake.dum", Fname & "\" & "siwake.den")
                FileCopy(Sname & "\" & "suisiwake.dum", Fname & "\" & "siwake.sui")

                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "toukamozan" & Trim(Str(cnt)) & ".dum", Fname & "\" & "touzan.k" & Trim(Str(cnt)))
                Next
                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "touhozan" & Trim(Str(cnt)) & ".dum", Fname & "\" & "touzan.h" & Trim(Str(cnt)))
                Next

                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "zen1kamozan" & Trim(Str(cnt)) & ".dum", Fname & "\" & "zen1zan.k" & Trim(Str(cnt)))
                Next
                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "zen2kamozan" & Trim(Str(cnt)) & ".dum", Fname & "\" & "zen2zan.k" & Trim(Str(cnt)))
                Next

                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "zen1hozan" & Trim(Str(cnt)) & ".dum", Fname & "\" & "zen1zan.h" & Trim(Str(cnt)))
                Next
                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "zen2hozan" & Trim(Str(cnt)) & ".dum", Fname & "\" & "zen2zan.h" & Trim(Str(cnt)))
                Next


                FileCopy(Sname & "\" & "shouhiku.dum", Fname & "\" & "shouhiku.kei")

                If kaidata.kfile <> "ke" Then
                    FileCopy(Sname & "\" & "gaidata.dum", Fname & "\" & "gaidata.kei")
                    FileCopy(Sname & "\" & "gaikyukamoku.dum", Fname & "\" & "gaikyukamoku.kei")
                    FileCopy(Sname & "\" & "gaikyutuki.dum", Fname & "\" & "gaikyutuki.kei")
                    FileCopy(Sname & "\" & "gaikyumei.dum", Fname & "\" & "gaikyumei.kei")
                    FileCopy(Sname & "\" & "tyuudata.dum", Fname & "\" & "tyuudata.kei")
                    FileCopy(Sname & "\" & "hendata.dum", Fname & "\" & "hendata.kei")
                End If

            ' Compacts the partner, description and auxiliary files in the same way, then
            ' publishes everything to Fname. The header is read first because its three counts
            ' limit each scan.
            Case 9  'ソート
                f2 = Sname & "\" & "kshogo.dum"
                FileOpen(fflg, f2, OpenMode.Random, , , Len(kaidata))
                FileGet(fflg, kaidata, 1)
                FileClose(fflg)
                f2 = Sname & "\" & "aitesaki.dum"
                FileOpen(1, f2, OpenMode.Random, , , Len(dummyaitesaki))
                f4 = Sname & "\" & "aisortdum.dum"
                FileOpen(2, f4, OpenMode.Random, , , Len(dummyaitesaki))
                ' cnt3 counts the records kept. Each record with kakunin 1 is renumbered to cnt3
                ' and written at position cnt3, which closes the gaps. For example, with
                ' maxaitesaki 5 and records 2 and 4 not marked 1, records 1, 3 and 5 become 1, 2
                ' and 3, and the count becomes 3.
                cnt3 = 0
                ' With a count of zero the loop body never runs and the count stays 0.
                For cnt = 1 To kaidata.maxaitesaki
                    datashoki(3)
                    FileGet(1, dummyaitesaki, cnt)
                    If dummyaitesaki.kakunin = 1 Then
                        cnt3 = cnt3 + 1
                        dummyaitesaki.aitesakino = cnt3
                        FilePut(2, dummyaitesaki, cnt3)
                    End If
                Next
                ' The new count replaces the old one only in memory; it is saved when the header
                ' is rewritten after all three passes.
                kaidata.maxaitesaki = cnt3
                FileClose(1)
                FileClose(2)
                f2 = Sname & "\" & "tekiyou.dum"
                FileOpen(1, f2, OpenMode.Random, , , Len(DescriptionBuffer))
                f4 = Sname & "\" & "tesortdum.dum"
                FileOpen(2, f4, OpenMode.Random, , , Len(DescriptionBuffer))
                cnt3 = 0
                ' The same compaction is applied to the descriptions, renumbering
                ' DescriptionNumber and resetting DescriptionCount.
                For cnt = 1 To kaidata.DescriptionCount
                    datashoki(4)
                    FileGet(1, DescriptionBuffer, cnt)
                    If DescriptionBuffer.kakunin = 1 Then
                        cnt3 = cnt3 + 1
                        DescriptionBuffer.DescriptionNumber = cnt3
                        FilePut(2, DescriptionBuffer, cnt3)
                    End If
                Next
                kaidata.DescriptionCount = cnt3
                FileClose(1)
                FileClose(2)
                f2 = Sname & "\" & "hojo.dum"
                FileOpen(1, f2, OpenMode.Random, , , Len(AuxiliaryBuffer))
                f4 = Sname & "\" & "hosortdum.dum"
                FileOpen(2, f4, OpenMode.Random, , , Len(AuxiliaryBuffer))
                cnt3 = 0
                ' The same compaction is applied to the auxiliary records, renumbering hojono and
                ' resetting maxhojo.
                For cnt = 1 To kaidata.maxhojo
                    datashoki(2)
                    FileGet(1, AuxiliaryBuffer, cnt)
                    If AuxiliaryBuffer.kakunin = 1 Then
                        cnt3 = cnt3 + 1
                        AuxiliaryBuffer.hojono = cnt3
                        FilePut(2, AuxiliaryBuffer, cnt3)
                    End If
                Next
                kaidata.maxhojo = cnt3
                FileClose(1)
                FileClose(2)

                ' The header must be rewritten before the copy below, or kshogo.kei in Fname would
                ' carry the old counts for the compacted files.
                f2 = Sname & "\" & "kshogo.dum"
                FileOpen(1, f2, OpenMode.Random, , , Len(kaidata))
                FilePut(1, kaidata, 1)
                FileClose(1)

                ' The compacted aisortdum, tesortdum and hosortdum files replace aitesaki.kei,
                ' tekiyou.kei and hojo.kei in Fname. The uncompacted aitesaki.dum, tekiyou.dum and
                ' hojo.dum stay unchanged in the scratch folder.
                FileCopy(Sname & "\" & "kshogo.dum", Fname & "\" & "kshogo.kei")
                FileCopy(Sname & "\" & "kamoku.dum", Fname & "\" & "kamoku.kei")
                FileCopy(Sname & "\" & "shouhiku.dum", Fname & "\" & "shouhiku.kei")
                FileCopy(Sname & "\" & "aisortdum.dum", Fname & "\" & "aitesaki.kei")
                FileCopy(Sname & "\" & "tesortdum.dum", Fname & "\" & "tekiyou.kei")
                FileCopy(Sname & "\" & "hosortdum.dum", Fname & "\" & "hojo.kei")
                FileCopy(Sname & "\" & "densiwake.dum", Fname & "\" & "siwake.den")
                FileCopy(Sname & "\" & "suisiwake.dum", Fname & "\" & "siwake.sui")
                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "toukamozan" & Trim(Str(cnt)) & ".dum", Fname & "\" & "touzan.k" & Trim(Str(cnt)))
                Next
                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "touhozan" & Trim(Str(cnt)) & ".dum", Fname & "\" & "touzan.h" & Trim(Str(cnt)))
                Next

                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "zen1kamozan" & Trim(Str(cnt)) & ".dum", Fname & "\" & "zen1zan.k" & Trim(Str(cnt)))
                Next
                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "zen2kamozan" & Trim(Str(cnt)) & ".dum", Fname & "\" & "zen2zan.k" & Trim(Str(cnt)))
                Next

                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "zen1hozan" & Trim(Str(cnt)) & ".dum", Fname & "\" & "zen1zan.h" & Trim(Str(cnt)))
                Next
                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "zen2hozan" & Trim(Str(cnt)) & ".dum", Fname & "\" & "zen2zan.h" & Trim(Str(cnt)))
                Next

                FileCopy(Sname & "\" & "shouhiku.dum", Fname & "\" & "shouhiku.kei")

                If kaidata.kfile <> "ke" Then
                    FileCopy(Sname & "\" & "gaidata.dum", Fname & "\" & "gaidata.kei")
                    FileCopy(Sname & "\" & "gaikyukamoku.dum", Fname & "\" & "gaikyukamoku.kei")
                    FileCopy(Sname & "\" & "gaikyutuki.dum", Fname & "\" & "gaikyutuki.kei")
                    FileCopy(Sname & "\" & "gaikyumei.dum", Fname & "\" & "gaikyumei.kei")
                    FileCopy(Sname & "\" & "tyuudata.dum", Fname & "\" & "tyuudata.kei")
                    FileCopy(Sname & "\" & "hendata.dum", Fname & "\" & "hendata.kei")
                End If
            ' taimake is called before any copy, and the destination is
            ' DriveRoot\taihi\ArchiveFolder. Unlike modes 8 and 9, this mode copies the
            ' uncompacted aitesaki.dum and tekiyou.dum.
            Case 10
                taimake()
                FileCopy(Sname & "\" & "kshogo.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "kshogo.kei")
                FileCopy(Sname & "\" & "kamoku.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "kamoku.kei")
                FileCopy(Sname & "\" & "shouhiku.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "shouhiku.kei")
                FileCopy(Sname & "\" & "hojo.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "hojo.kei")
                FileCopy(Sname & "\" & "aitesaki.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "aitesaki.kei")
                FileCopy(Sname & "\" & "tekiyou.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "tekiyou.kei")
                FileCopy(Sname & "\" & "densiwake.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "siwake.den")
                FileCopy(Sname & "\" & "suisiwake.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "siwake.sui")
                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "toukamozan" & Trim(Str(cnt)) & ".dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "touzan.k" & Trim(Str(cnt)))
                Next
                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "touhozan" & Trim(Str(cnt)) & ".dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "touzan.h" & Trim(Str(cnt)))
                Next
                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "zen1kamozan" & Trim(Str(cnt)) & ".dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "zen1zan.k" & Trim(Str(cnt)))
                Next
                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "zen2kamozan" & Trim(Str(cnt)) & ".dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "zen2zan.k" & Trim(Str(cnt)))
                Next
                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "zen1hozan" & Trim(Str(cnt)) & ".dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "zen1zan.h" & Trim(Str(cnt)))
                Next
                For cnt = 0 To 13
                    FileCopy(Sname & "\" & "zen2hozan" & Trim(Str(cnt)) & ".dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "zen2zan.h" & Trim(Str(cnt)))
                Next
                ' The cashkamoku files are copied only in this mode; if they are absent from the
                ' scratch folder, the error handler skips them.
                FileCopy(Sname & "\" & "cashkamokuhd.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "cashkamokuhd.kei")
                FileCopy(Sname & "\" & "cashkamoku.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "cashkamoku.kei")
                FileCopy(Sname & "\" & "shouhiku.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "shouhiku.kei")
                ' This mode does not read the header itself, so the kfile test depends on the
                ' kaidata left by an earlier call.
                If kaidata.kfile <> "ke" Then
                    FileCopy(Sname & "\" & "gaidata.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "gaidata.kei")
                    FileCopy(Sname & "\" & "gaikyukamoku.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "gaikyukamoku.kei")
                    FileCopy(Sname & "\" & "gaikyutuki.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "gaikyutuki.kei")
                    FileCopy(Sname & "\" & "gaikyumei.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "gaikyumei.kei")
                    FileCopy(Sname & "\" & "tyuudata.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "tyuudata.kei")
                    FileCopy(Sname & "\" & "hendata.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "hendata.kei")
                End If
                ' kyupass is backed up regardless of kfile and, like the cashkamoku files, is not
                ' staged by mode 0.
                FileCopy(Sname & "\" & "kyupass.dum", DriveRoot & "\" & "taihi" & "\" & ArchiveFolder & "\" & "kyupass.kei")

        End Select
    End Sub

End Module
