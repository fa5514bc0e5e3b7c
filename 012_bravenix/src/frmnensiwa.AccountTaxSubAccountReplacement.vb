' Rewrites the debit and credit rows of a six-row journal entry grid on this form. okikaekamoku
' handles the account code and name boxes, okikaeshou the tax code and name, and okikaehojo the
' sub-account name and number. Each method takes the same three integers: a picks the side (1
' debit, 2 credit), b picks the action, and c picks the row from 1 to 6, and a value of a or b
' that no Case handles changes nothing. The values written come from shared state read as it
' stands: shouhibangou and shouhimei for tax, DataTeigi.AuxiliaryBuffer and the hyouhojo table for
' sub-accounts, and DataTeigi.senkarikamoku or senkasikamoku for account names, so callers must
' load that state first. Clearing a whole row (b = 9) takes all three methods, since okikaekamoku
' leaves the tax name and sub-account name boxes alone.
Partial Public Class frmnensiwa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes or clears the tax pair of one row: the code box (karishouN or kasishouN) and the name
    ''' box (karishoumeiN or kasishoumeiN). For b = 1 the text comes from the form fields
    ''' shouhibangou and shouhimei, which this method never sets, so the caller must fill them
    ''' before the call. A c outside 1 to 6 matches no Case and leaves the grid untouched.
    ''' </summary>
    Private Sub okikaeshou(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
'小計を書き込む

        Dim h As String = ""
        h = Mid(shouhimei, 1, 3)

        Select Case a
            ' Debit side. Only b = 1 (copy in) and b = 9 (blank out) do anything; any other b
            ' leaves both boxes of the row as they were.
            Case 1  '借方
                Select Case b
                    Case 1  'F6
                        Select Case c
                            Case 1
                                ' Example: okikaeshou(1, 1, 3) puts shouhibangou into karishou3
                                ' and shouhimei into karishoumei3, so the code and its name always
                                ' land in the same row together.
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
                    ' Blanks both the code and name of the chosen row. shouhibangou and shouhimei
                    ' themselves are not reset, so a later b = 1 call would write the last values
                    ' again.
                    Case 9  'del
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

            ' Credit side, built the same way as the debit branch but writing the kasishou and
            ' kasishoumei boxes.
            Case 2  '貸方
                Select Case b
                    Case 1  'F6
                        Select Case c
                            Case 1
                                kasishou1.Text = shouhibangou
                                kasishoumei1.Text = shouhimei
                            Case 2
                                kasishou2.Text = shouhibangou
                                kasishoumei2.Text = shouhimei
                            Case 3
                                kasishou3.Text = shouhibangou
                                kasishoumei3.Text = shouhimei
                            Case 4
                                kasishou4.Text = shouhibangou
                                kasishoumei4.Text = shouhimei
                            Case 5
                                kasishou5.Text = shouhibangou
                                kasishoumei5.Text = shouhimei
                            Case 6
                                kasishou6.Text = shouhibangou
                                kasishoumei6.Text = shouhimei
                        End Select
                    ' Clears the credit tax code and name for row c, mirroring the debit b = 9
                    ' case.
                    Case 9
                        Select Case c
                            Case 1
                                kasishou1.Text = ""
                                kasishoumei1.Text = ""
                            Case 2
                                kasishou2.Text = ""
                                kasishoumei2.Text = ""
                            Case 3
                                kasishou3.Text = ""
                                kasishoumei3.Text = ""
                            Case 4
                                kasishou4.Text = ""
                                kasishoumei4.Text = ""
                            Case 5
                                kasishou5.Text = ""
                                kasishoumei5.Text = ""
                            Case 6
                                kasishou6.Text = ""
                                kasishoumei6.Text = ""
                        End Select
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Sets the sub-account pair of one row: the name box (karihojomeiN or kasihojomeiN) and the
    ''' number box (karihojoN or kasihojoN). b = 1 looks the sub-account up for the current entry, b
    ''' = 2 copies AuxiliaryBuffer as it is, b = 3 and b = 4 copy a number down from the row above,
    ''' and b = 9 clears the row. With b = 1 the lookup and buffer change happen even when c is
    ''' outside 1 to 6; only the final write is skipped.
    ''' </summary>
    Private Sub okikaehojo(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
'補助の書き換え

        Select Case a
            ' Debit branch. It also holds b = 4, which writes credit boxes, because the credit
            ' branch below has no b = 3 or b = 4 case.
            Case 1  '借方
                Select Case b
                    Case 1  'F6補助一覧
                        ' hojonyusen runs before datashoki and the scan, so whatever it leaves in
                        ' hyouhojo and hojomax is what the loop below searches. The account it is
                        ' given is the entry's debit code siwake.karicode.
                        Call hojonyusen(1, DataTeigi.siwake.karicode, 0)
                        Dim i As Integer
                        ' The scan covers entries 1 to hojomax and stops at the first hojono equal
                        ' to karihojono. AuxiliaryBuffer is emptied first, so when no entry matches
                        ' (a sub-account deleted in tourokunyu) the row shows no sub-account.
                        DataTeigi.datashoki(2)
                        ' With hojomax = 0 the loop body never runs and the buffer stays as
                        ' datashoki(2) left it. Example: hojomax = 5 and hyouhojo(3).hojono =
                        ' karihojono copies entry 3 and skips entries 4 and 5.
                        For i = 1 To DataTeigi.hojomax
                            If DataTeigi.hyouhojo(i).hojono = DataTeigi.siwake.karihojono Then
                                DataTeigi.AuxiliaryBuffer = DataTeigi.hyouhojo(i)
                                Exit For
                            End If
                        Next
                        Select Case c
                            Case 1
                                ' The number box receives sortno, not hojono. The match is made on
                                ' hojono, but the row displays the sort number of the matching
                                ' entry.
                                karihojomei1.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                karihojo1.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 2
                                karihojomei2.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                karihojo2.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 3
                                karihojomei3.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                karihojo3.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 4
                                karihojomei4.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                karihojo4.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 5
                                karihojomei5.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                karihojo5.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 6
                                karihojomei6.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                karihojo6.Text = DataTeigi.AuxiliaryBuffer.sortno
                        End Select

                    ' No lookup happens here. The row is filled from AuxiliaryBuffer as it stands, so
                    ' the caller must have set it beforehand.
                    Case 2
                        Select Case c
                            Case 1
                                ' Example: okikaehojo(1, 2, 1) writes the buffer's hyouhomei into
                                ' karihojomei1 and its sortno into karihojo1, exactly as the b = 1
                                ' case does after its lookup.
                                karihojomei1.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                karihojo1.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 2
                                karihojomei2.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                karihojo2.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 3
                                karihojomei3.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                karihojo3.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 4
                                karihojomei4.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                karihojo4.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 5
                                karihojomei5.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                karihojo5.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 6
                                karihojomei6.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                karihojo6.Text = DataTeigi.AuxiliaryBuffer.sortno
                        End Select
                    ' Copies the debit sub-account number from row c - 1 into row c. Only the
                    ' number box moves; the name box of row c keeps its old text. c = 1 has no row
                    ' above, so it matches no Case.
                    Case 3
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
                    ' Although this sits in the debit branch, it copies the credit sub-account
                    ' number from row c - 1 into row c. Callers wanting that copy must therefore
                    ' pass a = 1, because a = 2 with b = 4 does nothing.
                    Case 4
                        Select Case c
                            Case 2
                                kasihojo2.Text = kasihojo1.Text
                            Case 3
                                kasihojo3.Text = kasihojo2.Text
                            Case 4
                                kasihojo4.Text = kasihojo3.Text
                            Case 5
                                kasihojo5.Text = kasihojo4.Text
                            Case 6
                                kasihojo6.Text = kasihojo5.Text
                        End Select
                    ' Blanks the debit sub-account number and name of row c. AuxiliaryBuffer is
                    ' left untouched.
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

            ' Credit branch. Only b = 1, 2 and 9 are handled here; the downward copy of credit
            ' numbers lives under a = 1, b = 4.
            Case 2  '貸方
                Select Case b
                    Case 1
                        ' Same sequence as the debit lookup: load with the credit code
                        ' siwake.kasicode, empty the buffer, then search for kasihojono.
                        Call hojonyusen(1, DataTeigi.siwake.kasicode, 0)
                        Dim i As Integer
                        DataTeigi.datashoki(2)
                        ' As on the debit side, a miss or hojomax = 0 leaves the buffer emptied by
                        ' datashoki(2), so the row is written blank rather than keeping its old
                        ' sub-account.
                        For i = 1 To DataTeigi.hojomax
                            If DataTeigi.hyouhojo(i).hojono = DataTeigi.siwake.kasihojono Then
                                DataTeigi.AuxiliaryBuffer = DataTeigi.hyouhojo(i)
                                Exit For
                            End If
                        Next
                        Select Case c
                            Case 1
                                kasihojomei1.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                ' kasihojoN shows sortno, while the match above was made on
                                ' hojono.
                                kasihojo1.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 2
                                kasihojomei2.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                kasihojo2.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 3
                                kasihojomei3.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                kasihojo3.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 4
                                kasihojomei4.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                kasihojo4.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 5
                                kasihojomei5.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                kasihojo5.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 6
                                kasihojomei6.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                kasihojo6.Text = DataTeigi.AuxiliaryBuffer.sortno
                        End Select
                    ' As on the debit side, the row is filled straight from AuxiliaryBuffer with no
                    ' lookup.
                    Case 2
                        Select Case c
                            Case 1
                                kasihojomei1.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                kasihojo1.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 2
                                kasihojomei2.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                kasihojo2.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 3
                                kasihojomei3.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                kasihojo3.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 4
                                kasihojomei4.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                kasihojo4.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 5
                                kasihojomei5.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                kasihojo5.Text = DataTeigi.AuxiliaryBuffer.sortno
                            Case 6
                                kasihojomei6.Text = DataTeigi.AuxiliaryBuffer.hyouhomei
                                kasihojo6.Text = DataTeigi.AuxiliaryBuffer.sortno
                        End Select

                    ' Clears the credit sub-account number and name of row c; nothing else in the
                    ' row changes.
                    Case 9

                        Select Case c
                            Case 1
                                kasihojo1.Text = ""
                                kasihojomei1.Text = ""
                            Case 2
                                kasihojo2.Text = ""
                                kasihojomei2.Text = ""
                            Case 3
                                kasihojo3.Text = ""
                                kasihojomei3.Text = ""
                            Case 4
                                kasihojo4.Text = ""
                                kasihojomei4.Text = ""
                            Case 5
                                kasihojo5.Text = ""
                                kasihojomei5.Text = ""
                            Case 6
                                kasihojo6.Text = ""
                                kasihojomei6.Text = ""
                        End Select
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Handles the account code and name boxes (karikamokuN or kasikamokuN, and karikamomeiN or
    ''' kasikamomeiN) of one row. b = 0 saves the row's code into DataTeigi.kamokuhenmae without
    ''' touching the grid. b = 1 copies the code from the row above, b = 2 writes the account name,
    ''' and b = 9 clears the row's codes. Any other b, or a c outside 1 to 6, changes nothing.
    ''' </summary>
    Private Sub okikaekamoku(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        'okikaekamoku(kbn, sentakukey, tbl)でコールされる　科目を交換する
        'kbn 1=借方　2=貸方
        'b 改行だけのとき 0 改行のあとF5 改行後   1 放置　2 F6 3 4 4 5 6 7 8 改行後Delete cursorT(テーブル)

        Select Case a
            Case 1


                Select Case b
                    ' Val reads the leading number of the box, so "512" gives 512, "12a" gives 12
                    ' and an empty box gives 0. Saving the code here is what lets a later step put
                    ' back the code the row had before editing.
                    Case 0  '行の左から右へジャンプ　フォーカス入手 元に戻す用

                        Select Case c
                            Case 1
                                DataTeigi.kamokuhenmae = Val(karikamoku1.Text)
                            Case 2
                                DataTeigi.kamokuhenmae = Val(karikamoku2.Text)
                            Case 3
                                DataTeigi.kamokuhenmae = Val(karikamoku3.Text)
                            Case 4
                                DataTeigi.kamokuhenmae = Val(karikamoku4.Text)
                            Case 5
                                DataTeigi.kamokuhenmae = Val(karikamoku5.Text)
                            Case 6
                                DataTeigi.kamokuhenmae = Val(karikamoku6.Text)
                            ' For any other c, kamokuhenmae keeps whatever value an earlier call
                            ' stored.
                            Case Else

                        End Select

                        Exit Sub
                    ' Example: c = 4 copies the text of karikamoku3 into karikamoku4. Only the
                    ' code is copied; the row's account name stays as it was until a b = 2 call. c
                    ' = 1 has no row above and matches only Case Else.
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
                            Case Else

                        End Select

                        Exit Sub
                    ' Writes only the name; the code box is not changed here. The name comes from
                    ' DataTeigi.senkarikamoku as it stands, so the selected account must be loaded
                    ' into it before the call.
                    Case 2
                        Select Case c
                            Case 1
                                karikamomei1.Text = DataTeigi.senkarikamoku.hyoukamomei
                            Case 2
                                karikamomei2.Text = DataTeigi.senkarikamoku.hyoukamomei
                            Case 3
                                karikamomei3.Text = DataTeigi.senkarikamoku.hyoukamomei
                            Case 4
                                karikamomei4.Text = DataTeigi.senkarikamoku.hyoukamomei
                            Case 5
                                karikamomei5.Text = DataTeigi.senkarikamoku.hyoukamomei
                            Case 6
                                karikamomei6.Text = DataTeigi.senkarikamoku.hyoukamomei
                            Case Else

                        End Select

                    ' Clears the account code, account name, tax code and sub-account number of
                    ' row c. karishoumeiN and karihojomeiN stay filled; okikaeshou and okikaehojo
                    ' with b = 9 blank those.
                    Case 9
                        '科目行が削除されたとき表を書き直す
                        Select Case c

                            Case 1
                                karikamoku1.Text = ""
                                karikamomei1.Text = ""
                                karishou1.Text = ""
                                karihojo1.Text = ""

                            Case 2
                                karikamoku2.Text = ""
                                karikamomei2.Text = ""
                                karishou2.Text = ""
                                karihojo2.Text = ""

                            Case 3
                                karikamoku3.Text = ""
                                karikamomei3.Text = ""
                                karishou3.Text = ""
                                karihojo3.Text = ""

                            Case 4
                                karikamoku4.Text = ""
                                karikamomei4.Text = ""
                                karishou4.Text = ""
                                karihojo4.Text = ""

                            Case 5
                                karikamoku5.Text = ""
                                karikamomei5.Text = ""
                                karishou5.Text = ""
                                karihojo5.Text = ""


                            Case 6
                                karikamoku6.Text = ""
                                karikamomei6.Text = ""
                                karishou6.Text = ""
                                karihojo6.Text = ""

                        End Select


                End Select

            ' Credit branch, the same four actions on the kasikamoku and kasikamomei boxes.
            Case 2  '貸方

                Select Case b
                    ' The credit save goes into the same DataTeigi.kamokuhenmae as the debit save.
                    ' Only the most recent b = 0 call, from either side, is kept.
                    Case 0  '行の左から右へジャンプ　フォーカス入手 元に戻す用

                        Select Case c
                            Case 1
                                DataTeigi.kamokuhenmae = Val(kasikamoku1.Text)
                            Case 2
                                DataTeigi.kamokuhenmae = Val(kasikamoku2.Text)
                            Case 3
                                DataTeigi.kamokuhenmae = Val(kasikamoku3.Text)
                            Case 4
                                DataTeigi.kamokuhenmae = Val(kasikamoku4.Text)
                            Case 5
                                DataTeigi.kamokuhenmae = Val(kasikamoku5.Text)
                            Case 6
                                DataTeigi.kamokuhenmae = Val(kasikamoku6.Text)
                            Case Else

                        End Select

                        Exit Sub
                    ' Copies the credit code from row c - 1 into row c; c = 1 and values above 6
                    ' do nothing.
                    Case 1
                        Select Case c

                            Case 2
                                kasikamoku2.Text = kasikamoku1.Text
                            Case 3
                                kasikamoku3.Text = kasikamoku2.Text
                            Case 4
                                kasikamoku4.Text = kasikamoku3.Text
                            Case 5
                                kasikamoku5.Text = kasikamoku4.Text
                            Case 6
                                kasikamoku6.Text = kasikamoku5.Text
                            Case Else

                        End Select

                        Exit Sub
                    ' Name only, taken from DataTeigi.senkasikamoku, which the caller must already
                    ' have set.
                    Case 2
                        Select Case c
                            Case 1
                                kasikamomei1.Text = DataTeigi.senkasikamoku.hyoukamomei
                            Case 2
                                kasikamomei2.Text = DataTeigi.senkasikamoku.hyoukamomei
                            Case 3
                                kasikamomei3.Text = DataTeigi.senkasikamoku.hyoukamomei
                            Case 4
                                kasikamomei4.Text = DataTeigi.senkasikamoku.hyoukamomei
                            Case 5
                                kasikamomei5.Text = DataTeigi.senkasikamoku.hyoukamomei
                            Case 6
                                kasikamomei6.Text = DataTeigi.senkasikamoku.hyoukamomei
                            Case Else

                        End Select

                    ' Blanks the credit account code and name along with kasishouN and kasihojoN.
                    ' The tax and sub-account name boxes are left for the other two methods.
                    Case 9

                        Select Case c
                            Case 1
                                kasikamoku1.Text = ""
                                kasikamomei1.Text = ""
                                kasishou1.Text = ""
                                kasihojo1.Text = ""

                            Case 2
                                kasikamoku2.Text = ""
                                kasikamomei2.Text = ""
                                kasishou2.Text = ""
                                kasihojo2.Text = ""

                            Case 3
                                kasikamoku3.Text = ""
                                kasikamomei3.Text = ""
                                kasishou3.Text = ""
                                kasihojo3.Text = ""

                            Case 4
                                kasikamoku4.Text = ""
                                kasikamomei4.Text = ""
                                kasishou4.Text = ""
                                kasihojo4.Text = ""

                            Case 5
                                kasikamoku5.Text = ""
                                kasikamomei5.Text = ""
                                kasishou5.Text = ""
                                kasihojo5.Text = ""

                            Case 6
                                kasikamoku6.Text = ""
                                kasikamomei6.Text = ""
                                kasishou6.Text = ""
                                kasihojo6.Text = ""

                        End Select
                End Select
        End Select

    End Sub

End Class
