' Recomputes running balances for each account number and each sub-account across period slots 0
' to 13, either in the shared kamokuzan and hojozan arrays or in random-access files under
' c:\kosumodum. The roll-forward methods start at the slot parsed from two characters of
' kaidata.kaisihi and wrap from 12 to 1. They jump to 13 on reaching the slot parsed from
' kaidata.kimatuhi and stop after 13, carrying each slot's record into the next through
' maekamokuzan or maehojozan. Accounts in the listed number ranges add karitukikei and subtract
' kasitukikei, and the rest do the reverse. The batch writers build slot 0 from the zen1 files
' before rolling it through the tou files, while zankeisan only totals one slot's file.
Imports System.IO

Module kzankeisan
    Public senkarihojo As DataTeigi.TGhojo
    Public senkasihojo As DataTeigi.TGhojo

    ''' <summary>
    ''' Totals karitukikei and kasitukikei over records 1 to 216 of one slot file into the shared
    ''' karitoutal and kasitoutal, leaving their difference in toutalsagaku. Only syubetu 0 does any
    ''' work, and a kai outside 0 to 13 returns before the totals are reset, so they keep their
    ''' previous values.
    ''' </summary>
    Public Sub zankeisan(ByVal syubetu As Integer, ByVal kai As Integer)
        'ハードディスクのドライブの設定
        Try
            DriveRoot = "c:"
            Sname = DriveRoot & "\kosumodum"
            If Not (kai >= 0 And kai <= 13) Then
                Exit Sub
            End If

            Select Case syubetu
                Case 0
                    ' Reset on every call so that repeated calls do not add onto an earlier slot's
                    ' sums.
                    karitoutal = 0
                    kasitoutal = 0

                    Dim kamozan1 As String
                    ' Str gives a non-negative number a leading space, which Trim removes, so kai
                    ' 3 opens toukamozan3.dum.
                    kamozan1 = Sname & "\toukamozan" & Trim(Str(kai)) & ".dum" '当期科目残高
                    FileOpen(1, kamozan1, OpenMode.Random, , , Len(dummykamokuzan))
                    For loopkai As Integer = 1 To 216
                        dummykamokuzan.kingaku = 0
                        FileGet(1, dummykamokuzan, loopkai)
                        karitoutal += dummykamokuzan.karitukikei
                        kasitoutal += dummykamokuzan.kasitukikei
                    Next
                    FileClose(1)
                    ' For example, karitoutal 1500 and kasitoutal 1200 leave toutalsagaku at 300.
                    toutalsagaku = karitoutal - kasitoutal
            End Select
        Catch ex As IOException
            MessageBox.Show(ex.Message, "エラー")
            ' Releases file number 1 so that a later FileOpen on the same number does not fail
            ' because it is still in use.
            FileClose(1)

        End Try

    End Sub

    ''' <summary>
    ''' Rolls the in-memory kamokuzan(slot, account) table forward for accounts 1 to 216, with row 0
    ''' as the starting record. Each visited slot's kingaku is the previous slot's kingaku adjusted
    ''' by that slot's two tukikei fields. Here the adding group includes 211 to 216. For example, a
    ''' previous 1000 with karitukikei 300 and kasitukikei 100 gives 1200 for account 5 and 800 for
    ''' account 80.
    ''' </summary>
    Public Sub kokamokuzankousin()
        Dim startkai, dekai, kaiji, kamokuno, struct As Integer

        For kamokuno = 1 To 216
            maekamokuzan = kamokuzan(0, kamokuno)
            ' The start slot is the two characters at position 3 of kaisihi, read through Val, so
            ' a blank or non-numeric value gives 0.
            startkai = Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
            For kaiji = 1 To 13
                struct = kamokuno
                Select Case struct
                    Case 1 To 75, 110 To 195, 200 To 203, 211 To 216
                        kamokuzan(startkai, kamokuno).kingaku = maekamokuzan.kingaku + kamokuzan(startkai, kamokuno).karitukikei - kamokuzan(startkai, kamokuno).kasitukikei
                    Case Else
                        kamokuzan(startkai, kamokuno).kingaku = maekamokuzan.kingaku - kamokuzan(startkai, kamokuno).karitukikei + kamokuzan(startkai, kamokuno).kasitukikei
                End Select
                ' The whole updated record becomes the base for the next slot, so slots must be
                ' visited in the order chosen below.
                maekamokuzan = kamokuzan(startkai, kamokuno)
                dekai = startkai
                ' Slot order example: a start of 4 and a kimatuhi value of 3 visit 4 to 12, then 1
                ' to 3, then 13, which is 13 passes. The kimatuhi case is tested first, so an end
                ' value of 12 jumps to 13 instead of wrapping to 1.
                Select Case dekai
                    Case Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                        startkai = 13
                    Case 13
                        ' Slot 13 is always the last slot updated, even when the 13 passes of the
                        ' loop have not all been used.
                        Exit For
                    Case 12
                        startkai = 1
                    Case Else
                        startkai = startkai + 1
                End Select

            Next kaiji
        Next kamokuno
    End Sub

    ''' <summary>
    ''' Performs the same roll-forward as kokamokuzankousin, but the adding group uses 208 to 211
    ''' and 213 to 214 instead of 211 to 216. It also tolerates a five-character kaisihi.
    ''' </summary>
    Public Sub kamokuzankousin()
        Dim startkai, dekai, kaiji, kamokuno, struct As Integer
        Dim temp As String

        For kamokuno = 1 To 216
            maekamokuzan = kamokuzan(0, kamokuno)
            temp = kaidata.kaisihi
            temp = Trim(temp)
            ' A five-character value gets a leading 0 so that the two characters taken from
            ' position 3 sit where they would in a six-character value.
            If Len(temp) = 5 Then
                temp = "0" & temp
            End If
            startkai = Val(Trim(Mid(temp, 3, 2)))
            For kaiji = 1 To 13
                struct = kamokuno
                Select Case struct
                    Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                        kamokuzan(startkai, kamokuno).kingaku = maekamokuzan.kingaku + kamokuzan(startkai, kamokuno).karitukikei - kamokuzan(startkai, kamokuno).kasitukikei
                    Case Else
                        kamokuzan(startkai, kamokuno).kingaku = maekamokuzan.kingaku - kamokuzan(startkai, kamokuno).karitukikei + kamokuzan(startkai, kamokuno).kasitukikei
                End Select
                maekamokuzan = kamokuzan(startkai, kamokuno)
                dekai = startkai
                Select Case dekai
                    Case Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                        startkai = 13
                    Case 13
                        Exit For
                    Case 12
                        startkai = 1
                    Case Else
                        startkai = startkai + 1
                End Select
            Next kaiji
        Next kamokuno


    End Sub

    ''' <summary>
    ''' Rolls the hojozan(slot, sub-account) table forward for sub-accounts 1 to kaidata.maxhojo.
    ''' The add or subtract rule is chosen by the parent account number rather than the sub-account
    ''' index, using the same ranges as kamokuzankousin.
    ''' </summary>
    Public Sub hojozankousin()
        Dim startkai, kamokuno As Integer
        Dim kaiji As Integer

        For kamokuno = 1 To kaidata.maxhojo
            ' Row 0 gets its parent account from hojo before it is copied into maehojozan, so this
            ' assignment must come first.
            hojozan(0, kamokuno).kamokuno = hojo(kamokuno).kamokuno
            maehojozan = hojozan(0, kamokuno)
            startkai = Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
            For kaiji = 1 To 13
                ' Each period's kamokuno is copied forward from the opening row, which takes its
                ' parent account from the sub-account master, so the sign rule follows that account.
                hojozan(startkai, kamokuno).kamokuno = maehojozan.kamokuno
                Select Case hojozan(startkai, kamokuno).kamokuno
                    Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                        hojozan(startkai, kamokuno).kingaku = maehojozan.kingaku + hojozan(startkai, kamokuno).karitukikei - hojozan(startkai, kamokuno).kasitukikei
                    Case Else
                        hojozan(startkai, kamokuno).kingaku = maehojozan.kingaku - hojozan(startkai, kamokuno).karitukikei + hojozan(startkai, kamokuno).kasitukikei
                End Select
                maehojozan = hojozan(startkai, kamokuno)
                Dim dekai As Integer
                dekai = startkai
                Select Case dekai
                    Case Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                        startkai = 13
                    Case 13
                        Exit For
                    ' A slot of 0 restarts from the slot parsed from kaisihi.
                    Case 0
                        startkai = Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
                    Case 12
                        startkai = 1
                    Case Else
                        startkai = startkai + 1
                End Select
            Next kaiji
        Next kamokuno
    End Sub
    ''' <summary>
    ''' Performs the same roll-forward as hojozankousin, but with the sign groups of
    ''' kokamokuzankousin, where 211 to 216 add karitukikei.
    ''' </summary>
    Public Sub kohojozankousin()
        Dim startkai, kamokuno As Integer
        Dim kaiji As Integer
        For kamokuno = 1 To kaidata.maxhojo
            hojozan(0, kamokuno).kamokuno = hojo(kamokuno).kamokuno
            maehojozan = hojozan(0, kamokuno)
            startkai = Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
            For kaiji = 1 To 13
                hojozan(startkai, kamokuno).kamokuno = maehojozan.kamokuno
                Select Case hojozan(startkai, kamokuno).kamokuno
                    Case 1 To 75, 110 To 195, 200 To 203, 211 To 216
                        hojozan(startkai, kamokuno).kingaku = maehojozan.kingaku + hojozan(startkai, kamokuno).karitukikei - hojozan(startkai, kamokuno).kasitukikei
                    Case Else
                        hojozan(startkai, kamokuno).kingaku = maehojozan.kingaku - hojozan(startkai, kamokuno).karitukikei + hojozan(startkai, kamokuno).kasitukikei
                End Select
                maehojozan = hojozan(startkai, kamokuno)
                Dim dekai As Integer
                dekai = startkai
                Select Case dekai
                    Case Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                        startkai = 13
                    Case 13
                        Exit For
                    Case 0
                        startkai = Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
                    Case 12
                        startkai = 1
                    Case Else
                        startkai = startkai + 1
                End Select
            Next kaiji
        Next kamokuno
    End Sub

    ''' <summary>
    ''' Builds slot 0 of the account and sub-account files from zen1kamozan13.dum and
    ''' zen1hozan13.dum, then rolls it through toukamozan and touhozan slots 1 to 13, rewriting each
    ''' kingaku in place. File numbers 1 and 2 stay open for each pass, and number 3 is opened and
    ''' closed once per slot.
    ''' </summary>
    Public Sub BatchWriteDummyAccountBalances()
        Dim kamokuzan1, touhozan As String
        Dim kamokuno, hojokamokuno, startkai, kaijikai, struct As Integer
        Dim startkingaku As Long
        Try
            DriveRoot = "c:"
            Sname = DriveRoot & "\kosumodum"
            kamokuzan1 = Sname & "\zen1kamozan13.dum"
            FileOpen(1, kamokuzan1, OpenMode.Random, , , Len(dummykamokuzan))
            touhozan = Sname & "\toukamozan0.dum" '当期科目残高
            FileOpen(2, touhozan, OpenMode.Random, , , Len(dummykamokuzan))
            startkingaku = 0
            For kamokuno = 1 To 216
                FileGet(1, dummykamokuzan, kamokuno)
                ' Accounts 105 to 215 are zeroed, and their kingaku is folded into startkingaku,
                ' subtracted for the adding group and added for the rest.
                If kamokuno >= 105 Then
                    ' Account 216 is read last, so it receives the whole accumulation. For
                    ' example, 500 on account 110 and 800 on account 204 give startkingaku 300, so
                    ' a kingaku of 1000 on account 216 becomes 1300.
                    If kamokuno = 216 Then
                        dummykamokuzan.kingaku = startkingaku + dummykamokuzan.kingaku
                    Else
                        struct = kamokuno
                        Select Case struct
                            Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                                startkingaku = startkingaku - dummykamokuzan.kingaku
                                dummykamokuzan.karitukikei = 0
                                dummykamokuzan.kasitukikei = 0
                                dummykamokuzan.kingaku = 0
                            Case Else '起票科目残高  期首残高　簿記残高計算機能
                                startkingaku = startkingaku + dummykamokuzan.kingaku
                                dummykamokuzan.kasitukikei = 0
                                dummykamokuzan.karitukikei = 0
                                dummykamokuzan.kingaku = 0
                        End Select
                    End If
                End If
                ' The starting kingaku is moved into karitukikei or kasitukikei by sign group, so
                ' that the slot 0 record carries it as movement.
                struct = kamokuno
                Select Case struct
                    Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                        dummykamokuzan.karitukikei = dummykamokuzan.kingaku
                        dummykamokuzan.kasitukikei = 0
                    Case Else
                        dummykamokuzan.kasitukikei = dummykamokuzan.kingaku
                        dummykamokuzan.karitukikei = 0
                End Select

                ' Slot 0 is written at the same record number as the source, so record numbers
                ' match account numbers across all the files.
                FilePut(2, dummykamokuzan, kamokuno)
                maekamokuzan = dummykamokuzan
                startkai = Val(Trim(Mid(kaidata.kaisihi, 3, 2)))

                For kaijikai = 1 To 13
                    Dim kamozan As String
                    kamozan = Sname & "\toukamozan" & Trim(Str(startkai)) & ".dum" '当期科目残高
                    FileOpen(3, kamozan, OpenMode.Random, , , Len(dummykamokuzan))

                    ' Only the slot's tukikei fields are used. Its stored kingaku is replaced by
                    ' the previous slot's kingaku plus or minus those fields.
                    FileGet(3, dummykamokuzan, kamokuno)
                    struct = kamokuno
                    Select Case struct
                        Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                            dummykamokuzan.kingaku = maekamokuzan.kingaku + dummykamokuzan.karitukikei - dummykamokuzan.kasitukikei
                        Case Else
                            dummykamokuzan.kingaku = maekamokuzan.kingaku - dummykamokuzan.karitukikei + dummykamokuzan.kasitukikei
                    End Select
                    ' The record is written back before file 3 is closed, and the next slot then
                    ' reads from a different file using the same number.
                    FilePut(3, dummykamokuzan, kamokuno)
                    FileClose(3)
                    maekamokuzan = dummykamokuzan
                    Select Case startkai
                        Case Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                            startkai = 13
                        Case 13
                            Exit For
                        Case 0
                            startkai = Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
                        Case 12
                            startkai = 1
                        Case Else
                            startkai = startkai + 1
                    End Select
                Next kaijikai
            Next kamokuno
            FileClose(1)
            FileClose(2)
            '*****　ここまで残高共通・科目別残高　****

            '******　ここから補助残高
            kamokuzan1 = Sname & "\zen1hozan13.dum"
            ' The sub-account pass uses the same steps, but the sign group comes from each
            ' record's own parent kamokuno.
            FileOpen(1, kamokuzan1, OpenMode.Random, , , Len(dummyhojozan))
            touhozan = Sname & "\touhozan0.dum"
            FileOpen(2, touhozan, OpenMode.Random, , , Len(dummyhojozan))

            For hojokamokuno = 1 To kaidata.maxhojo
                startkai = Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
                FileGet(1, dummyhojozan, hojokamokuno)
                ' Sub-accounts whose parent is 105 or higher are only zeroed, and unlike the
                ' account pass nothing is carried into another record.
                If dummyhojozan.kamokuno >= 105 Then
                    dummyhojozan.kingaku = 0
                    dummyhojozan.karitukikei = 0
                    dummyhojozan.kasitukikei = 0
                End If
                Select Case dummyhojozan.kamokuno
                    Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                        dummyhojozan.karitukikei = dummyhojozan.kingaku
                        dummyhojozan.kasitukikei = 0
                    Case Else
                        dummyhojozan.kasitukikei = dummyhojozan.kingaku
                        dummyhojozan.karitukikei = 0
                End Select

                FilePut(2, dummyhojozan, hojokamokuno)
                maehojozan = dummyhojozan
                For kaijikai = 1 To 13
                    touhozan = Sname & "\touhozan" & Trim(Str(startkai)) & ".dum" '当期補助残高
                    FileOpen(3, touhozan, OpenMode.Random, , , Len(dummyhojozan))
                    FileGet(3, dummyhojozan, hojokamokuno)
                    Select Case dummyhojozan.kamokuno
                        Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                            dummyhojozan.kingaku = maehojozan.kingaku + dummyhojozan.karitukikei - dummyhojozan.kasitukikei
                        Case Else
                            dummyhojozan.kingaku = maehojozan.kingaku - dummyhojozan.karitukikei + dummyhojozan.kasitukikei
                    End Select
                    FilePut(3, dummyhojozan, hojokamokuno)
                    FileClose(3)
                    maehojozan = dummyhojozan
                    Select Case startkai
                        Case Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                            startkai = 13
                        Case 13
                            Exit For
                        Case 0
                            startkai = Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
                        Case 12
                            startkai = 1
                        Case Else
                            startkai = startkai + 1
                    End Select
                Next kaijikai
            Next hojokamokuno

            FileClose(1)
            FileClose(2)
        Catch ex As IOException
            MessageBox.Show(ex.Message, "エラー")
            ' Closes every number this method may have opened, since the failure could come at any
            ' stage.
            FileClose(1, 2, 3)

        End Try
    End Sub


    ''' <summary>
    ''' Does the same slot 0 build and roll-forward as BatchWriteDummyAccountBalances, with two
    ''' differences. The starting record keeps its kingaku only for accounts 1 to 104, and nothing
    ''' is accumulated into account 216. The roll-forward also uses the 211 to 216 adding group.
    ''' </summary>
    Public Sub BatchWriteDummySubAccountBalances()
        Dim kamokuzan1, touhozan As String
        Dim kamokuno, hojokamokuno, startkai, kaijikai As Integer
        Dim startkingaku As Long
        Dim struct As Integer
        Try
            DriveRoot = "c:"
            Sname = DriveRoot & "\kosumodum"
            kamokuzan1 = Sname & "\zen1kamozan13.dum"
            FileOpen(1, kamokuzan1, OpenMode.Random, , , Len(dummykamokuzan))
            touhozan = Sname & "\toukamozan0.dum" '当期科目残高
            FileOpen(2, touhozan, OpenMode.Random, , , Len(dummykamokuzan))
            startkingaku = 0

            For kamokuno = 1 To 216
                FileGet(1, dummykamokuzan, kamokuno)

                ' Both tukikei fields are cleared first, so every case leaves only the side chosen
                ' below.
                dummykamokuzan.karitukikei = 0
                dummykamokuzan.kasitukikei = 0
                struct = kamokuno
                Select Case struct
                    ' Accounts 1 to 75 carry their kingaku as karitukikei, and 76 to 104 carry it
                    ' as kasitukikei.
                    Case 1 To 75
                        dummykamokuzan.karitukikei = dummykamokuzan.kingaku
                        dummykamokuzan.kasitukikei = 0
                    Case 76 To 104
                        dummykamokuzan.kasitukikei = dummykamokuzan.kingaku
                        dummykamokuzan.karitukikei = 0
                    Case Else
                        ' Accounts from 105 upward start from zero in all three fields, so their
                        ' slot balances come only from the tou files' own tukikei fields.
                        dummykamokuzan.kingaku = 0
                End Select

                FilePut(2, dummykamokuzan, kamokuno)
                maekamokuzan = dummykamokuzan
                startkai = Val(Trim(Mid(kaidata.kaisihi, 3, 2)))

                For kaijikai = 1 To 13
                    Dim kamozan As String
                    kamozan = Sname & "\toukamozan" & Trim(Str(startkai)) & ".dum" '当期科目残高
                    FileOpen(3, kamozan, OpenMode.Random, , , Len(dummykamokuzan))

                    ' Each slot's kingaku is recomputed from the previous slot, so a change to
                    ' slot 0 reaches every later slot.
                    FileGet(3, dummykamokuzan, kamokuno)
                    struct = kamokuno
                    Select Case struct
                        Case 1 To 75, 110 To 195, 200 To 203, 211 To 216
                            dummykamokuzan.kingaku = maekamokuzan.kingaku + dummykamokuzan.karitukikei - dummykamokuzan.kasitukikei
                        Case Else
                            dummykamokuzan.kingaku = maekamokuzan.kingaku - dummykamokuzan.karitukikei + dummykamokuzan.kasitukikei
                    End Select
                    FilePut(3, dummykamokuzan, kamokuno)
                    FileClose(3)
                    maekamokuzan = dummykamokuzan
                    Select Case startkai
                        Case Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                            startkai = 13
                        Case 13
                            Exit For
                        Case 0
                            startkai = Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
                        Case 12
                            startkai = 1
                        Case Else
                            startkai = startkai + 1
                    End Select
                Next kaijikai
            Next kamokuno
            FileClose(1)
            FileClose(2)
            '*****　ここまで残高共通　****

            '******　ここから補助残高
            kamokuzan1 = Sname & "\zen1hozan13.dum"
            FileOpen(1, kamokuzan1, OpenMode.Random, , , Len(dummyhojozan))
            touhozan = Sname & "\touhozan0.dum"
            FileOpen(2, touhozan, OpenMode.Random, , , Len(dummyhojozan))

            For hojokamokuno = 1 To kaidata.maxhojo
                startkai = Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
                FileGet(1, dummyhojozan, hojokamokuno)
                dummyhojozan.karitukikei = 0
                dummyhojozan.kasitukikei = 0
                ' Sub-accounts follow their parent's range. For example, a parent of 80 with
                ' kingaku 400 starts with kasitukikei 400.
                Select Case dummyhojozan.kamokuno
                    Case 1 To 75
                        dummyhojozan.karitukikei = dummyhojozan.kingaku
                        dummyhojozan.kasitukikei = 0
                    Case 76 To 104
                        dummyhojozan.kasitukikei = dummyhojozan.kingaku
                        dummyhojozan.karitukikei = 0
                    Case Else
                        dummyhojozan.kingaku = 0
                End Select

                FilePut(2, dummyhojozan, hojokamokuno)
                maehojozan = dummyhojozan
                For kaijikai = 1 To 13
                    touhozan = Sname & "\touhozan" & Trim(Str(startkai)) & ".dum" '当期補助残高
                    FileOpen(3, touhozan, OpenMode.Random, , , Len(dummyhojozan))
                    FileGet(3, dummyhojozan, hojokamokuno)
                    Select Case dummyhojozan.kamokuno
                        Case 1 To 75, 110 To 195, 200 To 203, 211 To 216
                            dummyhojozan.kingaku = maehojozan.kingaku + dummyhojozan.karitukikei - dummyhojozan.kasitukikei
                        Case Else
                            dummyhojozan.kingaku = maehojozan.kingaku - dummyhojozan.karitukikei + dummyhojozan.kasitukikei
                    End Select
                    FilePut(3, dummyhojozan, hojokamokuno)
                    FileClose(3)
                    maehojozan = dummyhojozan
                    Select Case startkai
                        Case Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                            startkai = 13
                        Case 13
                            Exit For
                        Case 0
                            startkai = Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
                        Case 12
                            startkai = 1
                        Case Else
                            startkai = startkai + 1
                    End Select
                Next kaijikai
            Next hojokamokuno

            FileClose(1)
            FileClose(2)
        Catch ex As IOException
            MessageBox.Show(ex.Message, "エラー")
            ' Closing all three numbers frees them for the next call even when the failure came
            ' partway through a slot.
            FileClose(1, 2, 3)

        End Try
    End Sub

End Module
