Partial Public Class frmnensiwa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up, draws, clears and shifts the six entry rows. The action is chosen by a and the row
    ''' by b. hyousiwake(i) holds the record behind row i and densortnum(i) holds its sort number.
    ''' Each row's controls are separate fields numbered 1 to 6, so every action repeats one block
    ''' per row, and a change to one row's block must be copied to the other five. A value of a with
    ''' no Case here does nothing.
    ''' </summary>
    Private Sub dataokikae(ByVal a As Integer, ByVal b As Integer)
        ' i is the row number in the single-row modes and the loop counter in modes 0, 6, 7 and
        ' 10. It is a local, so each nested call from modes 0, 6 and 7 gets its own i, and those
        ' calls cannot move the caller's loop counter.
        Dim i As Integer
        ' Modes 0, 6 and 7 call back into this method with mode 99, 8 or 11, and none of those
        ' three calls back again, so nesting is at most one level deep. Only modes 5, 8, 9, 11 and
        ' 99 use b. Mode 7 copies b into i, but its loop overwrites i at once.
        Select Case a '擬似再帰
            ' Clears the controls of all six rows and zeroes every sort number. The stored records
            ' in hyousiwake are kept; modes 10 and 11 reset those.
            Case 0
                ' densortnum(0) is outside this loop and keeps its value. Mode 9 reads it as the
                ' number before row 1. Example: with densortnum(0) = 4, a later mode 9 for row 1
                ' gives 5, while mode 9 for row 2 gives 0 + 1 = 1.
                For i = 1 To 6
                    densortnum(i) = 0 'データナンバーは完全に消去
                    ' Mode 99 neither reads nor writes densortnum, so the zeroing above and this
                    ' clear could run in either order. Each row's two dummy sub-account numbers
                    ' are also reset by this call.
                    dataokikae(99, i) 'クリア
                Next i
            ' Clears only row b's controls and its two per-row dummy sub-account numbers.
            ' hyousiwake(b) and densortnum(b) keep their values. A b outside 1 to 6 changes
            ' nothing.
            Case 99 '初期化
                i = b
                ' i is used both to pick the control block and to index the dummy arrays, so the
                ' array slot reset always belongs to the row whose controls are cleared.
                Select Case i
                    ' Row 1's controls are blanked only here and in mode 9. Mode 6 never redraws
                    ' row 1, so after a downward shift row 1 keeps showing its old entry until one
                    ' of these modes runs.
                    Case 1
                        ' Setting Text raises a control's TextChanged event when the value
                        ' actually changes, so any handlers on these fields run during the clear.
                        tukinyu1.Text = ""
                        hinyu1.Text = ""
                        karikamoku1.Text = ""
                        karihojo1.Text = ""
                        ' Within this method the dummy sub-account arrays are set only in modes 99
                        ' and 9, and only to 0. Modes 5 and 8 do not set them directly.
                        dummykarihojono(i) = 0
                        karikamomei1.Text = ""
                        karishou1.Text = ""
                        karishoumei1.Text = ""
                        ' The sub-account name is blanked here with the other fields. In modes 5
                        ' and 8 this box is left to okikaehojo when the sub-account number is 1 or
                        ' more.
                        karihojomei1.Text = ""
                        ' The credit side mirrors the debit side field for field, with kasi in
                        ' place of kari, including the reset of dummykasihojono for the same row.
                        kasikamoku1.Text = ""
                        kasihojo1.Text = ""
                        dummykasihojono(i) = 0
                        kasikamomei1.Text = ""
                        kasishou1.Text = ""
                        kasishoumei1.Text = ""
                        kasihojomei1.Text = ""
                        ' Amounts, counterpart and description boxes are set to empty strings. A
                        ' cleared record drawn by mode 5 or 8 would instead show "0" amounts and
                        ' padded spaces, so a blank row and a drawn empty record look different.
                        karikingaku1.Text = ""
                        kasikingaku1.Text = ""
                        aitesakiban1.Text = ""
                        aitesakimei1.Text = ""
                        tekiyouban1.Text = ""
                        tekiyoumei1.Text = ""
                    ' Rows 2 to 6 repeat row 1's block on their own controls. The dummy arrays are
                    ' still indexed by i, which equals the row number in each Case.
                    Case 2
                        tukinyu2.Text = ""
                        hinyu2.Text = ""
                        karikamoku2.Text = ""
                        karihojo2.Text = ""
                        dummykarihojono(i) = 0
                        karikamomei2.Text = ""
                        karishou2.Text = ""
                        karishoumei2.Text = ""
                        karihojomei2.Text = ""
                        kasikamoku2.Text = ""
                        kasihojo2.Text = ""
                        dummykasihojono(i) = 0
                        kasikamomei2.Text = ""
                        kasishou2.Text = ""
                        kasishoumei2.Text = ""
                        kasihojomei2.Text = ""
                        karikingaku2.Text = ""
                        kasikingaku2.Text = ""
                        aitesakiban2.Text = ""
                        aitesakimei2.Text = ""
                        tekiyouban2.Text = ""
                        tekiyoumei2.Text = ""
                    ' Row 3's block, with the same fields in the same order as row 1.
                    Case 3
                        tukinyu3.Text = ""
                        hinyu3.Text = ""
                        karikamoku3.Text = ""
                        karihojo3.Text = ""
                        dummykarihojono(i) = 0
                        karikamomei3.Text = ""
                        karishou3.Text = ""
                        karishoumei3.Text = ""
                        karihojomei3.Text = ""
                        kasikamoku3.Text = ""
                        kasihojo3.Text = ""
                        dummykasihojono(i) = 0
                        kasikamomei3.Text = ""
                        kasishou3.Text = ""
                        kasishoumei3.Text = ""
                        kasihojomei3.Text = ""
                        karikingaku3.Text = ""
                        kasikingaku3.Text = ""
                        aitesakiban3.Text = ""
                        aitesakimei3.Text = ""
                        tekiyouban3.Text = ""
                        tekiyoumei3.Text = ""
                    ' Row 4's block, with the same fields in the same order as row 1.
                    Case 4
                        tukinyu4.Text = ""
                        hinyu4.Text = ""
                        karikamoku4.Text = ""
                        karihojo4.Text = ""
                        dummykarihojono(i) = 0
                        karikamomei4.Text = ""
                        karishou4.Text = ""
                        karishoumei4.Text = ""
                        karihojomei4.Text = ""
                        kasikamoku4.Text = ""
                        kasihojo4.Text = ""
                        dummykasihojono(i) = 0
                        kasikamomei4.Text = ""
                        kasishou4.Text = ""
                        kasishoumei4.Text = ""
                        kasihojomei4.Text = ""
                        karikingaku4.Text = ""
                        kasikingaku4.Text = ""
                        aitesakiban4.Text = ""
                        aitesakimei4.Text = ""
                        tekiyouban4.Text = ""
                        tekiyoumei4.Text = ""
                    ' Row 5's block, with the same fields in the same order as row 1.
                    Case 5
                        tukinyu5.Text = ""
                        hinyu5.Text = ""
                        karikamoku5.Text = ""
                        karihojo5.Text = ""
                        dummykarihojono(i) = 0
                        karikamomei5.Text = ""
                        karishou5.Text = ""
                        karishoumei5.Text = ""
                        karihojomei5.Text = ""
                        kasikamoku5.Text = ""
                        kasihojo5.Text = ""
                        dummykasihojono(i) = 0
                        kasikamomei5.Text = ""
                        kasishou5.Text = ""
                        kasishoumei5.Text = ""
                        kasihojomei5.Text = ""
                        karikingaku5.Text = ""
                        kasikingaku5.Text = ""
                        aitesakiban5.Text = ""
                        aitesakimei5.Text = ""
                        tekiyouban5.Text = ""
                        tekiyoumei5.Text = ""
                    ' Row 6's block. It is the last row, so a b above 6 falls through the Select
                    ' and clears nothing.
                    Case 6
                        tukinyu6.Text = ""
                        hinyu6.Text = ""
                        karikamoku6.Text = ""
                        karihojo6.Text = ""
                        dummykarihojono(i) = 0
                        karikamomei6.Text = ""
                        karishou6.Text = ""
                        karishoumei6.Text = ""
                        karihojomei6.Text = ""
                        kasikamoku6.Text = ""
                        kasihojo6.Text = ""
                        dummykasihojono(i) = 0
                        kasikamomei6.Text = ""
                        kasishou6.Text = ""
                        kasishoumei6.Text = ""
                        kasihojomei6.Text = ""
                        karikingaku6.Text = ""
                        kasikingaku6.Text = ""
                        aitesakiban6.Text = ""
                        aitesakimei6.Text = ""
                        tekiyouban6.Text = ""
                        tekiyoumei6.Text = ""
                End Select
            ' Mode 1 resets the shared siwake buffer so a caller can fill it before passing it to
            ' mode 5, 8 or 9. siwake.tuki is not among the fields reset, so it keeps its previous
            ' value, and mode 5 or 8 would still draw it into the row's tukinyu box.
            Case 1 'siwakeのクリア
                ' Numbers go to 0, and text fields are filled with spaces to a fixed width rather
                ' than emptied. The widths 20, 24, 32 and 7 match those used in modes 10 and 11,
                ' so a width change must be made in all three places.
                siwake.flag = 0
                ' denno, denshurui and denbangou are never drawn by modes 5 and 8. They live only
                ' in the stored record and travel with it through shifts.
                siwake.denno = 0
                siwake.denshurui = 0
                siwake.denbangou = 0
                ' densort is the value modes 5 and 8 copy into densortnum. A row stored from this
                ' buffer without a densort set by the caller gets sort number 0.
                siwake.densort = 0
                siwake.hi = 0
                siwake.karicode = 0
                siwake.karicodeno = 0
                ' Space(n) returns a string of n space characters. The padded fields drawn by
                ' modes 5 and 8, such as the tax names, aitesaki and tekiyou, therefore show as
                ' runs of spaces rather than as empty boxes.
                siwake.karimei = Space(20)
                siwake.karishouhino = 0
                siwake.karishouhimei = Space(20)
                siwake.karihojo = 0
                siwake.karihojono = 0
                ' Amounts reset to 0 are drawn as "0" through the same implicit conversion as hi.
                siwake.karikingaku = 0
                siwake.kasicode = 0
                siwake.kasicodeno = 0
                siwake.kasimei = Space(20)
                siwake.kasishouhino = 0
                siwake.kasishouhimei = Space(20)
                siwake.kasihojo = 0
                siwake.kasihojono = 0
                siwake.kasikingaku = 0
                siwake.aitesakino = 0
                ' The width 24 here equals dummyaitesaki.mei in mode 3, and siwake.tekiyou at 32
                ' equals DescriptionBuffer.mei in mode 4.
                siwake.aitesaki = Space(24)
                ' tekiyouno is reset alongside tekiyou, so a drawn cleared record shows "0" in the
                ' number box beside a name of 32 spaces.
                siwake.tekiyouno = 0
                siwake.tekiyou = Space(32)
                ' dummydata1 and denban are reset here but are not drawn by modes 5 or 8.
                siwake.dummydata1 = Space(7)
                siwake.denban = 0
            ' AuxiliaryBuffer is not read anywhere else in this method, so resetting it has no
            ' effect on the rows, on siwake or on densortnum.
            Case 2 'AuxiliaryBufferのクリア
                AuxiliaryBuffer.kakunin = 0
                ' hojono and hojo are both reset. Mode 3 has aitesakino in their place, and mode 4
                ' has DescriptionNumber.
                AuxiliaryBuffer.hojono = 0
                AuxiliaryBuffer.hojo = 0
                AuxiliaryBuffer.kamokuno = 0
                AuxiliaryBuffer.kamokucode = 0
                ' Mode 3 uses the same widths for senkana and mei. Mode 4 differs only in making
                ' mei 32 wide.
                AuxiliaryBuffer.senkana = Space(1)
                AuxiliaryBuffer.mei = Space(24)
            ' dummyaitesaki has the same shape as AuxiliaryBuffer, with aitesakino in place of
            ' hojono and hojo. This method does not read it, and siwake's counterpart fields are
            ' not filled from it here.
            Case 3  'dummyaitesakiのクリア
                dummyaitesaki.kakunin = 0
                dummyaitesaki.aitesakino = 0
                dummyaitesaki.kamokuno = 0
                dummyaitesaki.kamokucode = 0
                dummyaitesaki.senkana = Space(1)
                dummyaitesaki.mei = Space(24)
            ' DescriptionBuffer follows the same pattern, with DescriptionNumber as its number
            ' field. Like the other buffers, it is only reset here and is never read by the row
            ' modes.
            Case 4 'DescriptionBufferのクリア
                DescriptionBuffer.kakunin = 0
                DescriptionBuffer.DescriptionNumber = 0
                DescriptionBuffer.kamokuno = 0
                DescriptionBuffer.kamokucode = 0
                DescriptionBuffer.senkana = Space(1)
                ' mei is 32 wide here, one of the widths listed for mode 1, where it is paired
                ' with siwake.tekiyou.
                DescriptionBuffer.mei = Space(32)
            ' Within this method the shifts call mode 8, never mode 5, so a change made only to
            ' mode 5 does not affect how shifted rows are drawn.
            Case 5 '入力・データ保持
                ' The caller must load siwake first. This mode stores it as row b's record, takes
                ' densortnum(b) from its densort, and then draws it. Mode 8 runs the same steps,
                ' so an edit to either must be made in both. A b outside 1 to 6 still writes
                ' hyousiwake(b) and densortnum(b) but draws nothing.
                i = b
                ' The whole record is assigned, so every field, including the ones never drawn,
                ' moves with this row in later shifts.
                hyousiwake(i) = siwake
                ' densortnum(b) is taken from the record rather than computed. Any number mode 9
                ' gave this row is replaced by whatever densort siwake carries.
                densortnum(i) = siwake.densort
                ' A b outside 1 to 6 matches no Case, so okikaehojo is not called and no control
                ' changes.
                Select Case i
                    Case 1
                        ' tuki is not reset by modes 1, 10 or 11, so a record cleared by any of
                        ' them still shows its earlier tuki value here.
                        tukinyu1.Text = siwake.tuki
                        ' Numeric fields reach Text through Visual Basic's implicit conversion, so
                        ' a hi of 0 shows as "0" rather than blank. Only flagged rows reach this
                        ' code from modes 6 and 7.
                        hinyu1.Text = siwake.hi
                        ' The code is drawn even when karicodeno is below 1. A record with code 0
                        ' therefore shows "0" beside a blank account name.
                        karikamoku1.Text = siwake.karicode
                        ' A karicodeno below 1 skips the kamoku lookup and also blanks the tax
                        ' number and tax name, even if the record holds values for them. kamoku(0)
                        ' is never read here. The same rule applies to the credit side with
                        ' kasicodeno, and to all six rows in modes 5 and 8.
                        If siwake.karicodeno >= 1 Then
                            ' karicodeno is the index into kamoku, not the code itself, and must
                            ' lie within kamoku's bounds. The name drawn comes from kamoku, and
                            ' siwake.karimei is not drawn anywhere in this method.
                            karikamomei1.Text = kamoku(siwake.karicodeno).hyoukamomei
                            ' The tax number and tax name come from the record itself, not from
                            ' kamoku, so they show exactly as they were stored.
                            karishou1.Text = siwake.karishouhino
                            karishoumei1.Text = siwake.karishouhimei
                        Else
                            ' The name and both tax boxes are blanked together, so tax fields
                            ' appear only alongside a kamoku name.
                            karikamomei1.Text = ""
                            karishou1.Text = ""
                            karishoumei1.Text = ""
                        End If
                        ' okikaehojo gets 1 as its first argument on the debit side and 2 on the
                        ' credit side, with this row's number last. When the sub-account number is
                        ' below 1, the row's sub-account code and name are blanked instead.
                        If siwake.karihojono >= 1 Then '借方補助科目の表示
                            ' okikaehojo runs after hyousiwake(b) and densortnum(b) have been set,
                            ' and siwake still holds this row's record, so either can be read
                            ' there. The middle argument is 1 at every okikaehojo call in this
                            ' method.
                            Call okikaehojo(1, 1, i)
                        Else
                            ' Only the two text boxes are blanked here. dummykarihojono(b) keeps
                            ' its value, because only modes 99 and 9 reset it.
                            karihojo1.Text = ""
                            karihojomei1.Text = ""
                        End If
                        ' As on the debit side, the credit code is drawn whatever kasicodeno
                        ' holds.
                        kasikamoku1.Text = siwake.kasicode
                        If siwake.kasicodeno >= 1 Then
                            ' kasicodeno indexes kamoku in the same way as karicodeno, with the
                            ' same bounds requirement.
                            kasikamomei1.Text = kamoku(siwake.kasicodeno).hyoukamomei
                            kasishou1.Text = siwake.kasishouhino
                            kasishoumei1.Text = siwake.kasishouhimei
                        Else
                            ' Blanking all three together keeps the credit tax fields from showing
                            ' without a credit account name.
                            kasikamomei1.Text = ""
                            kasishou1.Text = ""
                            kasishoumei1.Text = ""
                        End If
                        If siwake.kasihojono >= 1 Then '貸方補助科目の表示
                            ' The first argument 2 selects the credit side. The debit call above
                            ' passed 1, and both pass the same row number.
                            Call okikaehojo(2, 1, i)
                        Else
                            kasihojo1.Text = ""
                            kasihojomei1.Text = ""
                        End If
                        ' Amounts are drawn as numbers, so a cleared record shows "0" in both
                        ' amount boxes rather than blanks.
                        karikingaku1.Text = siwake.karikingaku
                        kasikingaku1.Text = siwake.kasikingaku
                        aitesakiban1.Text = siwake.aitesakino
                        ' aitesaki is drawn without trimming. A record cleared by mode 1, 10 or 11
                        ' fills this box with 24 spaces, and tekiyou below likewise gives 32.
                        aitesakimei1.Text = siwake.aitesaki
                        ' tekiyouno, like aitesakino above, is drawn as a number, so 0 shows as
                        ' "0" even when the name beside it is only padding.
                        tekiyouban1.Text = siwake.tekiyouno
                        tekiyoumei1.Text = siwake.tekiyou
                    ' Rows 2 to 6 repeat row 1's drawing block on their own controls. okikaehojo
                    ' still receives i, which equals the row number in each Case, so only the
                    ' control names change from block to block.
                    Case 2
                        tukinyu2.Text = siwake.tuki
                        hinyu2.Text = siwake.hi
                        karikamoku2.Text = siwake.karicode
                        If siwake.karicodeno >= 1 Then
                            karikamomei2.Text = kamoku(siwake.karicodeno).hyoukamomei
                            karishou2.Text = siwake.karishouhino
                            karishoumei2.Text = siwake.karishouhimei
                        Else
                            karikamomei2.Text = ""
                            karishou2.Text = ""
                            karishoumei2.Text = ""
                        End If
                        If siwake.karihojono >= 1 Then '借方補助科目の表示
                            Call okikaehojo(1, 1, i)
                        Else
                            karihojo2.Text = ""
                            karihojomei2.Text = ""
                        End If
                        kasikamoku2.Text = siwake.kasicode
                        If siwake.kasicodeno >= 1 Then
                            kasikamomei2.Text = kamoku(siwake.kasicodeno).hyoukamomei
                            kasishou2.Text = siwake.kasishouhino
                            kasishoumei2.Text = siwake.kasishouhimei
                        Else
                            kasikamomei2.Text = ""
                            kasishou2.Text = ""
                            kasishoumei2.Text = ""
                        End If
                        If siwake.kasihojono >= 1 Then '貸方補助科目の表示
                            Call okikaehojo(2, 1, i)
                        Else
                            kasihojo2.Text = ""
                            kasihojomei2.Text = ""
                        End If
                        karikingaku2.Text = siwake.karikingaku
                        kasikingaku2.Text = siwake.kasikingaku
                        aitesakiban2.Text = siwake.aitesakino
                        aitesakimei2.Text = siwake.aitesaki
                        tekiyouban2.Text = siwake.tekiyouno
                        tekiyoumei2.Text = siwake.tekiyou
                    ' Row 3's block. A change made to row 1's block above must also be made here
                    ' and in the matching block of mode 8.
                    Case 3
                        tukinyu3.Text = siwake.tuki
                        hinyu3.Text = siwake.hi
                        karikamoku3.Text = siwake.karicode
                        If siwake.karicodeno >= 1 Then
                            karikamomei3.Text = kamoku(siwake.karicodeno).hyoukamomei
                            karishou3.Text = siwake.karishouhino
                            karishoumei3.Text = siwake.karishouhimei
                        Else
                            karikamomei3.Text = ""
                            karishou3.Text = ""
                            karishoumei3.Text = ""
                        End If
                        If siwake.karihojono >= 1 Then '借方補助科目の表示
                            Call okikaehojo(1, 1, i)
                        Else
                            karihojo3.Text = ""
                            karihojomei3.Text = ""
                        End If
                        kasikamoku3.Text = siwake.kasicode
                        If siwake.kasicodeno >= 1 Then
                            kasikamomei3.Text = kamoku(siwake.kasicodeno).hyoukamomei
                            kasishou3.Text = siwake.kasishouhino
                            kasishoumei3.Text = siwake.kasishouhimei
                        Else
                            kasikamomei3.Text = ""
                            kasishou3.Text = ""
                            kasishoumei3.Text = ""
                        End If
                        If siwake.kasihojono >= 1 Then '貸方補助科目の表示
                            Call okikaehojo(2, 1, i)
                        Else
                            kasihojo3.Text = ""
                            kasihojomei3.Text = ""
                        End If
                        karikingaku3.Text = siwake.karikingaku
                        kasikingaku3.Text = siwake.kasikingaku
                        aitesakiban3.Text = siwake.aitesakino
                        aitesakimei3.Text = siwake.aitesaki
                        tekiyouban3.Text = siwake.tekiyouno
                        tekiyoumei3.Text = siwake.tekiyou
                    ' Row 4's block. It must stay identical to the other rows apart from the
                    ' control names.
                    Case 4
                        tukinyu4.Text = siwake.tuki
                        hinyu4.Text = siwake.hi
                        karikamoku4.Text = siwake.karicode
                        If siwake.karicodeno >= 1 Then
                            karikamomei4.Text = kamoku(siwake.karicodeno).hyoukamomei
                            karishou4.Text = siwake.karishouhino
                            karishoumei4.Text = siwake.karishouhimei
                        Else
                            karikamomei4.Text = ""
                            karishou4.Text = ""
                            karishoumei4.Text = ""
                        End If
                        If siwake.karihojono >= 1 Then '借方補助科目の表示
                            Call okikaehojo(1, 1, i)
                        Else
                            karihojo4.Text = ""
                            karihojomei4.Text = ""
                        End If
                        kasikamoku4.Text = siwake.kasicode
                        If siwake.kasicodeno >= 1 Then
                            kasikamomei4.Text = kamoku(siwake.kasicodeno).hyoukamomei
                            kasishou4.Text = siwake.kasishouhino
                            kasishoumei4.Text = siwake.kasishouhimei
                        Else
                            kasikamomei4.Text = ""
                            kasishou4.Text = ""
                            kasishoumei4.Text = ""
                        End If
                        If siwake.kasihojono >= 1 Then '貸方補助科目の表示
                            Call okikaehojo(2, 1, i)
                        Else
                            kasihojo4.Text = ""
                            kasihojomei4.Text = ""
                        End If
                        karikingaku4.Text = siwake.karikingaku
                        kasikingaku4.Text = siwake.kasikingaku
                        aitesakiban4.Text = siwake.aitesakino
                        aitesakimei4.Text = siwake.aitesaki
                        tekiyouban4.Text = siwake.tekiyouno
                        tekiyoumei4.Text = siwake.tekiyou
                    ' Row 5's block. It must stay identical to the other rows apart from the
                    ' control names.
                    Case 5
                        tukinyu5.Text = siwake.tuki
                        hinyu5.Text = siwake.hi
                        karikamoku5.Text = siwake.karicode
                        If siwake.karicodeno >= 1 Then
                            karikamomei5.Text = kamoku(siwake.karicodeno).hyoukamomei
                            karishou5.Text = siwake.karishouhino
                            karishoumei5.Text = siwake.karishouhimei
                        Else
                            karikamomei5.Text = ""
                            karishou5.Text = ""
                            karishoumei5.Text = ""
                        End If
                        If siwake.karihojono >= 1 Then '借方補助科目の表示
                            Call okikaehojo(1, 1, i)
                        Else
                            karihojo5.Text = ""
                            karihojomei5.Text = ""
                        End If
                        kasikamoku5.Text = siwake.kasicode
                        If siwake.kasicodeno >= 1 Then
                            kasikamomei5.Text = kamoku(siwake.kasicodeno).hyoukamomei
                            kasishou5.Text = siwake.kasishouhino
                            kasishoumei5.Text = siwake.kasishouhimei
                        Else
                            kasikamomei5.Text = ""
                            kasishou5.Text = ""
                            kasishoumei5.Text = ""
                        End If
                        If siwake.kasihojono >= 1 Then '貸方補助科目の表示
                            Call okikaehojo(2, 1, i)
                        Else
                            kasihojo5.Text = ""
                            kasihojomei5.Text = ""
                        End If
                        karikingaku5.Text = siwake.karikingaku
                        kasikingaku5.Text = siwake.kasikingaku
                        aitesakiban5.Text = siwake.aitesakino
                        aitesakimei5.Text = siwake.aitesaki
                        tekiyouban5.Text = siwake.tekiyouno
                        tekiyoumei5.Text = siwake.tekiyou
                    ' Row 6's block. After a mode 6 or 7 shift it is drawn from the record that
                    ' came from row 5 or from row 6 itself.
                    Case 6
                        tukinyu6.Text = siwake.tuki
                        hinyu6.Text = siwake.hi
                        karikamoku6.Text = siwake.karicode
                        If siwake.karicodeno >= 1 Then
                            karikamomei6.Text = kamoku(siwake.karicodeno).hyoukamomei
                            karishou6.Text = siwake.karishouhino
                            karishoumei6.Text = siwake.karishouhimei
                        Else
                            karikamomei6.Text = ""
                            karishou6.Text = ""
                            karishoumei6.Text = ""
                        End If
                        If siwake.karihojono >= 1 Then '借方補助科目の表示
                            Call okikaehojo(1, 1, i)
                        Else
                            karihojo6.Text = ""
                            karihojomei6.Text = ""
                        End If
                        kasikamoku6.Text = siwake.kasicode
                        If siwake.kasicodeno >= 1 Then
                            kasikamomei6.Text = kamoku(siwake.kasicodeno).hyoukamomei
                            kasishou6.Text = siwake.kasishouhino
                            kasishoumei6.Text = siwake.kasishouhimei
                        Else
                            kasikamomei6.Text = ""
                            kasishou6.Text = ""
                            kasishoumei6.Text = ""
                        End If
                        If siwake.kasihojono >= 1 Then '貸方補助科目の表示
                            Call okikaehojo(2, 1, i)
                        Else
                            kasihojo6.Text = ""
                            kasihojomei6.Text = ""
                        End If
                        karikingaku6.Text = siwake.karikingaku
                        kasikingaku6.Text = siwake.kasikingaku
                        aitesakiban6.Text = siwake.aitesakino
                        aitesakimei6.Text = siwake.aitesaki
                        tekiyouban6.Text = siwake.tekiyouno
                        tekiyoumei6.Text = siwake.tekiyou
                End Select
            ' Mode 6 does not read b. It always works on all six rows.
            Case 6 '1行繰り上げ→表示
                ' Copies run from row 5 down to row 1 so each entry is read before the row above
                ' it is overwritten. Counting upward would copy row 1's entry into every row.
                ' Example: stored rows A,B,C,D,E,F become A,A,B,C,D,E, and F is dropped.
                For i = 5 To 1 Step -1
                    ' hyousiwake(6) is overwritten on the first pass, when i is 5, before anything
                    ' reads it.
                    hyousiwake(i + 1) = hyousiwake(i)
                    densortnum(i + 1) = densortnum(i)
                Next i
                ' Only rows 2 to 6 are redrawn. Row 1 keeps both its controls and its stored
                ' record, so after the shift rows 1 and 2 hold the same entry.
                For i = 2 To 6
                    ' The shared siwake record is overwritten on every pass, so when this mode
                    ' returns it holds row 6's record, not what the caller had loaded.
                    siwake = hyousiwake(i)
                    ' The densortnum values copied above do not survive this loop. Mode 8 takes a
                    ' flagged row's number from its record's densort, and mode 11 sets an
                    ' unflagged row's number to 0.
                    If siwake.flag = 1 Then
                        ' Only a flag of exactly 1 reaches this call; 0, 2 or any other value goes
                        ' to mode 11. densortnum(1) is outside the redraw loop and is also left as
                        ' it was, so it still matches row 1's unchanged record.
                        Call dataokikae(8, i) '表示
                    Else
                        ' Mode 11 resets only this row's stored record and sort number. The row's
                        ' text boxes keep whatever they showed before the shift.
                        Call dataokikae(11, i) 'クリア
                    End If
                Next i
            ' Unlike mode 6, mode 7 redraws every row from 1 to 6 after moving each stored entry
            ' up by one.
            Case 7 '1行繰り下げ→表示
                ' This value of b is replaced by the loop counter at once, so mode 7 does not
                ' depend on b.
                i = b
                ' Copies run upward from row 2 so each entry is read before the row below it is
                ' overwritten. Counting downward would copy row 6's entry into every row. Example:
                ' stored rows A,B,C,D,E,F become B,C,D,E,F,F, and A is dropped.
                For i = 2 To 6
                    ' hyousiwake(1) is overwritten on the first pass, when i is 2, and its old
                    ' record is not kept anywhere.
                    hyousiwake(i - 1) = hyousiwake(i)
                    densortnum(i - 1) = densortnum(i)
                Next i
                ' hyousiwake(6) is not reset by the shift. If it was flagged, rows 5 and 6 draw
                ' the same entry here.
                For i = 1 To 6 '表示
                    ' As in mode 6, siwake ends up holding row 6's record. Each row's densortnum
                    ' is reset from its record's densort, or set to 0 when the row is not flagged.
                    siwake = hyousiwake(i)
                    ' The test is for exactly 1. Any other flag sends the row to mode 11, and its
                    ' stored record is reset.
                    If siwake.flag = 1 Then
                        ' This nested call has its own i, so mode 8 setting i to b does not
                        ' disturb this loop's counter.
                        Call dataokikae(8, i) '表示
                    Else
                        ' Mode 11 leaves this row's controls as they were. A row whose new record
                        ' is unflagged keeps showing the entry that was on screen before the
                        ' shift, while its stored record is now reset.
                        Call dataokikae(11, i)
                    End If
                Next i
            ' Example: when mode 6 calls this for row 3, siwake holds the record that was in row 2
            ' before the shift. Row 3 then shows that record, with densortnum(3) set to its
            ' densort.
            Case 8 '表示
                ' These are the same steps as mode 5, and siwake must already hold the record to
                ' draw. Modes 6 and 7 rely on this mode writing the record back to hyousiwake(b)
                ' and taking densortnum(b) from its densort, so that the copied sort numbers are
                ' replaced after a shift.
                i = b
                ' When called from mode 6 or 7, siwake was just read from hyousiwake(b), so this
                ' writes the same record back.
                hyousiwake(i) = siwake
                ' Example: a shifted record with densort 12 sets densortnum(b) to 12, whatever
                ' number the shift copied into that slot.
                densortnum(i) = siwake.densort
                ' Each Case below is the same block as mode 5's for that row. A change must be
                ' made in both modes and in all six rows.
                Select Case i
                    Case 1
                        tukinyu1.Text = siwake.tuki
                        hinyu1.Text = siwake.hi
                        karikamoku1.Text = siwake.karicode
                        If siwake.karicodeno >= 1 Then
                            karikamomei1.Text = kamoku(siwake.karicodeno).hyoukamomei
                            karishou1.Text = siwake.karishouhino
                            karishoumei1.Text = siwake.karishouhimei
                        Else
                            karikamomei1.Text = ""
                            karishou1.Text = ""
                            karishoumei1.Text = ""
                        End If
                        If siwake.karihojono >= 1 Then '借方補助科目の表示
                            ' When a shift calls this mode, okikaehojo runs once per side for each
                            ' flagged row that has sub-accounts. Mode 7 can therefore make up to
                            ' twelve calls, and mode 6 up to ten, since it redraws only rows 2 to
                            ' 6.
                            Call okikaehojo(1, 1, i)
                        Else
                            karihojo1.Text = ""
                            karihojomei1.Text = ""
                        End If
                        kasikamoku1.Text = siwake.kasicode
                        If siwake.kasicodeno >= 1 Then
                            kasikamomei1.Text = kamoku(siwake.kasicodeno).hyoukamomei
                            kasishou1.Text = siwake.kasishouhino
                            kasishoumei1.Text = siwake.kasishouhimei
                        Else
                            kasikamomei1.Text = ""
                            kasishou1.Text = ""
                            kasishoumei1.Text = ""
                        End If
                        If siwake.kasihojono >= 1 Then '貸方補助科目の表示
                            ' The credit call comes after the credit code and name, by which point
                            ' this row's debit side is fully drawn.
                            Call okikaehojo(2, 1, i)
                        Else
                            kasihojo1.Text = ""
                            kasihojomei1.Text = ""
                        End If
                        karikingaku1.Text = siwake.karikingaku
                        kasikingaku1.Text = siwake.kasikingaku
                        aitesakiban1.Text = siwake.aitesakino
                        aitesakimei1.Text = siwake.aitesaki
                        tekiyouban1.Text = siwake.tekiyouno
                        tekiyoumei1.Text = siwake.tekiyou
                    ' Row 2's block of mode 8. It must match row 2 in mode 5.
                    Case 2
                        tukinyu2.Text = siwake.tuki
                        hinyu2.Text = siwake.hi
                        karikamoku2.Text = siwake.karicode
                        If siwake.karicodeno >= 1 Then
                            karikamomei2.Text = kamoku(siwake.karicodeno).hyoukamomei
                            karishou2.Text = siwake.karishouhino
                            karishoumei2.Text = siwake.karishouhimei
                        Else
                            karikamomei2.Text = ""
                            karishou2.Text = ""
                            karishoumei2.Text = ""
                        End If
                        If siwake.karihojono >= 1 Then '借方補助科目の表示
                            Call okikaehojo(1, 1, i)
                        Else
                            karihojo2.Text = ""
                            karihojomei2.Text = ""
                        End If
                        kasikamoku2.Text = siwake.kasicode
                        If siwake.kasicodeno >= 1 Then
                            kasikamomei2.Text = kamoku(siwake.kasicodeno).hyoukamomei
                            kasishou2.Text = siwake.kasishouhino
                            kasishoumei2.Text = siwake.kasishouhimei
                        Else
                            kasikamomei2.Text = ""
                            kasishou2.Text = ""
                            kasishoumei2.Text = ""
                        End If
                        If siwake.kasihojono >= 1 Then '貸方補助科目の表示
                            Call okikaehojo(2, 1, i)
                        Else
                            kasihojo2.Text = ""
                            kasihojomei2.Text = ""
                        End If
                        karikingaku2.Text = siwake.karikingaku
                        kasikingaku2.Text = siwake.kasikingaku
                        aitesakiban2.Text = siwake.aitesakino
                        aitesakimei2.Text = siwake.aitesaki
                        tekiyouban2.Text = siwake.tekiyouno
                        tekiyoumei2.Text = siwake.tekiyou
                    ' Row 3's block of mode 8. It must match row 3 in mode 5.
                    Case 3
                        tukinyu3.Text = siwake.tuki
                        hinyu3.Text = siwake.hi
                        karikamoku3.Text = siwake.karicode
                        If siwake.karicodeno >= 1 Then
                            karikamomei3.Text = kamoku(siwake.karicodeno).hyoukamomei
                            karishou3.Text = siwake.karishouhino
                            karishoumei3.Text = siwake.karishouhimei
                        Else
                            karikamomei3.Text = ""
                            karishou3.Text = ""
                            karishoumei3.Text = ""
                        End If
                        If siwake.karihojono >= 1 Then '借方補助科目の表示
                            Call okikaehojo(1, 1, i)
                        Else
                            karihojo3.Text = ""
                            karihojomei3.Text = ""
                        End If
                        kasikamoku3.Text = siwake.kasicode
                        If siwake.kasicodeno >= 1 Then
                            kasikamomei3.Text = kamoku(siwake.kasicodeno).hyoukamomei
                            kasishou3.Text = siwake.kasishouhino
                            kasishoumei3.Text = siwake.kasishouhimei
                        Else
                            kasikamomei3.Text = ""
                            kasishou3.Text = ""
                            kasishoumei3.Text = ""
                        End If
                        If siwake.kasihojono >= 1 Then '貸方補助科目の表示
                            Call okikaehojo(2, 1, i)
                        Else
                            kasihojo3.Text = ""
                            kasihojomei3.Text = ""
                        End If
                        karikingaku3.Text = siwake.karikingaku
                        kasikingaku3.Text = siwake.kasikingaku
                        aitesakiban3.Text = siwake.aitesakino
                        aitesakimei3.Text = siwake.aitesaki
                        tekiyouban3.Text = siwake.tekiyouno
                        tekiyoumei3.Text = siwake.tekiyou
                    ' Row 4's block of mode 8. It must match row 4 in mode 5.
                    Case 4
                        tukinyu4.Text = siwake.tuki
                        hinyu4.Text = siwake.hi
                        karikamoku4.Text = siwake.karicode
                        If siwake.karicodeno >= 1 Then
                            karikamomei4.Text = kamoku(siwake.karicodeno).hyoukamomei
                            karishou4.Text = siwake.karishouhino
                            karishoumei4.Text = siwake.karishouhimei
                        Else
                            karikamomei4.Text = ""
                            karishou4.Text = ""
                            karishoumei4.Text = ""
                        End If
                        If siwake.karihojono >= 1 Then '借方補助科目の表示
                            Call okikaehojo(1, 1, i)
                        Else
                            karihojo4.Text = ""
                            karihojomei4.Text = ""
                        End If
                        kasikamoku4.Text = siwake.kasicode
                        If siwake.kasicodeno >= 1 Then
                            kasikamomei4.Text = kamoku(siwake.kasicodeno).hyoukamomei
                            kasishou4.Text = siwake.kasishouhino
                            kasishoumei4.Text = siwake.kasishouhimei
                        Else
                            kasikamomei4.Text = ""
                            kasishou4.Text = ""
                            kasishoumei4.Text = ""
                        End If
                        If siwake.kasihojono >= 1 Then '貸方補助科目の表示
                            Call okikaehojo(2, 1, i)
                        Else
                            kasihojo4.Text = ""
                            kasihojomei4.Text = ""
                        End If
                        karikingaku4.Text = siwake.karikingaku
                        kasikingaku4.Text = siwake.kasikingaku
                        aitesakiban4.Text = siwake.aitesakino
                        aitesakimei4.Text = siwake.aitesaki
                        tekiyouban4.Text = siwake.tekiyouno
                        tekiyoumei4.Text = siwake.tekiyou
                    ' Row 5's block of mode 8. It must match row 5 in mode 5.
                    Case 5
                        tukinyu5.Text = siwake.tuki
                        hinyu5.Text = siwake.hi
                        karikamoku5.Text = siwake.karicode
                        If siwake.karicodeno >= 1 Then
                            karikamomei5.Text = kamoku(siwake.karicodeno).hyoukamomei
                            karishou5.Text = siwake.karishouhino
                            karishoumei5.Text = siwake.karishouhimei
                        Else
                            karikamomei5.Text = ""
                            karishou5.Text = ""
                            karishoumei5.Text = ""
                        End If
                        If siwake.karihojono >= 1 Then '借方補助科目の表示
                            Call okikaehojo(1, 1, i)
                        Else
                            karihojo5.Text = ""
                            karihojomei5.Text = ""
                        End If
                        kasikamoku5.Text = siwake.kasicode
                        If siwake.kasicodeno >= 1 Then
                            kasikamomei5.Text = kamoku(siwake.kasicodeno).hyoukamomei
                            kasishou5.Text = siwake.kasishouhino
                            kasishoumei5.Text = siwake.kasishouhimei
                        Else
                            kasikamomei5.Text = ""
                            kasishou5.Text = ""
                            kasishoumei5.Text = ""
                        End If
                        If siwake.kasihojono >= 1 Then '貸方補助科目の表示
                            Call okikaehojo(2, 1, i)
                        Else
                            kasihojo5.Text = ""
                            kasihojomei5.Text = ""
                        End If
                        karikingaku5.Text = siwake.karikingaku
                        kasikingaku5.Text = siwake.kasikingaku
                        aitesakiban5.Text = siwake.aitesakino
                        aitesakimei5.Text = siwake.aitesaki
                        tekiyouban5.Text = siwake.tekiyouno
                        tekiyoumei5.Text = siwake.tekiyou
                    ' Row 6's block of mode 8. In mode 7 it draws whatever hyousiwake(6) still
                    ' held, because the shift does not reset it.
                    Case 6
                        tukinyu6.Text = siwake.tuki
                        hinyu6.Text = siwake.hi
                        karikamoku6.Text = siwake.karicode
                        If siwake.karicodeno >= 1 Then
                            karikamomei6.Text = kamoku(siwake.karicodeno).hyoukamomei
                            karishou6.Text = siwake.karishouhino
                            karishoumei6.Text = siwake.karishouhimei
                        Else
                            karikamomei6.Text = ""
                            karishou6.Text = ""
                            karishoumei6.Text = ""
                        End If
                        If siwake.karihojono >= 1 Then '借方補助科目の表示
                            Call okikaehojo(1, 1, i)
                        Else
                            karihojo6.Text = ""
                            karihojomei6.Text = ""
                        End If
                        kasikamoku6.Text = siwake.kasicode
                        If siwake.kasicodeno >= 1 Then
                            kasikamomei6.Text = kamoku(siwake.kasicodeno).hyoukamomei
                            kasishou6.Text = siwake.kasishouhino
                            kasishoumei6.Text = siwake.kasishouhimei
                        Else
                            kasikamomei6.Text = ""
                            kasishou6.Text = ""
                            kasishoumei6.Text = ""
                        End If
                        If siwake.kasihojono >= 1 Then '貸方補助科目の表示
                            Call okikaehojo(2, 1, i)
                        Else
                            kasihojo6.Text = ""
                            kasihojomei6.Text = ""
                        End If
                        karikingaku6.Text = siwake.karikingaku
                        kasikingaku6.Text = siwake.kasikingaku
                        aitesakiban6.Text = siwake.aitesakino
                        aitesakimei6.Text = siwake.aitesaki
                        tekiyouban6.Text = siwake.tekiyouno
                        tekiyoumei6.Text = siwake.tekiyou
                End Select
            ' Mode 9 prepares a blank row for a new entry. The row is numbered and its controls
            ' emptied, but nothing from siwake is drawn.
            Case 9
                ' Starts a new entry in row b. Its sort number is one more than the row before,
                ' siwake is stored as the row's record, and the row's controls are cleared.
                ' Example: densortnum(2) = 15 gives densortnum(3) = 16. For row 1 the previous
                ' number is read from densortnum(0).
                i = b
                ' A b of 0 skips the numbering. It matches no row below, so no controls are
                ' cleared, but siwake is still stored in hyousiwake(0).
                If i <> 0 Then
                    ' Row 1 takes densortnum(0) + 1. This method writes densortnum(0) only when
                    ' mode 5, 8 or 11 runs with b = 0, and mode 0 does not reset it.
                    densortnum(i) = densortnum(i - 1) + 1 '新規のときは前の+1
                End If
                ' siwake.densort is not changed here. The stored record and densortnum(b) can
                ' therefore disagree until mode 5, 8 or 11 sets the number again from the record.
                hyousiwake(i) = siwake
                ' The clearing blocks below match mode 99's, so a control added to a row must be
                ' cleared in both places.
                Select Case i
                    Case 1
                        tukinyu1.Text = ""
                        hinyu1.Text = ""
                        karikamoku1.Text = ""
                        karihojo1.Text = ""
                        ' The dummy sub-account numbers are reset for the new row, the same as in
                        ' mode 99.
                        dummykarihojono(i) = 0
                        karikamomei1.Text = ""
                        karishou1.Text = ""
                        karishoumei1.Text = ""
                        karihojomei1.Text = ""
                        kasikamoku1.Text = ""
                        kasihojo1.Text = ""
                        dummykasihojono(i) = 0
                        kasikamomei1.Text = ""
                        kasishou1.Text = ""
                        kasishoumei1.Text = ""
                        kasihojomei1.Text = ""
                        karikamoku1.Text = ""
                        karikingaku1.Text = ""
                        kasikingaku1.Text = ""
                        aitesakiban1.Text = ""
                        aitesakimei1.Text = ""
                        tekiyouban1.Text = ""
                        tekiyoumei1.Text = ""
                    ' Rows 2 to 6 follow the same pattern on their own controls, with i indexing
                    ' the dummy arrays.
                    Case 2
                        tukinyu2.Text = ""
                        hinyu2.Text = ""
                        karikamoku2.Text = ""
                        karihojo2.Text = ""
                        dummykarihojono(i) = 0
                        karikamomei2.Text = ""
                        karishou2.Text = ""
                        karishoumei2.Text = ""
                        karihojomei2.Text = ""
                        kasikamoku2.Text = ""
                        kasihojo2.Text = ""
                        dummykasihojono(i) = 0
                        kasikamomei2.Text = ""
                        kasishou2.Text = ""
                        kasishoumei2.Text = ""
                        kasihojomei2.Text = ""
                        karikingaku2.Text = ""
                        kasikingaku2.Text = ""
                        aitesakiban2.Text = ""
                        aitesakimei2.Text = ""
                        tekiyouban2.Text = ""
                        tekiyoumei2.Text = ""
                    ' Row 3's block, matching row 3 in mode 99.
                    Case 3
                        tukinyu3.Text = ""
                        hinyu3.Text = ""
                        karikamoku3.Text = ""
                        karihojo3.Text = ""
                        dummykarihojono(i) = 0
                        karikamomei3.Text = ""
                        karishou3.Text = ""
                        karishoumei3.Text = ""
                        karihojomei3.Text = ""
                        kasikamoku3.Text = ""
                        kasihojo3.Text = ""
                        dummykasihojono(i) = 0
                        kasikamomei3.Text = ""
                        kasishou3.Text = ""
                        kasishoumei3.Text = ""
                        kasihojomei3.Text = ""
                        karikingaku3.Text = ""
                        kasikingaku3.Text = ""
                        aitesakiban3.Text = ""
                        aitesakimei3.Text = ""
                        tekiyouban3.Text = ""
                        tekiyoumei3.Text = ""
                    ' Row 4's block, matching row 4 in mode 99.
                    Case 4
                        tukinyu4.Text = ""
                        hinyu4.Text = ""
                        karikamoku4.Text = ""
                        karihojo4.Text = ""
                        dummykarihojono(i) = 0
                        karikamomei4.Text = ""
                        karishou4.Text = ""
                        karishoumei4.Text = ""
                        karihojomei4.Text = ""
                        kasikamoku4.Text = ""
                        kasihojo4.Text = ""
                        dummykasihojono(i) = 0
                        kasikamomei4.Text = ""
                        kasishou4.Text = ""
                        kasishoumei4.Text = ""
                        kasihojomei4.Text = ""
                        karikingaku4.Text = ""
                        kasikingaku4.Text = ""
                        aitesakiban4.Text = ""
                        aitesakimei4.Text = ""
                        tekiyouban4.Text = ""
                        tekiyoumei4.Text = ""
                    ' Row 5's block, matching row 5 in mode 99.
                    Case 5
                        tukinyu5.Text = ""
                        hinyu5.Text = ""
                        karikamoku5.Text = ""
                        karihojo5.Text = ""
                        dummykarihojono(i) = 0
                        karikamomei5.Text = ""
                        karishou5.Text = ""
                        karishoumei5.Text = ""
                        karihojomei5.Text = ""
                        kasikamoku5.Text = ""
                        kasihojo5.Text = ""
                        dummykasihojono(i) = 0
                        kasikamomei5.Text = ""
                        kasishou5.Text = ""
                        kasishoumei5.Text = ""
                        kasihojomei5.Text = ""
                        karikingaku5.Text = ""
                        kasikingaku5.Text = ""
                        aitesakiban5.Text = ""
                        aitesakimei5.Text = ""
                        tekiyouban5.Text = ""
                        tekiyoumei5.Text = ""
                    ' Row 6's block. A b above 6 matches no Case, yet it still gets a sort number
                    ' and a stored record above.
                    Case 6
                        tukinyu6.Text = ""
                        hinyu6.Text = ""
                        karikamoku6.Text = ""
                        karihojo6.Text = ""
                        dummykarihojono(i) = 0
                        karikamomei6.Text = ""
                        karishou6.Text = ""
                        karishoumei6.Text = ""
                        karihojomei6.Text = ""
                        kasikamoku6.Text = ""
                        kasihojo6.Text = ""
                        dummykasihojono(i) = 0
                        kasikamomei6.Text = ""
                        kasishou6.Text = ""
                        kasishoumei6.Text = ""
                        kasihojomei6.Text = ""
                        karikingaku6.Text = ""
                        kasikingaku6.Text = ""
                        aitesakiban6.Text = ""
                        aitesakimei6.Text = ""
                        tekiyouban6.Text = ""
                        tekiyoumei6.Text = ""
                End Select
            ' Mode 10 does not read b. It is the all-row form of mode 11 without the densortnum
            ' step.
            Case 10
                ' Resets stored records only. densortnum and the row controls keep their values,
                ' so a redraw is needed for the screen to match. Field widths are the same as in
                ' modes 1 and 11.
                For i = 1 To 6
                    ' A flag of 0 here means a later mode 6 or 7 resets these rows instead of
                    ' drawing them.
                    hyousiwake(i).flag = 0
                    hyousiwake(i).denno = 0
                    hyousiwake(i).denshurui = 0
                    hyousiwake(i).denbangou = 0
                    ' densort goes to 0 in each record, while densortnum keeps its old values
                    ' until mode 5, 8 or 11 sets them again.
                    hyousiwake(i).densort = 0
                    ' hi is reset but tuki is not, the same as in modes 1 and 11.
                    hyousiwake(i).hi = 0
                    hyousiwake(i).karicode = 0
                    hyousiwake(i).karicodeno = 0
                    hyousiwake(i).karimei = Space(20)
                    hyousiwake(i).karishouhino = 0
                    hyousiwake(i).karishouhimei = Space(20)
                    hyousiwake(i).karihojo = 0
                    hyousiwake(i).karihojono = 0
                    hyousiwake(i).karikingaku = 0
                    hyousiwake(i).kasicode = 0
                    hyousiwake(i).kasicodeno = 0
                    hyousiwake(i).kasimei = Space(20)
                    hyousiwake(i).kasishouhino = 0
                    hyousiwake(i).kasishouhimei = Space(20)
                    hyousiwake(i).kasihojo = 0
                    hyousiwake(i).kasihojono = 0
                    hyousiwake(i).kasikingaku = 0
                    hyousiwake(i).aitesakino = 0
                    ' aitesaki and tekiyou are padded to 24 and 32, the same as in siwake after
                    ' mode 1, so a stored record reset here matches a buffer reset by mode 1.
                    hyousiwake(i).aitesaki = Space(24)
                    hyousiwake(i).tekiyouno = 0
                    hyousiwake(i).tekiyou = Space(32)
                    hyousiwake(i).dummydata1 = Space(7)
                    hyousiwake(i).denban = 0
                Next
            ' Mode 11 is the single-row form of mode 10 plus the densortnum step. Modes 6 and 7
            ' call it for each row whose shifted record is not flagged.
            Case 11
                ' Resets row b's stored record and sort number only. The row's controls are not
                ' cleared; mode 99 does that.
                i = b
                hyousiwake(i).flag = 0
                hyousiwake(i).denno = 0
                hyousiwake(i).denshurui = 0
                hyousiwake(i).denbangou = 0
                ' densort is set to 0 here, before the final read, which is why that read gives 0.
                hyousiwake(i).densort = 0
                ' As in modes 1 and 10, tuki is left out, so the reset record keeps its earlier
                ' tuki value.
                hyousiwake(i).hi = 0
                hyousiwake(i).karicode = 0
                hyousiwake(i).karicodeno = 0
                hyousiwake(i).karimei = Space(20)
                hyousiwake(i).karishouhino = 0
                hyousiwake(i).karishouhimei = Space(20)
                hyousiwake(i).karihojo = 0
                hyousiwake(i).karihojono = 0
                hyousiwake(i).karikingaku = 0
                hyousiwake(i).kasicode = 0
                hyousiwake(i).kasicodeno = 0
                hyousiwake(i).kasimei = Space(20)
                hyousiwake(i).kasishouhino = 0
                hyousiwake(i).kasishouhimei = Space(20)
                hyousiwake(i).kasihojo = 0
                hyousiwake(i).kasihojono = 0
                hyousiwake(i).kasikingaku = 0
                hyousiwake(i).aitesakino = 0
                hyousiwake(i).aitesaki = Space(24)
                hyousiwake(i).tekiyouno = 0
                hyousiwake(i).tekiyou = Space(32)
                hyousiwake(i).dummydata1 = Space(7)
                ' denban is the last field reset. The sort number is updated only after the whole
                ' record has been reset.
                hyousiwake(i).denban = 0
                ' This is read after the reset above, so it always sets densortnum(b) to 0.
                densortnum(i) = hyousiwake(i).densort
        End Select
    End Sub

End Class
