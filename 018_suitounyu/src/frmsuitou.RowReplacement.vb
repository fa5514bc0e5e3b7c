' Fills, copies and clears fields of a journal-entry form from shared in-memory records. Each
' okikae routine takes numeric selectors: the first one or two choose the operation (fill, copy
' from the row above, or clear with 9), and c picks one of six entry rows, or the header when a is
' 0. Codes outside the listed cases change nothing. The routines return no values and read shared
' state instead: siwake, AuxiliaryBuffer, suikamoku, senkarikamoku and dummyaitesaki must hold the
' right data before the routine that reads them is called. siwakeokikae is the write path: it
' loads a stored entry from hyousiwake, numbers it on first use, sets both sides by which amount
' is positive, stores it back and then calls the sheet routines.
Partial Public Class frmsuitou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counterparty helpers chosen by b and applied to row c. b=1 shows the first four characters
    ''' of row c's debit account name in lblkamo, so a six-character name shows only its first four.
    ''' It then passes that row's account value to Snyusen.aitesakinyusen with mode 1. Values of b
    ''' or c that are not listed fall through without effect.
    ''' </summary>
    Private Sub okikaeaitesaki(ByVal b As Integer, ByVal c As Integer)
        '---------借方
        Select Case b
            Case 1
                Select Case c
                    Case 1
                        lblkamo.Text = Mid$(karikamomei1.Text, 1, 4)
                        Snyusen.aitesakinyusen(1, karikamoku1.Value, 0)
                    Case 2
                        lblkamo.Text = Mid$(karikamomei2.Text, 1, 4)
                        Snyusen.aitesakinyusen(1, karikamoku2.Value, 0)
                    Case 3
                        lblkamo.Text = Mid$(karikamomei3.Text, 1, 4)
                        Snyusen.aitesakinyusen(1, karikamoku3.Value, 0)
                    Case 4
                        lblkamo.Text = Mid$(karikamomei4.Text, 1, 4)
                        Snyusen.aitesakinyusen(1, karikamoku4.Value, 0)
                    Case 5
                        lblkamo.Text = Mid$(karikamomei5.Text, 1, 4)
                        Snyusen.aitesakinyusen(1, karikamoku5.Value, 0)
                    Case 6
                        lblkamo.Text = Mid$(karikamomei6.Text, 1, 4)
                        Snyusen.aitesakinyusen(1, karikamoku6.Value, 0)
                End Select
            ' b=3 handles only rows 2 to 6: it blanks the row's counterparty number and carries
            ' down the name from the row above. Row 1 has no row above it, so c=1 does nothing
            ' here.
            Case 3
                Select Case c
                    Case 2
                        aitesakiban2.Text = ""
                        aitesakimei2.Text = aitesakimei1.Text
                    Case 3
                        aitesakiban3.Text = ""
                        aitesakimei3.Text = aitesakimei2.Text
                    Case 4
                        aitesakiban4.Text = ""
                        aitesakimei4.Text = aitesakimei3.Text
                    Case 5
                        aitesakiban5.Text = ""
                        aitesakimei5.Text = aitesakimei4.Text
                    Case 6
                        aitesakiban6.Text = ""
                        aitesakimei6.Text = aitesakimei5.Text
                End Select

            ' b=5 looks up the counterparty number typed in row c with mode 3, then shows
            ' dummyaitesaki.mei trimmed of surrounding spaces. The name is read only after the
            ' call returns, so it is whatever dummyaitesaki holds at that point, and the call must
            ' come first.
            Case 5
                Select Case c
                    Case 1
                        Snyusen.aitesakinyusen(3, aitesakiban1.Value, 0)
                        aitesakimei1.Text = Trim$(dummyaitesaki.mei)
                    Case 2
                        Snyusen.aitesakinyusen(3, aitesakiban2.Value, 0)
                        aitesakimei2.Text = Trim$(dummyaitesaki.mei)
                    Case 3
                        Snyusen.aitesakinyusen(3, aitesakiban3.Value, 0)
                        aitesakimei3.Text = Trim$(dummyaitesaki.mei)
                    Case 4
                        Snyusen.aitesakinyusen(3, aitesakiban4.Value, 0)
                        aitesakimei4.Text = Trim$(dummyaitesaki.mei)
                    Case 5
                        Snyusen.aitesakinyusen(3, aitesakiban5.Value, 0)
                        aitesakimei5.Text = Trim$(dummyaitesaki.mei)
                    Case 6
                        Snyusen.aitesakinyusen(3, aitesakiban6.Value, 0)
                        aitesakimei6.Text = Trim$(dummyaitesaki.mei)
                End Select

            ' b=9 blanks only the counterparty number of row c and leaves its name field as it is.
            Case 9
                Select Case c
                    Case 1
                        aitesakiban1.Text = ""
                    Case 2
                        aitesakiban2.Text = ""
                    Case 3
                        aitesakiban3.Text = ""
                    Case 4
                        aitesakiban4.Text = ""
                    Case 5
                        aitesakiban5.Text = ""
                    Case 6
                        aitesakiban6.Text = ""
                End Select
        End Select

    End Sub
    ''' <summary>
    ''' Credit-amount helpers for row c, and only a=2 changes anything. With b=1 the row's debit
    ''' amount is mirrored into its credit amount, so both sides of that row carry the same figure.
    ''' With b=9 the credit amount is blanked.
    ''' </summary>
    Private Sub okikaekingaku(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        '------------------------------------------

        Select Case a
            Case 1
                Select Case b
                    Case 9
                        Select Case c
                            Case 1
                            Case 2
                            Case 3
                            Case 4
                            Case 5
                            Case 6
                        End Select

                End Select

            Case 2
                Select Case b
                    Case 1
                        Select Case c
                            Case 1
                                kasikingaku1.Text = karikingaku1.Value
                            Case 2
                                kasikingaku2.Text = karikingaku2.Value
                            Case 3
                                kasikingaku3.Text = karikingaku3.Value
                            Case 4
                                kasikingaku4.Text = karikingaku4.Value
                            Case 5
                                kasikingaku5.Text = karikingaku5.Value
                            Case 6
                                kasikingaku6.Text = karikingaku6.Value
                        End Select
                    Case 9
                        Select Case c
                            Case 1
                                kasikingaku1.Text = ""
                            Case 2
                                kasikingaku2.Text = ""
                            Case 3
                                kasikingaku3.Text = ""
                            Case 4
                                kasikingaku4.Text = ""
                            Case 5
                                kasikingaku5.Text = ""
                            Case 6
                                kasikingaku6.Text = ""
                        End Select
                End Select
        End Select

    End Sub
    ''' <summary>
    ''' Tax-category helpers that copy the shared shouhibangou and shouhimei into the form. a=0
    ''' targets the header pair and ignores c: b=0 fills it and b=9 clears it. a=1 applies the same
    ''' b codes to debit row c.
    ''' </summary>
    Private Sub okikaeshou(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        '-------------短縮名称
        Dim tname As String
        tname = ""
        tname = Mid$(shouhimei, 1, 3)

        Select Case a
            Case 0
                Select Case b
                    Case 0
                        suishounyu.Text = shouhibangou
                        suishouhimei.Text = shouhimei
                    Case 9
                        suishounyu.Text = ""
                        suishouhimei.Text = ""

                End Select
            Case 1
                Select Case b
                    Case 1
                        Select Case c
                            Case 1

                                karishou1.Text = shouhibangou
                                karishoumei1.Text = shouhimei
                            Case 2
                                karishou2.Text = shouhibangou
                                karishoumei2.Text = shouhimei
                            Case 3
                                karishou3.Text = shouhibangou
                                karishoumei3.Text = shouhimei
                            Case 4
                                karishou4.Text = shouhibangou
                                karishoumei4.Text = shouhimei
                            Case 5
                                karishou5.Text = shouhibangou
                                karishoumei5.Text = shouhimei
                            Case 6
                                karishou6.Text = shouhibangou
                                karishoumei6.Text = shouhimei

                        End Select
                    Case 9
                        Select Case c
                            Case 1
                                karishou1.Text = ""
                                karishoumei1.Text = ""
                            Case 2
                                karishou2.Text = ""
                                karishoumei2.Text = ""
                            Case 3
                                karishou3.Text = ""
                                karishoumei3.Text = ""
                            Case 4
                                karishou4.Text = ""
                                karishoumei4.Text = ""
                            Case 5
                                karishou5.Text = ""
                                karishoumei5.Text = ""
                            Case 6
                                karishou6.Text = ""
                                karishoumei6.Text = ""
                        End Select
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Auxiliary-account helpers. a=0 fills the header from hyouhojo(c), so c is a table index here
    ''' rather than a row number, and b=9 clears the header. a=1 works on debit row c: b=1 fills,
    ''' b=2 copies from the row above and b=9 clears.
    ''' </summary>
    Private Sub okikaehojo(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        '---------補助入力の戻し

        Select Case a
            Case 0
                Select Case b
                    Case 0
                        ' c is used directly as the table index: for example, c=4 shows the mei
                        ' and sortno of hyouhojo(4).
                        suihojomei.Text = hyouhojo(c).mei
                        suihojonyu.Text = hyouhojo(c).sortno
                    Case 9
                        suihojomei.Text = ""
                        suihojonyu.Text = ""
                End Select
            Case 1
                Select Case b
                    Case 1
                        ' The call uses the debit account code of the current siwake record, so
                        ' siwake must already hold the entry being shown before this branch runs.
                        Snyusen.hojonyusen(1, siwake.karicode, 0)
                        Dim n As Integer

                        ' Searches entries 1 to hojomax in order for the auxiliary number stored
                        ' on siwake, copies the first match into AuxiliaryBuffer and stops. If
                        ' nothing matches, AuxiliaryBuffer keeps whatever it held before, and that
                        ' earlier entry is what the row shows.
                        For n = 1 To hojomax
                            If hyouhojo(n).hojono = siwake.karihojono Then
                                AuxiliaryBuffer = hyouhojo(n)
                                Exit For
                            End If
                        Next

                        ' The row shows the buffer's hyouhomei and sortno, unlike the header
                        ' branch above, which reads mei.
                        Select Case c
                            Case 1
                                karihojomei1.Text = AuxiliaryBuffer.hyouhomei
                                karihojo1.Text = AuxiliaryBuffer.sortno
                            Case 2

                                karihojomei2.Text = AuxiliaryBuffer.hyouhomei
                                karihojo2.Text = AuxiliaryBuffer.sortno
                            Case 3
                                karihojomei3.Text = AuxiliaryBuffer.hyouhomei
                                karihojo3.Text = AuxiliaryBuffer.sortno
                            Case 4
                                karihojomei4.Text = AuxiliaryBuffer.hyouhomei
                                karihojo4.Text = AuxiliaryBuffer.sortno
                            Case 5
                                karihojomei5.Text = AuxiliaryBuffer.hyouhomei
                                karihojo5.Text = AuxiliaryBuffer.sortno
                            Case 6
                                karihojomei6.Text = AuxiliaryBuffer.hyouhomei
                                karihojo6.Text = AuxiliaryBuffer.sortno
                        End Select
                    ' b=2 carries the auxiliary code down from the row above for rows 2 to 6. Only
                    ' the code is copied; the name field is not touched.
                    Case 2
                        Select Case c
                            Case 2
                                karihojo2.Text = karihojo1.Text
                            Case 3
                                karihojo3.Text = karihojo2.Text
                            Case 4
                                karihojo4.Text = karihojo3.Text
                            Case 5
                                karihojo5.Text = karihojo4.Text
                            Case 6
                                karihojo6.Text = karihojo5.Text
                        End Select
                    ' b=9 blanks both the auxiliary code and its name for row c.
                    Case 9
                        Select Case c
                            Case 1
                                karihojo1.Text = ""
                                karihojomei1.Text = ""
                            Case 2

                                karihojo2.Text = ""
                                karihojomei2.Text = ""
                            Case 3
                                karihojo3.Text = ""
                                karihojomei3.Text = ""
                            Case 4
                                karihojo4.Text = ""
                                karihojomei4.Text = ""
                            Case 5
                                karihojo5.Text = ""
                                karihojomei5.Text = ""
                            Case 6
                                karihojo6.Text = ""
                                karihojomei6.Text = ""
                        End Select
                End Select

        End Select
    End Sub
    ''' <summary>
    ''' Account helpers. a=0 refreshes the header account name from suikamoku whatever b and c are.
    ''' a=1 works on debit row c: b=0 saves the current code, b=1 copies the code from the row
    ''' above, b=2 shows the name held in senkarikamoku, and b=9 clears both code and name.
    ''' </summary>
    Private Sub okikaekamoku(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        Select Case a
            Case 0

                suikamomei.Text = suikamoku.hyoukamomei

            Case 1
                Select Case b
                    ' Saves row c's account code, as it stands before any change, into the shared
                    ' kamokuhenmae. Val reads leading digits only, so "105" gives 105, "12a" gives
                    ' 12 and an empty box gives 0.
                    Case 0
                        Select Case c
                            Case 1
                                kamokuhenmae = Val(karikamoku1.Text)
                            Case 2
                                kamokuhenmae = Val(karikamoku2.Text)
                            Case 3
                                kamokuhenmae = Val(karikamoku3.Text)

                            Case 4
                                kamokuhenmae = Val(karikamoku4.Text)
                            Case 5
                                kamokuhenmae = Val(karikamoku5.Text)
                            Case 6
                                kamokuhenmae = Val(karikamoku6.Text)

                        End Select

                    ' Rows 2 to 6 take the code of the row above, and c=1 has no source row, so it
                    ' is ignored. The name is not copied here; b=2 fills it.
                    Case 1
                        Select Case c
                            Case 2
                                karikamoku2.Text = karikamoku1.Text
                            Case 3
                                karikamoku3.Text = karikamoku2.Text
                            Case 4
                                karikamoku4.Text = karikamoku3.Text
                            Case 5
                                karikamoku5.Text = karikamoku4.Text
                            Case 6
                                karikamoku6.Text = karikamoku5.Text
                        End Select
                    ' The name comes from senkarikamoku, so that record must hold the chosen
                    ' account before this branch is called. The code box is left unchanged.
                    Case 2
                        '---------借方科目ｖｒｉａｂｌｅの名前を呼び込み
                        Select Case c
                            Case 1


                                karikamomei1.Text = senkarikamoku.hyoukamomei

                            Case 2
                                karikamomei2.Text = senkarikamoku.hyoukamomei


                            Case 3

                                karikamomei3.Text = senkarikamoku.hyoukamomei

                            Case 4

                                karikamomei4.Text = senkarikamoku.hyoukamomei


                            Case 5

                                karikamomei5.Text = senkarikamoku.hyoukamomei

                            Case 6

                                karikamomei6.Text = senkarikamoku.hyoukamomei


                        End Select
                    ' Blanks both the account code and the account name of row c.
                    Case 9
                        Select Case c
                            Case 1
                                karikamoku1.Text = ""
                                karikamomei1.Text = ""

                            Case 2
                                karikamoku2.Text = ""
                                karikamomei2.Text = ""

                            Case 3
                                karikamoku3.Text = ""
                                karikamomei3.Text = ""

                            Case 4
                                karikamoku4.Text = ""
                                karikamomei4.Text = ""

                            Case 5
                                karikamoku5.Text = ""
                                karikamomei5.Text = ""

                            Case 6
                                karikamoku6.Text = ""
                                karikamomei6.Text = ""

                        End Select
                End Select

        End Select
    End Sub
    ''' <summary>
    ''' Writes entry a back into hyousiwake. It loads the entry into the shared siwake and numbers
    ''' it if it has never been saved. It then dates it with the form's year and month and the given
    ''' day, fills both sides from suikamoku and senkarikamoku, stores it and calls the sheet
    ''' routines.
    ''' </summary>
    Private Sub siwakeokikae(ByVal a As Integer, ByVal hi As Integer, ByVal karikin As Long, ByVal kasikin As Long)

        ' Works on a copy of slot a. Every change below goes to siwake and reaches the table only
        ' at the store step near the end.
        siwake = hyousiwake(a)                    'メモリーから戻す

        '----------連番対応つけ


        densortnum(a) = siwake.densort


        ' flag 0 marks an entry that has not been numbered yet. It gets the next entry number and
        ' the next month sequence number, both kept as running maxima. For example, with
        ' maxsuisiwake at 41 and tukimax at 17, the entry becomes number 42 with sort 18.
        ' densortnum(a) is set again because densort has just changed, and flag 1 makes later
        ' calls for this slot keep these numbers.
        If siwake.flag = 0 Then
            kaidata.maxsuisiwake = kaidata.maxsuisiwake + 1

            siwake.denno = kaidata.maxsuisiwake

            tukimax = tukimax + 1                    '月連番を最大値に

            siwake.densort = tukimax
            densortnum(a) = siwake.densort

            siwake.flag = 1                       'FLAGを立てる
            siwake.denshurui = 0
        End If
        ' Year and month come from the form's Nen and Tuki; only the day is passed in.
        siwake.nen = Nen
        siwake.tuki = Tuki
        siwake.hi = hi
        ' When both amounts are zero, the layout is the same as for a debit amount: suikamoku goes
        ' on the debit side and senkarikamoku on the credit side, and both amounts are set to
        ' karikin, which is 0.
        If karikin = 0 And kasikin = 0 Then
            siwake.karicode = suikamoku.kamokucode
            siwake.karicodeno = suikamoku.kamokuno
            siwake.karimei = suikamoku.kamokumei


            siwake.karishouhino = suikamoku.shouhino
            siwake.karishouhimei = suikamoku.shouhimei
            siwake.karihojo = suikamoku.hojo
            siwake.karihojono = suikamoku.hojono
            siwake.karikingaku = karikin
            '-----------貸方
            siwake.kasicode = senkarikamoku.kamokucode
            siwake.kasicodeno = senkarikamoku.kamokuno
            siwake.kasimei = senkarikamoku.kamokumei
            siwake.kasishouhino = senkarikamoku.shouhino
            siwake.kasishouhimei = senkarikamoku.shouhimei
            siwake.kasihojo = senkarikamoku.hojo
            siwake.kasihojono = senkarikamoku.hojono
            siwake.kasikingaku = karikin
        End If


        ' A positive debit amount puts suikamoku on the debit side and senkarikamoku on the credit
        ' side with the same amount on both. For example, karikin=5000 gives a 5000 debit and a
        ' 5000 credit.
        If karikin >= 1 Then
            siwake.karicode = suikamoku.kamokucode
            siwake.karicodeno = suikamoku.kamokuno
            siwake.karimei = suikamoku.kamokumei
            siwake.karishouhino = suikamoku.shouhino
            siwake.karishouhimei = suikamoku.shouhimei
            siwake.karihojo = suikamoku.hojo
            siwake.karihojono = suikamoku.hojono
            siwake.karikingaku = karikin
            '-----------貸方
            siwake.kasicode = senkarikamoku.kamokucode
            siwake.kasicodeno = senkarikamoku.kamokuno
            siwake.kasimei = senkarikamoku.kamokumei
            siwake.kasishouhino = senkarikamoku.shouhino
            siwake.kasishouhimei = senkarikamoku.shouhimei
            siwake.kasihojo = senkarikamoku.hojo
            siwake.kasihojono = senkarikamoku.hojono
            siwake.kasikingaku = karikin
        End If

        ' A positive credit amount swaps the sides: senkarikamoku becomes the debit account and
        ' suikamoku the credit account, both carrying kasikin. This block runs last, so it wins
        ' when both amounts are positive. A negative amount matches none of the three blocks, and
        ' the accounts and amounts loaded from the table stay as they were.
        If kasikin >= 1 Then
            '------借方
            siwake.karicode = senkarikamoku.kamokucode
            siwake.karicodeno = senkarikamoku.kamokuno
            siwake.karimei = senkarikamoku.kamokumei
            siwake.karishouhino = senkarikamoku.shouhino
            siwake.karishouhimei = senkarikamoku.shouhimei
            siwake.karihojo = senkarikamoku.hojo
            siwake.karihojono = senkarikamoku.hojono
            siwake.karikingaku = kasikin
            '-----------貸方

            siwake.kasicode = suikamoku.kamokucode
            siwake.kasicodeno = suikamoku.kamokuno
            siwake.kasimei = suikamoku.kamokumei
            siwake.kasishouhino = suikamoku.shouhino
            siwake.kasishouhimei = suikamoku.shouhimei
            siwake.kasihojo = suikamoku.hojo
            siwake.kasihojono = suikamoku.hojono
            siwake.kasikingaku = kasikin
        End If

        siwake.dummydata1 = 0

        ' Stores the updated copy back into slot a. The two routines below are called only after
        ' this store, so they run once the record and its numbering are in place.
        hyousiwake(a) = siwake                'メモリーへ戻す

        Call datanyusen(3, 0)                          'シート入線
        Call siwakenyusen(2, 0)

    End Sub
End Class
