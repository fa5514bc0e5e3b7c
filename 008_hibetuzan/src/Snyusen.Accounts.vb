' Moves account master records and monthly account balance records between fixed-length
' random-access files under c:\kosumodum and the shared arrays kamoku, hyoukamoku and kamokuzan,
' with the first argument choosing the operation. The second argument is usually an account or
' record number (1 to 216) and the third a month or file index. The shared record dummykamokuzan
' carries one balance between calls: codes 5, 51 and 52 fill it, and codes 6, 7 and 8 write it
' out. So a caller must load it before it stores it. Code 4 instead leaves one amount in
' maezandata.
Partial Module Snyusen

    Sub kamokunyusen(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        Dim Wfname1 As String
        Dim Wsr As System.IO.StreamReader = Nothing
        Dim Wreccnt As Integer
        Dim Wstr3 As String
        Dim Wstr, Wbuf, Wbuf2, Wstr2 As String
        Dim kioliw As Integer, wkeyj As Integer, zkeyi As Integer, yyyymm As Integer
        Dim Wdate1 As Integer, Wdate2 As Integer
        Dim i, j As Integer
        Dim WorC As Integer, kamozannozan As Integer
        Wstr3 = ""
        Wstr2 = ""
        kioliw = 0
        ' These shared paths are reset on every call, so every file this routine opens lies in the
        ' kosumodum folder on drive C.
        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"

        ' Any runtime error, such as a missing file or a failed read, is skipped and execution
        ' goes on with the next statement. Callers get no error signal and may keep whatever the
        ' arrays held before.
        On Error Resume Next


        Select Case a
            Case 1  '科目データセット
                kamokumax = 0
                ' When kamokuflag is 1, only accounts with kakunin = 1 are copied, packed from
                ' index 1 with no gaps. Kamokumax ends as their count. If kamoku 3 and 7 are the
                ' only ones confirmed, hyoukamoku(1) and (2) receive them and kamokumax is 2.
                If kamokuflag = 1 Then
                    For i = 1 To 216
                        If kamoku(i).kakunin = 1 Then
                            kamokumax = kamokumax + 1
                            hyoukamoku(kamokumax) = kamoku(i)
                        End If
                    Next
                    Exit Sub
                End If
                For i = 1 To 216
                    kamokumax = kamokumax + 1
                    hyoukamoku(kamokumax) = kamoku(i)
                Next
            Case 2    '科目マスタ入力
                Wfname1 = Sname & "\kamoku.dum"
                ' File number 1 is hard-coded, so each case closes it before leaving. The record
                ' length is fixed from the structure, which makes record i the account at index i.
                FileOpen(1, Wfname1, OpenMode.Random, , , Len(dummykamoku))
                For i = 1 To 216
                    datashoki(5)
                    FileGet(1, dummykamoku, i)
                    kamoku(i) = dummykamoku
                Next
                FileClose(1)
            Case 3    '科目マスタ出力
                Wfname1 = Sname & "\kamoku.dum"
                FileOpen(1, Wfname1, OpenMode.Random, , , Len(dummykamoku))
                For i = 1 To 216
                    dummykamoku = kamoku(i)
                    FilePut(1, dummykamoku, i)
                Next
                FileClose(1)

            Case 30     '科目残高マスタ入力
                Wfname1 = Sname & "\toukamozan0.dum"
                FileOpen(1, Wfname1, OpenMode.Random, , , Len(dummykamokuzan))
                ' The fields are zeroed before the read so that a failed read leaves a zero
                ' balance for account 14, not the previous buffer contents.
                dummykamokuzan.kakunin = 0
                dummykamokuzan.kamokuno = 14
                dummykamokuzan.hojono = 0
                dummykamokuzan.karitukikei = 0
                dummykamokuzan.kasitukikei = 0
                dummykamokuzan.kingaku = 0
                FileGet(1, dummykamokuzan, 14)
                kamokuzan(0, 14) = dummykamokuzan
                FileClose(1)
            Case 31     '科目残高マスタ初期化
                Wfname1 = Sname & "\toukamozan0.dum"
                FileOpen(1, Wfname1, OpenMode.Random, , , Len(dummykamokuzan))

                ' Despite the case label, this reads all 216 month-0 balances from the file rather
                ' than writing zeros to it. Each record is preset to zeros with its account number
                ' in case the read fails.
                For i = 1 To 216
                    dummykamokuzan.kakunin = 0
                    dummykamokuzan.kamokuno = i
                    dummykamokuzan.hojono = 0
                    dummykamokuzan.karitukikei = 0
                    dummykamokuzan.kasitukikei = 0
                    dummykamokuzan.kingaku = 0

                    FileGet(1, dummykamokuzan, i)
                    kamokuzan(0, i) = dummykamokuzan
                Next
                FileClose(1)
            Case 32   '科目残高マスタ出力
                Wfname1 = Sname & "\toukamozan0.dum"
                FileOpen(1, Wfname1, OpenMode.Random, , , Len(dummykamokuzan))
                For i = 1 To 216
                    dummykamokuzan = kamokuzan(0, i)
                    FilePut(1, dummykamokuzan, i)
                Next
                FileClose(1)
            Case 4    '前期残高を入力元に出力するためのセット
                ' Select Case takes the first match, so 13 is tested before the start month and
                ' the start month before 1. With kaisihi characters 3-4 "04": c = 4 gives 0, c = 1
                ' gives 12 and c = 5 gives 4. If the start month were 01, c = 1 would give 0.
                Select Case c
                    Case 13
                        WorC = Val(Trim(Mid$(kaidata.kimatuhi, 3, 2)))
                    Case Val(Trim(Mid$(kaidata.kaisihi, 3, 2)))
                        WorC = 0
                    Case 1
                        WorC = 12
                    Case Else
                        WorC = c - 1
                End Select
                ' The result goes to the shared maezandata and is not returned. B picks the
                ' account.
                maezandata = kamokuzan(WorC, b).kingaku
            Case 5    '前期の残高　入力元を取り出し
                ' Only the buffer is filled here. A following code 6, 7 or 8 call writes it to a
                ' file.
                dummykamokuzan = kamokuzan(c, b)
            Case 51     '前期の残高　入力元を取り出し
                ' Trim removes the leading space Str puts before a non-negative number, so c = 3
                ' opens zen1kamozan3.dum.
                Wfname1 = Sname & "\zen1kamozan" & Trim(Str(c)) & ".dum"
                FileOpen(1, Wfname1, OpenMode.Random, , , Len(dummykamokuzan))

                dummykamokuzan.kakunin = 0
                dummykamokuzan.kamokuno = 0
                dummykamokuzan.hojono = 0
                dummykamokuzan.karitukikei = 0
                dummykamokuzan.kasitukikei = 0
                dummykamokuzan.kingaku = 0

                FileGet(1, dummykamokuzan, b)
                FileClose(1)
            Case 52     '前期の残高　入力元を取り出し
                Wfname1 = Sname & "\zen2kamozan" & Trim(Str(c)) & ".dum"
                FileOpen(1, Wfname1, OpenMode.Random, , , Len(dummykamokuzan))

                dummykamokuzan.kakunin = 0
                dummykamokuzan.kamokuno = 0
                dummykamokuzan.hojono = 0
                dummykamokuzan.karitukikei = 0
                dummykamokuzan.kasitukikei = 0
                dummykamokuzan.kingaku = 0

                FileGet(1, dummykamokuzan, b)
                FileClose(1)
            Case 6   '期首残高を出力元に戻す
                ' Month indexes outside 0 to 13 are silently ignored, and nothing is written.
                If c >= 0 And c <= 13 Then

                    Wfname1 = Sname & "\toukamozan" & Trim(Str(c)) & ".dum"
                    FileOpen(1, Wfname1, OpenMode.Random, , , Len(dummykamokuzan))
                    FilePut(1, dummykamokuzan, b)
                    FileClose(1)

                End If
            Case 62
                ' Unlike code 6, there is no range check on c here, so it must be a valid first
                ' index of kamokuzan.
                kamozannozan = c
                Wfname1 = Sname & "\toukamozan" & Trim(Str(kamozannozan)) & ".dum"
                FileOpen(1, Wfname1, OpenMode.Random, , , Len(dummykamokuzan))
                For i = 1 To 216
                    dummykamokuzan = kamokuzan(kamozannozan, i)
                    FilePut(1, dummykamokuzan, i)
                Next
                FileClose(1)
            Case 7   '前期の残高を１年前へ(順送り）
                Wfname1 = Sname & "\zen1kamozan" & Trim(Str(c)) & ".dum"
                FileOpen(1, Wfname1, OpenMode.Random, , , Len(dummykamokuzan))
                ' The buffer must already hold the balance to shift. This overwrites record b in
                ' the one-year-back file for month c. Code 8 does the same for the two-years-back
                ' file.
                FilePut(1, dummykamokuzan, b)
                FileClose(1)
            Case 8
                Wfname1 = Sname & "\zen2kamozan" & Trim(Str(c)) & ".dum"
                FileOpen(1, Wfname1, OpenMode.Random, , , Len(dummykamokuzan))
                FilePut(1, dummykamokuzan, b)
                FileClose(1)

            ' This code and the empty codes below it match but do nothing, leaving all shared
            ' state unchanged.
            Case 9

            Case 10

            Case 11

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
            Case 53
            Case 54
            Case 55
            Case 56
            Case 57
            Case 58
            Case 59
            Case 60
            Case 61
        End Select
        Exit Sub

    End Sub

End Module
