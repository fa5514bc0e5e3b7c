''' <summary>
''' Carries a finished accounting period forward into a new one. Shared fields hold the working
''' records, the running net of opening balances, and the date parts and company records used while
''' the new period is built. kaidatanyusen loads or saves the company record in kshogo.kei.
''' zenkurikeisan runs one step per call, chosen by z: opening balances, new dates and data folder,
''' copying masters and balances, clearing entry files, refreshing balances, or rewriting touzan
''' with the later records zeroed. Steps that write under Fname reach the new folder only after step
''' 2 has changed Fname.
''' </summary>
Module kkurikosi
    Public zenkuri As AccountBalanceRecord
    Public hozenkuri As TGhojozan
    ''' <summary>
    ''' Signed net of the opening balances: debit-side accounts add and credit-side accounts
    ''' subtract, and it is reset to 0 at the start of each pass.
    ''' </summary>
    Public zenkurikingaku As Long
    Public dummynen As String
    Public kurituki As String
    Public dummyhi As String
    Public dummykaidata As TGkaisha
    Public dummykaidata2 As TGkaisha

    ''' <summary>
    ''' 1 reads record 1 of kshogo.kei into kaidata, 2 writes kaidata back as record 1, and 3 reads
    ''' the same record into dummykaidata without touching kaidata; any other value does nothing.
    ''' </summary>
    Public Sub kaidatanyusen(ByVal a As Integer)

        DriveRoot = "c:"
        Sname = DriveRoot + "\kosumodum"

        On Error GoTo ERR1
        Dim fnname As String
        Dim mess As Object
        Select Case a
            Case 1
                fnname = Fname + "\kshogo.kei"

                FileOpen(1, fnname, OpenMode.Random, , , Len(kaidata))
                FileGet(1, kaidata, 1)
                FileClose(1)
            Case 2
                fnname = Fname + "\kshogo.kei"

                FileOpen(1, fnname, OpenMode.Random, , , Len(kaidata))
                FilePut(1, kaidata, 1)
                FileClose(1)
            Case 3
                fnname = Fname + "\kshogo.kei"

                FileOpen(1, fnname, OpenMode.Random, , , Len(dummykaidata))
                FileGet(1, dummykaidata, 1)
                FileClose(1)
        End Select
        Exit Sub
' Any file error in the three cases ends up here. Once the message is acknowledged, End stops the
' whole program, so the error never returns to the caller.
ERR1:
        mess = MessageBox.Show("datanyusenエラーが発生しました。終了します。", "操作指導", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        If mess = MsgBoxResult.Ok Then
            End
        End If
    End Sub
    Public Sub zenkurikeisan(ByVal z As Integer)

        DriveRoot = "c:"
        Sname = DriveRoot + "\kosumodum"

        ' With Resume Next a failing step is skipped and the next one runs. So MkDir on a folder
        ' that already exists, or a FileCopy whose source is absent, does not stop the remaining
        ' steps, and nothing is reported to the caller.
        On Error Resume Next
        Dim fnname As String
        Select Case z
            Case 0

            Case 1
                ' Individual books (kata 2) use the kkokurikosi layout with the total in record
                ' 96; the rest of this case is the corporate layout with the total in record 216,
                ' filled after the loop.
                If kata = 2 Then                          ' 個人の場合
                    Call kkojinkuri()
                    Exit Sub
                End If
                Dim kspno As Integer

                kspno = 13 '前年度への繰り越し
                fnname = Fname + "\touzan.k0"
                FileOpen(2, fnname, OpenMode.Random, , , Len(zenkuri))
                zenkurikingaku = 0
                For bb As Integer = 1 To 215

                    dummykamokuzan = kamokuzan(kspno, bb)

                    Select Case bb
                        ' Accounts up to 75 are debit-side and 76–104 credit-side. From 105 on,
                        ' each record carries its own kamokuno with all amounts 0.
                        Case Is <= 75
                            zenkuri = dummykamokuzan
                            zenkurikingaku = zenkurikingaku + zenkuri.kingaku '前期繰越金額計
                            If dummykamokuzan.kingaku >= 0 Then
                                zenkuri.karitukikei = dummykamokuzan.kingaku '前期繰越金額の借方計
                                zenkuri.kasitukikei = 0
                            Else
                                zenkuri.karitukikei = 0 '前期繰越金額の借方計
                                zenkuri.kasitukikei = Math.Abs(dummykamokuzan.kingaku)
                            End If
                        Case Is <= 104
                            zenkuri = dummykamokuzan
                            zenkurikingaku = zenkurikingaku - zenkuri.kingaku '前期繰越金額計
                            If dummykamokuzan.kingaku >= 0 Then
                                zenkuri.kasitukikei = dummykamokuzan.kingaku '前期繰越金額の貸方計
                                zenkuri.karitukikei = 0
                            Else
                                zenkuri.kasitukikei = 0 '前期繰越金額の貸方計
                                zenkuri.karitukikei = Math.Abs(dummykamokuzan.kingaku) '前期繰越金額の借方計
                            End If
                        Case Else
                            zenkuri = dummykamokuzan
                            zenkuri.kasitukikei = 0
                            zenkuri.karitukikei = 0
                            zenkuri.kingaku = 0

                    End Select

                    FilePut(2, zenkuri, bb) '貸方集計

                Next bb
                zenkuri.kamokuno = 216
                zenkuri.kingaku = zenkurikingaku  '前期繰越金額計
                ' The net goes on the opposite side. Debit-side totals of 2,000 and credit-side
                ' totals of 2,500 give -500, written as debit 500.
                If zenkurikingaku >= 0 Then
                    zenkuri.kasitukikei = zenkurikingaku        '前期繰越金額の貸方計
                    zenkuri.karitukikei = 0                     '前期繰越金額の借方計
                Else
                    zenkuri.kasitukikei = 0                     '前期繰越金額の貸方計
                    zenkuri.karitukikei = -zenkurikingaku       '前期繰越金額の借方計
                End If
                FilePut(2, zenkuri, 216)
                FileClose(2)
            Case 2            '前期繰越

                Dim fname2 As String
                Dim dummytuki As Integer
                dummykaidata = kaidata
                ' kimatuhi is read as YYMMDD text. The new start date is the first of the month
                ' after the close: 060331 gives kaisihi 060401, and 061231 rolls into the next
                ' year as 070101.
                fname2 = dummykaidata.kimatuhi '決算期を利用
                dummytuki = Val(Mid(fname2, 3, 2)) '年月日のうち月を取り出す
                If dummytuki = 12 Then
                    ' Str leaves a leading space for the sign, so Trim is needed before the length
                    ' checks below pad the value to two digits.
                    dummynen = Trim(Str(Val(Mid(fname2, 1, 2)) + 1))
                    kurituki = "01"
                Else
                    dummynen = Trim(Str(Val(Mid(fname2, 1, 2))))
                    kurituki = Trim(Str(Val(Mid(fname2, 3, 2)) + 1))

                End If
                ' Years wrap after 30: a computed 31 becomes 1 and is then padded to 01.
                If Val(dummynen) >= 31 Then
                    dummynen = Trim(Str(Val(dummynen) - 30))
                    '年の1桁、2桁の場合、3～0とする。
                End If
                dummyhi = "01"
                If Len(dummynen) = 1 Then
                    dummynen = "0" + dummynen
                End If
                If Len(kurituki) = 1 Then
                    kurituki = "0" + kurituki
                End If
                If Len(dummyhi) = 1 Then
                    dummyhi = "0" + dummyhi
                End If
                dummykaidata.kaisihi = dummynen + kurituki + dummyhi
                ' The new close falls one year after the old one, except when the new period
                ' starts in January, which is already in the close's year. So 060331 gives a close
                ' of 070331, while 061231 gives 071231 from a start of 070101.
                If Val(kurituki) >= 2 Then
                    dummynen = Trim(Str(Val(dummynen) + 1))
                End If
                If Val(dummynen) >= 31 Then
                    dummynen = Trim(Str(Val(dummynen) - 30))
                End If
                kurituki = Mid(kaidata.kimatuhi, 3, 2)
                dummyhi = Mid(kaidata.kimatuhi, 5, 2)
                If Len(dummynen) = 1 Then
                    dummynen = "0" + dummynen
                End If
                If Len(kurituki) = 1 Then
                    kurituki = "0" + kurituki
                End If
                If Len(dummyhi) = 1 Then
                    dummyhi = "0" + dummyhi
                End If
                ' A February close gets day 29 when (year + 2) is divisible by 4, as in 令和 2
                ' and 6 (2020 and 2024), and 28 otherwise.
                If Val(kurituki) = 2 Then
                    If (Val(dummynen) + 2) Mod 4 = 0 Then
                        dummyhi = "29"
                    Else
                        dummyhi = "28"
                    End If
                End If
                dummykaidata.kimatuhi = dummynen + kurituki + dummyhi   '年次を更新
                ' kisuu advances only when it is already 1 or more; a 0 is carried over unchanged.
                If kaidata.kisuu >= 1 Then          '期首を更新
                    dummykaidata.kisuu = kaidata.kisuu + 1
                Else
                    dummykaidata.kisuu = kaidata.kisuu
                End If

                Dim shogomei As String
                Dim fname1 As String
                ' The folder name uses at most the first four characters of the company name,
                ' after removing 株式会社 and 有限会社 and trimming: ABCDEF gives ABCD.
                fname1 = dummykaidata.shogo    '会社名を利用
                fname1 = Replace(fname1, "株式会社", "")
                fname1 = Replace(fname1, "有限会社", "")
                fname1 = Trim(fname1)
                If Len(fname1) > 4 Then
                    shogomei = Mid(fname1, 1, 4)
                Else
                    shogomei = fname1
                End If
                If Val(dummynen) >= 32 Then
                    dummynen = Trim(Str(Val(dummynen) - 30))
                End If
                If Len(dummynen) = 1 Then
                    dummynen = "0" + dummynen
                End If
                ' Fname now points at the new period's folder, for example R07keiri\R0703ABCD for
                ' year 07 and close month 03. Later cases that write under Fname use this folder.
                Fname = "c:\Ginkeiri\R" + dummynen + "keiri"    'データパスを更新
                MkDir(IO.Path.GetFullPath(Fname))
                Fname = Fname + "\R" + dummynen + "" + Mid(dummykaidata.kimatuhi, 3, 2) + "" + shogomei

                MkDir(IO.Path.GetFullPath(Fname))
                DriveRoot = "c:"
                fnname = DriveRoot + "\Ginkeiri\kedatabasho.txt"
                FileOpen(1, fnname, OpenMode.Output)
                Write(1, Fname)
                FileClose(1)
            Case 3
                ' For each period 0 to 13, the toukamozan work files become zen1zan.k and the
                ' zen1kamozan files become zen2zan.k, shifting each set one step; the subsidiary h
                ' files follow the same pattern.
                For kk As Integer = 0 To 13
                    Call kamokunyusen(62, 0, kk)
                Next kk
                For kk As Integer = 0 To 13
                    FileCopy(Sname + "\toukamozan" + Trim(Str(kk)) + ".dum", Fname + "\zen1zan.k" + Trim(Str(kk)))
                Next kk
                For kk As Integer = 0 To 13
                    FileCopy(Sname + "\zen1kamozan" + Trim(Str(kk)) + ".dum", Fname + "\zen2zan.k" + Trim(Str(kk)))
                Next kk
                '補助科目集計
                For kk As Integer = 0 To 13
                    Call hojonyusen(63, 0, kk)
                Next kk
                For kk As Integer = 0 To 13
                    FileCopy(Sname + "\touhozan" + Trim(Str(kk)) + ".dum", Fname + "\zen1zan.h" + Trim(Str(kk)))
                Next kk
                For kk As Integer = 0 To 13
                    FileCopy(Sname + "\zen1hozan" + Trim(Str(kk)) + ".dum", Fname + "\zen2zan.h" + Trim(Str(kk)))
                Next kk

                ' Master files are copied from the work folder Sname into the new folder with the
                ' .kei extension; the two extra files are copied only for kfile KB.
                FileCopy(Sname + "\kamoku.dum", Fname + "\kamoku.kei")
                FileCopy(Sname + "\hojo.dum", Fname + "\hojo.kei")
                FileCopy(Sname + "\aitesaki.dum", Fname + "\aitesaki.kei")
                FileCopy(Sname + "\tekiyou.dum", Fname + "\tekiyou.kei")
                FileCopy(Sname + "\shouhiku.dum", Fname + "\shouhiku.kei")

                If kaidata.kfile = "KB" Then
                    FileCopy(Sname + "\tyuudata.dum", Fname + "\tyuudata.kei")
                    FileCopy(Sname + "\hendata.dum", Fname + "\hendata.kei")
                End If
            Case 4

                Dim c As String
                Dim b As String
                c = ""
                b = ""
                ' Starts the entry data of the new folder: kyupass.kei holds two empty strings,
                ' siwake.sui gets a single record 1 prepared by datashoki(1), and the counts in
                ' dummykaidata are reset to 0.
                fnname = Fname + "\kyupass.kei"
                FileOpen(1, fnname, OpenMode.Output)
                Write(1, c)
                Write(1, b)

                FileClose(1)
                fnname = Fname + "\siwake.sui"
                FileOpen(1, fnname, OpenMode.Random, , , Len(siwake))
                Call datashoki(1)

                FilePut(1, siwake, 1)
                FileClose(1)
                dummykaidata.maxdensiwake = 0 '現在の仕訳合計数
                dummykaidata.maxsuisiwake = 0 '現在の推移表仕訳総計数

            Case 5
                ' Each period file is copied to the work folder, kamokuzankousin runs, and the
                ' work files are copied back. Whatever that call leaves in toukamozan*.dum
                ' therefore replaces touzan.k*, and the h files make the same round trip with
                ' hojozankousin.
                For kk As Integer = 0 To 13
                    FileCopy(Fname + "\touzan.k" + Trim(Str(kk)), Sname + "\toukamozan" + Trim(Str(kk)) + ".dum")
                Next kk
                Call kamokuzankousin()
                For kk As Integer = 0 To 13
                    FileCopy(Sname + "\toukamozan" + Trim(Str(kk)) + ".dum", Fname + "\touzan.k" + Trim(Str(kk)))
                Next kk
                For kk As Integer = 0 To 13
                    FileCopy(Fname + "\touzan.h" + Trim(Str(kk)), Sname + "\touhozan" + Trim(Str(kk)) + ".dum")
                Next kk
                Call hojozankousin()
                For kk As Integer = 0 To 13
                    FileCopy(Sname + "\touhozan" + Trim(Str(kk)) + ".dum", Fname + "\touzan.h" + Trim(Str(kk)))
                Next kk
            Case 6
                fnname = Fname + "\touzan.k0"
                FileOpen(1, fnname, OpenMode.Random, , , Len(dummykamokuzan))
                ' Rewrites touzan.k0 directly from row 13 of kamokuzan, keeping records 1–104 as
                ' they are and zeroing the amounts of 105–216.
                For bb As Integer = 1 To 216

                    dummykamokuzan = kamokuzan(13, bb)
                    If bb >= 105 Then
                        dummykamokuzan.karitukikei = 0 '借方計額
                        dummykamokuzan.kasitukikei = 0 '貸方計額
                        dummykamokuzan.kingaku = 0           '金額
                    End If
                    FilePut(1, dummykamokuzan, bb)
                Next bb
                FileClose(1)

                fnname = Fname + "\touzan.h0"
                FileOpen(1, fnname, OpenMode.Random, , , Len(dummyhojozan))

                For bb As Integer = 1 To kaidata.maxhojo


                    dummyhojozan = hojozan(13, bb)
                    ' Unlike case 1, the signed amount is copied onto one side without Abs, and
                    ' the side comes from kamokuno. A subsidiary of account 80 with 400 gets
                    ' credit 400 and debit 0.
                    Select Case dummyhojozan.kamokuno
                        Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                            dummyhojozan.karitukikei = dummyhojozan.kingaku
                            dummyhojozan.kasitukikei = 0
                        Case Else
                            dummyhojozan.kasitukikei = dummyhojozan.kingaku
                            dummyhojozan.karitukikei = 0
                    End Select


                    ' Any subsidiary whose parent account is 105 or above ends with all amounts at
                    ' zero, whichever side was chosen above.
                    If dummyhojozan.kamokuno >= 105 Then
                        dummyhojozan.karitukikei = 0 '借方計額
                        dummyhojozan.kasitukikei = 0 '貸方計額
                        dummyhojozan.kingaku = 0           '金額
                    End If
                    FilePut(1, dummyhojozan, bb)
                Next bb
                FileClose(1)
        End Select
    End Sub
End Module
