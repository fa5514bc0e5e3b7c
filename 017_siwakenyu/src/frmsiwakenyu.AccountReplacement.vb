' Rewrites parts of the six journal-entry rows on this form: okikaehojo handles the sub-account
' fields and okikaekamoku handles the account fields. In both methods, the first argument picks
' the side (1 for the kari controls, 2 for the kasi controls), the second picks the action, and
' the third picks a row from 1 to 6. A row number outside that range leaves every control
' untouched. Values flow into a row's text boxes from the shared siwake record, the hyouhojo table
' and the AuxiliaryBuffer, senkarikamoku and senkasikamoku fields, or from the row above it.
' Action 9 is handled by a second Select after the first, which blanks that row's fields.
Partial Public Class frmsiwakenyu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills, copies or clears the sub-account code (sortno) and name (hyouhomei) of row c. b = 1
    ''' looks the entry up, b = 2 reuses whatever AuxiliaryBuffer holds, b = 3 and b = 4 copy the
    ''' code from the row above, and b = 9 clears the row. b = 5 to 8 and other values change
    ''' nothing. Example: okikaehojo(1, 1, 3) searches for siwake.karihojono and writes the match
    ''' into karihojomei3 and karihojo3.
    ''' </summary>
    Private Sub okikaehojo(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        Dim i As Integer
        Select Case a
            Case 1  '借方
                Select Case b
                    Case 1  '仕訳から
                        Call hojonyusen(1, siwake.karicode, 0)
                        ' The search runs from index 1 to hojomax, so slot 0 of hyouhojo is never
                        ' compared. It runs only after hojonyusen has been called with the debit
                        ' account code. AuxiliaryBuffer is emptied first.
                        datashoki(2)
                        ' If hojomax is 0 or less, the loop body never runs and AuxiliaryBuffer
                        ' keeps whatever state datashoki(2) left in it.
                        For i = 1 To hojomax
                            ' The match is on hojono, but the row displays sortno, so the number
                            ' shown in karihojoN is a different field from siwake.karihojono.
                            If hyouhojo(i).hojono = siwake.karihojono Then
                                AuxiliaryBuffer = hyouhojo(i)
                                ' The first match wins, so a duplicate hojono later in the table
                                ' is never reached. If no entry matches (a sub-account deleted in
                                ' tourokunyu), the row shows no sub-account.
                                Exit For
                            End If
                        Next
                        ' The lookup above runs before c is checked, so for a c outside 1 to 6
                        ' nothing is displayed but AuxiliaryBuffer still holds the found entry for
                        ' a later b = 2 call.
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
                    ' No search happens here; the row receives whatever AuxiliaryBuffer last held.
                    ' Both sides write that same buffer, so a credit-side lookup replaces a
                    ' debit-side one before it is copied.
                    Case 2  'コピー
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
                    ' Only the code box is copied, from row c - 1 to row c, and the name box
                    ' karihojomeiN keeps its old text. c = 1 has no row above and does nothing.
                    ' Example: c = 4 sets karihojo4 to karihojo3's text.
                    Case 3  '一行下コピー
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
                    ' Copies the credit-side kasihojo code from row c - 1 even though it sits
                    ' under a = 1. The a = 2 branch has no b = 4 case, so this is the only path
                    ' that copies credit sub-account codes; names are not copied.
                    Case 4  '一行下コピー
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
                    ' Values 5 to 8 and 9 do nothing in this first Select; 9 is acted on by the
                    ' Select that follows.
                    Case 5 To 8     '科目、合計金額、消費税、中書、等で補助科目がかわったとき
                    Case 9  '修正
                    Case Else
                End Select
                ' Runs after the first Select for every b, but only b = 9 matches, blanking both
                ' the code and the name of row c.
                Select Case b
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

            ' Mirrors the debit branch on the kasi controls, looking up with siwake.kasicode and
            ' siwake.kasihojono and writing into the same AuxiliaryBuffer.
            Case 2  '貸方
                Select Case b
                    Case 1  '仕訳から
                        Call hojonyusen(1, siwake.kasicode, 0)
                        datashoki(2)
                        For i = 1 To hojomax
                            ' As on the debit side, the first matching hojono wins and index 0 is
                            ' not searched.
                            If hyouhojo(i).hojono = siwake.kasihojono Then
                                AuxiliaryBuffer = hyouhojo(i)
                                Exit For
                            End If
                        Next
                        Select Case c
                            Case 1
                                kasihojomei1.Text = AuxiliaryBuffer.hyouhomei
                                kasihojo1.Text = AuxiliaryBuffer.sortno
                            Case 2
                                kasihojomei2.Text = AuxiliaryBuffer.hyouhomei
                                kasihojo2.Text = AuxiliaryBuffer.sortno
                            Case 3
                                kasihojomei3.Text = AuxiliaryBuffer.hyouhomei
                                kasihojo3.Text = AuxiliaryBuffer.sortno
                            Case 4
                                kasihojomei4.Text = AuxiliaryBuffer.hyouhomei
                                kasihojo4.Text = AuxiliaryBuffer.sortno
                            Case 5
                                kasihojomei5.Text = AuxiliaryBuffer.hyouhomei
                                kasihojo5.Text = AuxiliaryBuffer.sortno
                            Case 6
                                kasihojomei6.Text = AuxiliaryBuffer.hyouhomei
                                kasihojo6.Text = AuxiliaryBuffer.sortno
                        End Select

                    ' Like the debit copy, this reads the shared AuxiliaryBuffer without
                    ' searching, so its content depends on the last lookup on either side.
                    Case 2  'コピー
                        Select Case c
                            Case 1
                                kasihojomei1.Text = AuxiliaryBuffer.hyouhomei
                                kasihojo1.Text = AuxiliaryBuffer.sortno
                            Case 2
                                kasihojomei2.Text = AuxiliaryBuffer.hyouhomei
                                kasihojo2.Text = AuxiliaryBuffer.sortno
                            Case 3
                                kasihojomei3.Text = AuxiliaryBuffer.hyouhomei
                                kasihojo3.Text = AuxiliaryBuffer.sortno
                            Case 4
                                kasihojomei4.Text = AuxiliaryBuffer.hyouhomei
                                kasihojo4.Text = AuxiliaryBuffer.sortno
                            Case 5
                                kasihojomei5.Text = AuxiliaryBuffer.hyouhomei
                                kasihojo5.Text = AuxiliaryBuffer.sortno
                            Case 6
                                kasihojomei6.Text = AuxiliaryBuffer.hyouhomei
                                kasihojo6.Text = AuxiliaryBuffer.sortno
                        End Select

                    ' b = 9 and every other unlisted value fall through here; the clearing for 9
                    ' is done in the Select below.
                    Case 9  '修正

                    Case Else

                End Select

                ' Blanks kasihojoN and kasihojomeiN of row c when b = 9.
                Select Case b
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
    ''' Handles the account side of row c. b = 0 records the current code as a number in
    ''' kamokuhenmae, b = 1 copies the code text from the row above, b = 2 sets the displayed name
    ''' from the selected account record, and b = 9 clears the row. Other values, including 3 to 8,
    ''' change nothing.
    ''' </summary>
    Private Sub okikaekamoku(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)

        Select Case a
            Case 1  '借方
                Select Case b
                    Case 0  '科目から
                        Select Case c
                            Case 1
                                ' Val reads leading digits and stops at the first character it
                                ' cannot parse, so "105" gives 105, "105A" gives 105 and an empty
                                ' box gives 0. The value stays in kamokuhenmae after the call;
                                ' this method never reads it back.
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

                    ' Copies only the code text from row c - 1. The name karikamomeiN, the shou
                    ' box and the sub-account boxes of row c keep their old values, and c = 1 does
                    ' nothing.
                    Case 1  'コピー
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
                    ' Only the name box is set, from senkarikamoku.hyoukamomei; the code box
                    ' karikamokuN is not written here.
                    Case 2  ''コード、マウスから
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

                    ' 9 does nothing in this Select; the row is cleared by the next one.
                    Case 9  '修正

                    Case 3 To 8     '科目、合計金額、消費税、中書、等で補助科目がかわったとき
                End Select
                Select Case b
                    Case 9
                        ' Clears the code, name, shou and sub-account code of row c, but not
                        ' karihojomeiN; okikaehojo(1, 9, c) is what blanks that name box.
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

            ' Mirrors the debit branch with the kasi controls and senkasikamoku; b = 3 to 8 falls
            ' into Case Else and does nothing.
            Case 2  '貸方
                Select Case b
                    Case 0  '科目から
                        Select Case c
                            Case 1
                                ' Same Val parsing as the debit side. Both sides write the one
                                ' kamokuhenmae field, so a credit call replaces a value recorded
                                ' from a debit row.
                                kamokuhenmae = Val(kasikamoku1.Text)
                            Case 2
                                kamokuhenmae = Val(kasikamoku2.Text)
                            Case 3
                                kamokuhenmae = Val(kasikamoku3.Text)
                            Case 4
                                kamokuhenmae = Val(kasikamoku4.Text)
                            Case 5
                                kamokuhenmae = Val(kasikamoku5.Text)
                            Case 6
                                kamokuhenmae = Val(kasikamoku6.Text)
                        End Select

                    ' Copies the kasikamokuN code text from row c - 1 only; names, shou and
                    ' sub-account boxes are left as they were, and c = 1 does nothing.
                    Case 1  'コピー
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
                        End Select
                    ' Sets only the name box, from senkasikamoku.hyoukamomei, leaving kasikamokuN
                    ' unchanged.
                    Case 2  ''コード、マウスから
                        Select Case c
                            Case 1
                                kasikamomei1.Text = senkasikamoku.hyoukamomei
                            Case 2
                                kasikamomei2.Text = senkasikamoku.hyoukamomei
                            Case 3
                                kasikamomei3.Text = senkasikamoku.hyoukamomei
                            Case 4
                                kasikamomei4.Text = senkasikamoku.hyoukamomei
                            Case 5
                                kasikamomei5.Text = senkasikamoku.hyoukamomei
                            Case 6
                                kasikamomei6.Text = senkasikamoku.hyoukamomei
                        End Select

                    Case 9  '修正

                    Case Else

                End Select
                Select Case b
                    Case 9
                        ' Same clear as the debit side: kasihojomeiN is not blanked here, and
                        ' okikaehojo(2, 9, c) clears it.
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
