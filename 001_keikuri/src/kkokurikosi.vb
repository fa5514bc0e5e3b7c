''' <summary>
''' Builds the opening balances for an individual's books. It reads row 13 of kamokuzan and hojozan,
''' turns each signed amount into a debit or credit total according to the account range, and writes
''' the results to touzan.k0 and touzan.h0 under Fname. Both passes go through the shared records
''' kkurikosi.zenkuri and kkurikosi.hozenkuri. The main pass also sums the net in
''' kkurikosi.zenkurikingaku for a closing record 96. zenkurikeisan(1) calls it when kata is 2, in
''' place of the corporate layout.
''' </summary>
Module kkokurikosi
    Public Sub kkojinkuri()
        DriveRoot = "c:"
        Sname = DriveRoot + "\kosumodum"

        Dim fnname As String
        Dim kspno As Integer

        kspno = 13 '個人の場合
        fnname = Fname + "\touzan.k0"
        ' Records are put as kkurikosi.zenkuri but the record length comes from dummykamokuzan, so
        ' that structure has to fit within that length.
        FileOpen(2, fnname, OpenMode.Random, , , Len(dummykamokuzan))
        kkurikosi.zenkurikingaku = 0 '前期繰越金額計
        'クリアー
        For bb As Integer = 1 To 216
            dummykamokuzan = kamokuzan(kspno, bb)
            ' Accounts 1–71 are debit-side and add to the net; accounts 76–95 are credit-side and
            ' subtract from it. A positive amount goes on its natural side, and a negative one
            ' moves to the other side as its absolute value. Example: account 5 with -300 gets
            ' debit 0 and credit 300, and lowers the net by 300.
            Select Case bb
                Case 1 To 71
                    kkurikosi.zenkuri = dummykamokuzan
                    kkurikosi.zenkurikingaku = kkurikosi.zenkurikingaku + kkurikosi.zenkuri.kingaku '前期繰越金額計
                    If dummykamokuzan.kingaku >= 0 Then
                        kkurikosi.zenkuri.karitukikei = dummykamokuzan.kingaku '前期繰越金額の借方計
                        kkurikosi.zenkuri.kasitukikei = 0 '前期繰越金額の貸方計
                    Else
                        kkurikosi.zenkuri.karitukikei = 0 '前期繰越金額の借方計
                        kkurikosi.zenkuri.kasitukikei = Math.Abs(dummykamokuzan.kingaku) '前期繰越金額の貸方計
                    End If
                Case 76 To 95
                    kkurikosi.zenkuri = dummykamokuzan
                    kkurikosi.zenkurikingaku = kkurikosi.zenkurikingaku - kkurikosi.zenkuri.kingaku '前期繰越金額計
                    If dummykamokuzan.kingaku >= 0 Then
                        kkurikosi.zenkuri.kasitukikei = dummykamokuzan.kingaku '前期繰越金額の貸方計
                        kkurikosi.zenkuri.karitukikei = 0 '前期繰越金額の借方計
                    Else
                        kkurikosi.zenkuri.kasitukikei = 0 '前期繰越金額の貸方計
                        kkurikosi.zenkuri.karitukikei = Math.Abs(dummykamokuzan.kingaku) '前期繰越金額の借方計
                    End If
                ' Records 72–75 and 96–216 are written with all amounts zero but keep their other
                ' fields; record 96 is then overwritten after the loop.
                Case Else
                    kkurikosi.zenkuri = dummykamokuzan
                    kkurikosi.zenkuri.kasitukikei = 0 '前期繰越金額の貸方計
                    kkurikosi.zenkuri.karitukikei = 0 '前期繰越金額の借方計
                    kkurikosi.zenkuri.kingaku = 0 '前期繰越金額
            End Select

            FilePut(2, kkurikosi.zenkuri, bb) '前期繰越金額
        Next bb
        ' The net goes into record 96 on the opposite side. Debit-side totals of 1,000 and
        ' credit-side totals of 700 give a net of 300, written as credit 300; a net of -200
        ' becomes debit 200, and a net of 0 leaves both sides at 0.
        kkurikosi.zenkuri.kamokuno = 96
        kkurikosi.zenkuri.kingaku = kkurikosi.zenkurikingaku  '前期繰越金額計
        If kkurikosi.zenkuri.kingaku >= 1 Then
            kkurikosi.zenkuri.kasitukikei = kkurikosi.zenkuri.kingaku '前期繰越金額の貸方計
            kkurikosi.zenkuri.karitukikei = 0 '前期繰越金額の借方計
        Else
            kkurikosi.zenkuri.kasitukikei = 0 '前期繰越金額の貸方計
            kkurikosi.zenkuri.karitukikei = -kkurikosi.zenkuri.kingaku  '前期繰越金額の借方計
        End If
        FilePut(2, kkurikosi.zenkuri, 96) '前期繰越金額
        FileClose(2)

        '補助科目集計
        kspno = 13 '個人の場合
        fnname = Fname + "\touzan.h0"
        FileOpen(2, fnname, OpenMode.Random, , , Len(dummyhojozan))

        ' Subsidiary records run from 1 to kaidata.maxhojo and take their side from the parent
        ' account in kamokuno rather than from their position. When maxhojo is 0, the file is only
        ' opened and closed.
        For bb As Integer = 1 To kaidata.maxhojo

            dummyhojozan = hojozan(kspno, bb)
            Select Case dummyhojozan.kamokuno
                Case 1 To 71
                    kkurikosi.hozenkuri = dummyhojozan
                    If dummyhojozan.kingaku >= 0 Then
                        kkurikosi.hozenkuri.karitukikei = dummyhojozan.kingaku
                        kkurikosi.hozenkuri.kasitukikei = 0
                    Else
                        kkurikosi.hozenkuri.karitukikei = 0
                        kkurikosi.hozenkuri.kasitukikei = Math.Abs(dummyhojozan.kingaku)
                    End If
                Case 76 To 95
                    kkurikosi.hozenkuri = dummyhojozan
                    If dummyhojozan.kingaku >= 0 Then
                        kkurikosi.hozenkuri.kasitukikei = dummyhojozan.kingaku
                        kkurikosi.hozenkuri.karitukikei = 0
                    Else
                        kkurikosi.hozenkuri.kasitukikei = 0
                        kkurikosi.hozenkuri.karitukikei = Math.Abs(dummyhojozan.kingaku)
                    End If
                Case Else
                    kkurikosi.hozenkuri = dummyhojozan
                    kkurikosi.hozenkuri.kasitukikei = 0
                    kkurikosi.hozenkuri.karitukikei = 0
                    kkurikosi.hozenkuri.kingaku = 0
            End Select

            FilePut(2, kkurikosi.hozenkuri, bb)
        Next bb
        FileClose(2)
    End Sub

End Module
