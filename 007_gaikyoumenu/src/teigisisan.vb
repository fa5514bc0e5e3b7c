''' <summary>
''' Accumulates the column totals of a financial report and reads the balance records those totals
''' start from. Account and sub-account balances are fixed-length records in random-access files
''' under c:\kosumodum: numbered files such as zen1kamozan0.dum to zen1kamozan13.dum and
''' zen1hozanN.dum, plus hojo.dum. sikamokunyusen, kosikamokunyusen and sihojonyusen each take a
''' mode a, a record number b and a period c, and fill the module's shared record fields, zenrieki
''' and soneki5. sikeisan and kosikeisan are called once per account group, with kamokuno and the
''' shoukei subtotals already set, and roll those subtotals into the tyuukei, soneki, seizou and
''' urigenka totals. None of these methods resets those totals, so the caller must zero them before
''' a new report.
''' </summary>
Module teigisisan
    Public kaipageflag As Integer
    Public koumokuban As Integer

    ''' <summary>
    ''' Profit-and-loss totals by column. The group methods add or subtract shoukei1, 4 and 5
    ''' directly, while soneki2 takes the net of shoukei3 minus shoukei2. Mode 0 of the account
    ''' readers overwrites soneki5.
    ''' </summary>
    Public soneki1 As Long
    Public soneki2 As Long
    Public soneki3 As Long
    Public soneki4 As Long
    Public soneki5 As Long
    Public soneki6 As Long
    Public tourieki1 As Long
    Public tourieki2 As Long
    Public tourieki3 As Long
    Public tourieki4 As Long
    Public tourieki5 As Long
    Public tourieki6 As Long
    ''' <summary>
    ''' Manufacturing-cost totals built from groups 126, 133, 134, 159 and 162. At 162 they are
    ''' moved into soneki and urigenka in one step, so by then they must hold only this report's
    ''' groups.
    ''' </summary>
    Public seizou1 As Long
    Public seizou2 As Long
    Public seizou3 As Long
    Public seizou4 As Long
    Public seizou5 As Long
    Public seizou6 As Long
    ''' <summary>
    ''' Cost-of-sales totals fed from group 117's shoukei and from the seizou totals at 162. Column
    ''' 2 takes column 2 minus column 3, which is the reverse of how soneki2 is formed.
    ''' </summary>
    Public urigenka1 As Long
    Public urigenka2 As Long
    Public urigenka3 As Long
    Public urigenka4 As Long
    Public urigenka5 As Long
    Public urigenka6 As Long
    Public sisan4 As Long
    Public husaisihon4 As Long
    ''' <summary>
    ''' Subtotals of the current account group, filled by the caller before each sikeisan or
    ''' kosikeisan call. Those methods read them and change only shoukei3, which gains soneki2 at
    ''' group 100.
    ''' </summary>
    Public shoukei1 As Long
    Public shoukei2 As Long
    Public shoukei3 As Long
    Public shoukei4 As Long
    Public shoukei5 As Long
    Public shoukei6 As Long
    ''' <summary>
    ''' Running totals over the groups named in the first Case of sikeisan and kosikeisan, plus
    ''' group 100.
    ''' </summary>
    Public tyuukei1 As Long
    Public tyuukei2 As Long
    Public tyuukei3 As Long
    Public tyuukei4 As Long
    Public tyuukei5 As Long
    Public tyuukei6 As Long
    Public goukei1 As Long
    Public goukei2 As Long
    Public goukei3 As Long
    Public goukei4 As Long
    Public goukei5 As Long
    Public goukei6 As Long
    Public hiritu1 As Long
    Public hiritu2 As Long

    ''' <summary>
    ''' Mode 2 of the account readers stores here the record for the period before c, next to
    ''' toukamokuzan for c itself.
    ''' </summary>
    Public maetoukamokuzan As DataTeigi.AccountBalanceRecord
    Public maezenkamokuzan As DataTeigi.AccountBalanceRecord
    ''' <summary>
    ''' sihojonyusen fills touhojozan and maetouhojozan in mode 2 and zenhojozan in mode 1.
    ''' </summary>
    Public touhojozan As DataTeigi.TGhojozan
    Public zenhojozan As DataTeigi.TGhojozan
    Public maetouhojozan As DataTeigi.TGhojozan
    Public maezenhojozan As DataTeigi.TGhojozan

    ''' <summary>
    ''' Reset and rebuilt by mode 0 of the account readers as credit minus debit summed over records
    ''' 105 and up of files 1 to 13.
    ''' </summary>
    Public zenrieki As Long
    Public toukirieki As Long
    Public tuki1 As Integer
    Public tuki2 As Integer
    ''' <summary>
    ''' Set only by sikeisan at group 210, to soneki4 after that group has been subtracted.
    ''' </summary>
    Public zeimaerieki As Long

    ''' <summary>
    ''' Mode 0 rebuilds zenrieki and soneki5 from every period file. Mode 1 loads record b of the
    ''' prior-year file into zenkamokuzan. Mode 2 loads the records for period c and the period
    ''' before it.
    ''' </summary>
    Public Sub sikamokunyusen(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        ' The folder is reassigned on every call, so any earlier value of Sname is replaced by
        ' c:\kosumodum.
        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"
        ' From here on, a failing open or read is skipped silently. A missing file therefore
        ' leaves the cleared buffer in place and adds nothing to the totals.
        On Error Resume Next
        Dim d, f As String
        Dim e, i, g, h, k, l As Integer
        Select Case a
            Case 0
                zenrieki = 0
                ' When kata is 3 the scan runs through record 216. Otherwise it stops at 211 and
                ' leaves records 212 to 216 out of zenrieki.
                If kata = 3 Then
                    For l = 1 To 13
                        ' Trim removes the leading blank that Str puts before a positive number,
                        ' so l = 5 gives zen1kamozan5.dum.
                        f = Sname & "\zen1kamozan" & Trim(Str(l)) & ".dum"
                        FileOpen(1, f, OpenMode.Random, OpenAccess.Default, , Len(dummykamokuzan))
                        For g = 105 To 216
                            ' The buffer is cleared before each FileGet so that a read failing
                            ' under On Error Resume Next contributes zero, not the previous
                            ' record's amounts.
                            dummykamokuzan.kakunin = 0
                            dummykamokuzan.kamokuno = 0
                            dummykamokuzan.hojono = 0
                            dummykamokuzan.karitukikei = 0
                            dummykamokuzan.kasitukikei = 0
                            dummykamokuzan.kingaku = 0
                            FileGet(1, dummykamokuzan, g)
                            ' Each record adds its credit minus its debit. For example, a credit
                            ' of 300 and a debit of 120 raise zenrieki by 180.
                            zenrieki = zenrieki - dummykamokuzan.karitukikei + dummykamokuzan.kasitukikei
                        Next
                        FileClose(1)
                    Next
                Else
                    For i = 1 To 13
                        f = Sname & "\zen1kamozan" & Trim(Str(i)) & ".dum"
                        FileOpen(1, f, OpenMode.Random, OpenAccess.Default, , Len(dummykamokuzan))
                        For k = 105 To 211

                            dummykamokuzan.kakunin = 0
                            dummykamokuzan.kamokuno = 0
                            dummykamokuzan.hojono = 0
                            dummykamokuzan.karitukikei = 0
                            dummykamokuzan.kasitukikei = 0
                            dummykamokuzan.kingaku = 0
                            FileGet(1, dummykamokuzan, k)
                            zenrieki = zenrieki - dummykamokuzan.karitukikei + dummykamokuzan.kasitukikei
                        Next
                        FileClose(1)
                    Next
                End If
                ' File 0 seeds soneki5 from its record 216, and the following loop adds record 216
                ' from each of files 1 to 13.
                f = Sname & "\zen1kamozan0.dum"
                FileOpen(1, f, OpenMode.Random, OpenAccess.Default, , Len(dummykamokuzan))
                dummykamokuzan.kakunin = 0
                dummykamokuzan.kamokuno = 0
                dummykamokuzan.hojono = 0
                dummykamokuzan.karitukikei = 0
                dummykamokuzan.kasitukikei = 0
                dummykamokuzan.kingaku = 0
                FileGet(1, dummykamokuzan, 216)
                ' Example: credit 50, debit 20 and zenrieki 180 give soneki5 = 210 before the loop
                ' adds each period's share.
                soneki5 = dummykamokuzan.kasitukikei - dummykamokuzan.karitukikei + zenrieki
                FileClose(1)
                For e = 1 To 13
                    f = Sname & "\zen1kamozan" & Trim(Str(e)) & ".dum"
                    FileOpen(1, f, OpenMode.Random, OpenAccess.Default, , Len(dummykamokuzan))
                    dummykamokuzan.kakunin = 0
                    dummykamokuzan.kamokuno = 0
                    dummykamokuzan.hojono = 0
                    dummykamokuzan.karitukikei = 0
                    dummykamokuzan.kasitukikei = 0
                    dummykamokuzan.kingaku = 0
                    FileGet(1, dummykamokuzan, 216)
                    soneki5 = dummykamokuzan.kasitukikei - dummykamokuzan.karitukikei + soneki5
                    FileClose(1)
                Next
            Case 1
                ' Example: b = 50 and c = 4 with taisyakuflag 0 read zen1kamozan13.dum. With
                ' taisyakuflag nonzero, or b above 104, the record comes from zen1kamozan4.dum.
                If taisyakuflag = 0 And b <= 104 Then
                    f = Sname & "\zen1kamozan13.dum"
                    FileOpen(1, f, OpenMode.Random, OpenAccess.Default, , Len(dummykamokuzan))
                    dummykamokuzan.kakunin = 0
                    dummykamokuzan.kamokuno = 0
                    dummykamokuzan.hojono = 0
                    dummykamokuzan.karitukikei = 0
                    dummykamokuzan.kasitukikei = 0
                    dummykamokuzan.kingaku = 0
                    FileGet(1, dummykamokuzan, b)
                    zenkamokuzan = dummykamokuzan
                    FileClose(1)
                Else
                    d = Trim(Str(c))
                    f = Sname & "\zen1kamozan" & d & ".dum"
                    FileOpen(1, f, OpenMode.Random, OpenAccess.Default, , Len(dummykamokuzan))
                    dummykamokuzan.kakunin = 0
                    dummykamokuzan.kamokuno = 0
                    dummykamokuzan.hojono = 0
                    dummykamokuzan.karitukikei = 0
                    dummykamokuzan.kasitukikei = 0
                    dummykamokuzan.kingaku = 0
                    FileGet(1, dummykamokuzan, b)
                    zenkamokuzan = dummykamokuzan
                    FileClose(1)
                End If
            Case 2
                ' Maps period c to the period before it, trying the cases in order. 13 takes the
                ' month in characters 3 and 4 of kimatuhi. The opening month from kaisihi gives 0,
                ' even when that month is 1. Otherwise 1 wraps to 12. Example: with "04" in
                ' kaisihi, c = 4 gives 0 and c = 5 gives 4.
                Select Case c
                    Case 13
                        h = Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                    Case Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
                        h = 0
                    Case 1
                        h = 12
                    Case Else
                        h = c - 1
                End Select
                ' Both records are taken from kamokuzan at the same account b, so b must be valid
                ' for both periods h and c.
                maetoukamokuzan = kamokuzan(h, b)
                toukamokuzan = kamokuzan(c, b)
        End Select
    End Sub
    ''' <summary>
    ''' Has the same three modes as sikamokunyusen, except that mode 0 always scans records 105 to
    ''' 211, whatever kata holds.
    ''' </summary>
    Public Sub kosikamokunyusen(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"
        On Error Resume Next
        Dim d, f As String
        Dim e, i, g, h As Integer
        Select Case a
            Case 0
                zenrieki = 0
                For g = 1 To 13
                    f = Sname & "\zen1kamozan" & Trim(Str(g)) & ".dum"
                    FileOpen(1, f, OpenMode.Random, OpenAccess.Default, , Len(dummykamokuzan))
                    For h = 105 To 211
                        dummykamokuzan.kakunin = 0
                        dummykamokuzan.kamokuno = 0
                        dummykamokuzan.hojono = 0
                        dummykamokuzan.karitukikei = 0
                        dummykamokuzan.kasitukikei = 0
                        dummykamokuzan.kingaku = 0
                        FileGet(1, dummykamokuzan, h)
                        zenrieki = zenrieki - dummykamokuzan.karitukikei + dummykamokuzan.kasitukikei
                    Next
                    FileClose(1)
                Next
                ' As in sikamokunyusen, soneki5 starts from record 216 of file 0 plus zenrieki,
                ' then gains record 216's net from each of files 1 to 13.
                f = Sname & "\zen1kamozan0.dum"
                FileOpen(1, f, OpenMode.Random, OpenAccess.Default, , Len(dummykamokuzan))
                dummykamokuzan.kakunin = 0
                dummykamokuzan.kamokuno = 0
                dummykamokuzan.hojono = 0
                dummykamokuzan.karitukikei = 0
                dummykamokuzan.kasitukikei = 0
                dummykamokuzan.kingaku = 0
                FileGet(1, dummykamokuzan, 216)
                soneki5 = dummykamokuzan.kasitukikei - dummykamokuzan.karitukikei + zenrieki
                FileClose(1)
                For i = 1 To 13
                    f = Sname & "\zen1kamozan" & Trim(Str(i)) & ".dum"
                    FileOpen(1, f, OpenMode.Random, OpenAccess.Default, , Len(dummykamokuzan))
                    dummykamokuzan.kakunin = 0
                    dummykamokuzan.kamokuno = 0
                    dummykamokuzan.hojono = 0
                    dummykamokuzan.karitukikei = 0
                    dummykamokuzan.kasitukikei = 0
                    dummykamokuzan.kingaku = 0
                    FileGet(1, dummykamokuzan, 216)
                    soneki5 = dummykamokuzan.kasitukikei - dummykamokuzan.karitukikei + soneki5
                    FileClose(1)
                Next
            Case 1
                If taisyakuflag = 0 And b <= 104 Then
                    f = Sname & "\zen1kamozan13.dum"
                    FileOpen(1, f, OpenMode.Random, OpenAccess.Default, , Len(dummykamokuzan))
                    dummykamokuzan.kakunin = 0
                    dummykamokuzan.kamokuno = 0
                    dummykamokuzan.hojono = 0
                    dummykamokuzan.karitukikei = 0
                    dummykamokuzan.kasitukikei = 0
                    dummykamokuzan.kingaku = 0
                    FileGet(1, dummykamokuzan, b)
                    zenkamokuzan = dummykamokuzan
                    FileClose(1)
                Else
                    d = Trim(Str(c))
                    f = Sname & "\zen1kamozan" & d & ".dum"
                    FileOpen(1, f, OpenMode.Random, OpenAccess.Default, , Len(dummykamokuzan))
                    dummykamokuzan.kakunin = 0
                    dummykamokuzan.kamokuno = 0
                    dummykamokuzan.hojono = 0
                    dummykamokuzan.karitukikei = 0
                    dummykamokuzan.kasitukikei = 0
                    dummykamokuzan.kingaku = 0
                    FileGet(1, dummykamokuzan, b)
                    zenkamokuzan = dummykamokuzan
                    FileClose(1)
                End If
            Case 2
                Select Case c
                    Case 13
                        h = Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                    Case Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
                        h = 0
                    Case 1
                        h = 12
                    Case Else
                        h = c - 1
                End Select
                maetoukamokuzan = kamokuzan(h, b)
                toukamokuzan = kamokuzan(c, b)
        End Select
    End Sub
    ''' <summary>
    ''' Mode 0 loads record b of hojo.dum into AuxiliaryBuffer. Mode 1 loads sub-account balance b
    ''' into zenhojozan. Mode 2 loads hojozan for period c and the period before it. With no On
    ''' Error Resume Next, a missing file or a failed read raises to the caller.
    ''' </summary>
    Public Sub sihojonyusen(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        Dim e, d As String
        Dim f As Integer
        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"

        Select Case a
            Case 0
                e = Sname & "\hojo.dum"
                FileOpen(1, e, OpenMode.Random, OpenAccess.Default, , Len(AuxiliaryBuffer))
                ' AuxiliaryBuffer is not cleared here. Mode 1 reads its kamokuno, so a mode 0 call for
                ' the same sub-account must come first.
                FileGet(1, AuxiliaryBuffer, b)
                FileClose(1)
            Case 1
                ' File 13 is used for account numbers up to 104 when taisyakuflag is 0; otherwise
                ' the file numbered c is used. In both cases b selects the record.
                If taisyakuflag = 0 And AuxiliaryBuffer.kamokuno <= 104 Then
                    e = Sname & "\zen1hozan13.dum"
                    FileOpen(1, e, OpenMode.Random, OpenAccess.Default, , Len(dummyhojozan))
                    ' The buffer is cleared before the read, so fields the record does not fill
                    ' stay at zero.
                    dummyhojozan.kakunin = 0
                    dummyhojozan.kamokuno = 0
                    dummyhojozan.hojono = 0
                    dummyhojozan.karitukikei = 0
                    dummyhojozan.kasitukikei = 0
                    dummyhojozan.kingaku = 0
                    FileGet(1, dummyhojozan, b)
                    zenhojozan = dummyhojozan
                    FileClose(1)
                Else
                    d = Trim(Str(c))
                    e = Sname & "\zen1hozan" & d & ".dum"
                    FileOpen(1, e, OpenMode.Random, OpenAccess.Default, , Len(dummyhojozan))
                    dummyhojozan.kakunin = 0
                    dummyhojozan.kamokuno = 0
                    dummyhojozan.hojono = 0
                    dummyhojozan.karitukikei = 0
                    dummyhojozan.kasitukikei = 0
                    dummyhojozan.kingaku = 0
                    FileGet(1, dummyhojozan, b)
                    zenhojozan = dummyhojozan
                    FileClose(1)
                End If
            Case 2
                ' Uses the same previous-period mapping as the account readers: 13 maps to the
                ' closing month, the opening month to 0, 1 to 12, and any other c to c - 1.
                Select Case c
                    Case 13
                        f = Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                    Case Val(Trim(Mid(kaidata.kaisihi, 3, 2)))
                        f = 0
                    Case 1
                        f = 12
                    Case Else
                        f = c - 1
                End Select
                maetouhojozan = hojozan(f, b)
                touhojozan = hojozan(c, b)
        End Select
    End Sub
    ''' <summary>
    ''' Rolls the subtotals of the group that ends at kamokuno into the report totals. Some groups
    ''' add to soneki and others subtract, while soneki2 always gains shoukei3 minus shoukei2. A
    ''' kamokuno that matches no case changes nothing.
    ''' </summary>
    Public Sub sikeisan()
        Select Case kamokuno
            ' These group ends add each shoukei column into tyuukei unchanged.
            Case 3, 21, 26, 32, 38, 49, 60, 63, 71, 75, 90, 95, 96, 98, 101, 103, 104
                tyuukei1 = tyuukei1 + shoukei1
                tyuukei2 = tyuukei2 + shoukei2
                tyuukei3 = tyuukei3 + shoukei3
                tyuukei4 = tyuukei4 + shoukei4
                tyuukei5 = tyuukei5 + shoukei5
            Case 100
                ' Reads record 216 for the current period and the one before it into toukamokuzan
                ' and maetoukamokuzan, then folds soneki2 into shoukei3. Whatever soneki2 holds at
                ' this point therefore reaches tyuukei3.
                sikamokunyusen(2, 216, tuki)
                shoukei1 = shoukei1
                shoukei3 = shoukei3 + soneki2
                shoukei4 = shoukei4
                tyuukei1 = tyuukei1 + shoukei1
                tyuukei2 = tyuukei2 + shoukei2
                tyuukei3 = tyuukei3 + shoukei3
                tyuukei4 = tyuukei4 + shoukei4
                tyuukei5 = tyuukei5 + shoukei5
            ' These groups add to the profit totals. Column 2 takes the net of 3 minus 2.
            Case 109, 212, 215
                soneki1 = soneki1 + shoukei1
                soneki4 = soneki4 + shoukei4
                soneki5 = soneki5 + shoukei5
                soneki2 = soneki2 + shoukei3 - shoukei2
            Case 126, 133, 134, 159, 162
                seizou1 = seizou1 + shoukei1
                seizou2 = seizou2 + shoukei2
                seizou3 = seizou3 + shoukei3
                seizou4 = seizou4 + shoukei4
                seizou5 = seizou5 + shoukei5
                ' At 162 the finished manufacturing totals leave soneki and enter urigenka.
                ' Example: with seizou2 = 100 and seizou3 = 40, soneki2 falls by 60 and urigenka2
                ' rises by 60.
                If kamokuno = 162 Then
                    soneki1 = soneki1 - seizou1
                    soneki4 = soneki4 - seizou4
                    soneki5 = soneki5 - seizou5
                    soneki2 = soneki2 + seizou3 - seizou2
                    urigenka1 = urigenka1 + seizou1
                    urigenka4 = urigenka4 + seizou4
                    urigenka5 = urigenka5 + seizou5
                    urigenka2 = urigenka2 + seizou2 - seizou3
                End If
            Case 199, 207, 216
                soneki1 = soneki1 + shoukei1
                soneki4 = soneki4 + shoukei4
                soneki5 = soneki5 + shoukei5
                soneki2 = soneki2 + shoukei3 - shoukei2
            ' These groups subtract columns 1, 4 and 5 from soneki, but soneki2 still adds
            ' shoukei3 minus shoukei2, exactly as for the adding groups.
            Case 117, 195, 203, 210, 211
                soneki1 = soneki1 - shoukei1
                soneki4 = soneki4 - shoukei4
                soneki5 = soneki5 - shoukei5
                soneki2 = soneki2 + shoukei3 - shoukei2
                If kamokuno = 117 Then
                    urigenka1 = urigenka1 + shoukei1
                    urigenka4 = urigenka4 + shoukei4
                    urigenka5 = urigenka5 + shoukei5
                    urigenka2 = urigenka2 + shoukei2 - shoukei3
                End If
                ' Example: with soneki4 at 500 and shoukei4 at 120 for group 210, soneki4 becomes
                ' 380, and zeimaerieki records 380.
                If kamokuno = 210 Then
                    zeimaerieki = soneki4
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Rolls group subtotals into the report totals in the same way as sikeisan, but over a
    ''' different set of group ends and signs. It reads no file at group 100 and never sets
    ''' zeimaerieki.
    ''' </summary>
    Public Sub kosikeisan()
        Select Case kamokuno
            Case 3, 21, 26, 32, 38, 49, 60, 63, 71, 75, 90, 95, 96, 98, 101, 103, 104
                tyuukei1 = tyuukei1 + shoukei1
                tyuukei2 = tyuukei2 + shoukei2
                tyuukei3 = tyuukei3 + shoukei3
                tyuukei4 = tyuukei4 + shoukei4
                tyuukei5 = tyuukei5 + shoukei5
            ' Unlike in sikeisan, group 100 only folds soneki2 into shoukei3 before adding to
            ' tyuukei; no record is read.
            Case 100
                shoukei1 = shoukei1
                shoukei3 = shoukei3 + soneki2
                shoukei4 = shoukei4
                tyuukei1 = tyuukei1 + shoukei1
                tyuukei2 = tyuukei2 + shoukei2
                tyuukei3 = tyuukei3 + shoukei3
                tyuukei4 = tyuukei4 + shoukei4
                tyuukei5 = tyuukei5 + shoukei5
            ' Only 109 adds here. 207, 211, 212 and 215 match no case in this method, so they
            ' change nothing.
            Case 109
                soneki1 = soneki1 + shoukei1
                soneki4 = soneki4 + shoukei4
                soneki5 = soneki5 + shoukei5
                soneki2 = soneki2 + shoukei3 - shoukei2
            Case 126, 133, 134, 159, 162
                seizou1 = seizou1 + shoukei1
                seizou2 = seizou2 + shoukei2
                seizou3 = seizou3 + shoukei3
                seizou4 = seizou4 + shoukei4
                seizou5 = seizou5 + shoukei5
                If kamokuno = 162 Then
                    soneki1 = soneki1 - seizou1
                    soneki4 = soneki4 - seizou4
                    soneki5 = soneki5 - seizou5
                    soneki2 = soneki2 + seizou3 - seizou2
                    urigenka1 = urigenka1 + seizou1
                    urigenka4 = urigenka4 + seizou4
                    urigenka5 = urigenka5 + seizou5
                    urigenka2 = urigenka2 + seizou2 - seizou3
                End If
            ' 210 adds here, whereas sikeisan subtracts it. 216 subtracts here, whereas sikeisan
            ' adds it.
            Case 199, 210
                soneki1 = soneki1 + shoukei1
                soneki4 = soneki4 + shoukei4
                soneki5 = soneki5 + shoukei5
                soneki2 = soneki2 + shoukei3 - shoukei2
            ' These groups subtract columns 1, 4 and 5 from soneki, while soneki2 still gains
            ' shoukei3 minus shoukei2.
            Case 117, 195, 203, 216
                soneki1 = soneki1 - shoukei1
                soneki4 = soneki4 - shoukei4
                soneki5 = soneki5 - shoukei5
                soneki2 = soneki2 + shoukei3 - shoukei2
                ' At 117 the cost-of-sales totals take group 117's own subtotals from shoukei.
                If kamokuno = 117 Then
                    urigenka1 = urigenka1 + shoukei1
                    urigenka4 = urigenka4 + shoukei4
                    urigenka5 = urigenka5 + shoukei5
                    urigenka2 = urigenka2 + shoukei2 - shoukei3
                End If
        End Select
    End Sub

End Module
