Partial Public Class frmsiwakenyu
    Inherits Form

    ''' <summary>
    ''' Does one of several jobs on the six-row entry screen, chosen by a. b is the row, 1 to 6, for
    ''' the cases that use it. hyousiwake holds the record behind each row and densortnum its sort
    ''' number. siwake is the shared record that the store-and-show cases read and that cases 6 and
    ''' 7 overwrite. A value of a that matches no case does nothing.
    ''' </summary>
    Private Sub dataokikae(ByVal a As Integer, ByVal b As Integer)

        ' i is local to each call, so the recursive calls made inside the loops of cases 0, 6 and
        ' 7 get their own i and leave the caller's loop counter alone. In cases 5, 8, 9, 11 and
        ' 99, i holds the row b.
        Dim i As Integer

        ' Some cases call this method again. Case 0 uses 99, case 6 uses 8, 11 and 99, and case 7
        ' uses 8 and 11. None of those inner cases call dataokikae themselves, so the nesting is
        ' never more than one level deep.
        Select Case a

            ' Empties all six rows: every sort number goes to 0 and every row's screen fields are
            ' cleared through case 99. The records in hyousiwake stay; cases 10 and 11 reset
            ' those.
            Case 0

                ' Rows are cleared one at a time from 1 to 6. Case 99 never reads densortnum, so
                ' the order of the two steps within a pass does not change the result.
                For i = 1 To 6

                    ' densortnum(0), which case 9 reads when it renumbers row 1, is outside this
                    ' loop and keeps its value.
                    densortnum(i) = 0
                    ' Case 99 also zeroes dummykarihojono and dummykasihojono at index i, so both
                    ' arrays end at 0 for indexes 1 to 6 as well.
                    Call dataokikae(99, i)

                Next

            ' Blanks the screen fields of row b and zeroes dummykarihojono(b) and
            ' dummykasihojono(b). hyousiwake and densortnum are not touched. A b outside 1 to 6
            ' matches no row and changes nothing.
            Case 99

                ' b is copied to i so the inner Select can choose among six fixed sets of named
                ' controls. The row controls are separate named fields, so rows are picked by
                ' branch, not by a loop.
                i = b

                Select Case i

                    ' Each branch blanks the same nineteen text fields and zeroes the same two
                    ' array slots, in the same order, for its own row. A field added to the row
                    ' layout must go into all six branches here, the six copies in case 9, and the
                    ' show branches of cases 5 and 8.
                    Case 1
                        ' The screen is cleared to empty strings, while the reset records in cases
                        ' 1, 10 and 11 use runs of blanks, so a blanked row's text never equals
                        ' the text of a reset record.
                        hinyu1.Text = ""
                        karikamoku1.Text = ""
                        karihojo1.Text = ""
                        ' The dummy sub-account number is zeroed at index i, the row, next to the
                        ' kari sub-account field. The kasi side does the same a few lines below.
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
                        karikingaku1.Text = ""
                        kasikingaku1.Text = ""
                        aitesakiban1.Text = ""
                        aitesakimei1.Text = ""
                        tekiyouban1.Text = ""
                        tekiyoumei1.Text = ""

                    ' Rows 2 to 6 repeat the row 1 steps with their own numbered controls and the
                    ' same array index i.
                    Case 2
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

                    Case 3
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

                    Case 4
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

                    Case 5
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

                    Case 6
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

            ' Resets the shared siwake to the empty record. Numbers go to 0 and text fields go to
            ' runs of spaces of fixed length: 20 for names, 24 for aitesaki, 32 for tekiyou and 7
            ' for dummydata1. The same field list and lengths appear in cases 10 and 11, so keep
            ' all three in step when a field changes.
            Case 1

                ' Only the shared siwake changes here. hyousiwake, densortnum and the screen stay
                ' as they are, so the emptied record reaches a row only when case 5 or 8 stores
                ' and shows it, or case 9 stores it.
                With siwake

                    ' flag 0 marks the record as unfilled. Cases 6 and 7 show a slot only when its
                    ' flag is 1, so a slot holding this record would be reset there rather than
                    ' shown.
                    .flag = 0
                    .denno = 0
                    .denshurui = 0
                    .denbangou = 0
                    ' With densort at 0, storing this record through case 5 or 8 sets
                    ' densortnum(b) to 0.
                    .densort = 0
                    .hi = 0
                    .karicode = 0
                    ' karicodeno 0 makes cases 5 and 8 skip the kamoku lookup and blank the kari
                    ' name and tax fields. The code field would still show 0.
                    .karicodeno = 0
                    ' A reset name is twenty blanks, not an empty string, so a test against ""
                    ' will not match an empty record.
                    .karimei = Space(20)
                    ' The tax number is never tested when shown. The tax fields are filled or
                    ' blanked only on karicodeno, so this 0 reaches the screen only when
                    ' karicodeno is 1 or more.
                    .karishouhino = 0
                    .karishouhimei = Space(20)
                    .karihojo = 0
                    ' karihojono 0 stops cases 5 and 8 from calling okikaehojo for the kari side,
                    ' and the kari sub-account fields are blanked instead.
                    .karihojono = 0
                    .karikingaku = 0
                    .kasicode = 0
                    ' kasicodeno and kasihojono at 0 do the same for the kasi side: no kamoku
                    ' lookup, no okikaehojo call, and blank name, tax and sub-account fields.
                    .kasicodeno = 0
                    .kasimei = Space(20)
                    .kasishouhino = 0
                    .kasishouhimei = Space(20)
                    .kasihojo = 0
                    .kasihojono = 0
                    .kasikingaku = 0
                    .aitesakino = 0
                    ' aitesaki gets 24 blanks, the width of mei in the buffers reset by cases 2
                    ' and 3. tekiyou below gets 32, the width of mei in case 4.
                    .aitesaki = Space(24)
                    .tekiyouno = 0
                    .tekiyou = Space(32)
                    ' dummydata1 is set to 7 blanks like the other text fields rather than to an
                    ' empty string, so every text field of a reset record has a fixed non-zero
                    ' length.
                    .dummydata1 = Space(7)
                    .denban = 0

                End With

            ' Resets dummyhojo. senkana becomes one blank and mei 24 blanks.
            Case 2

                ' Only AuxiliaryBuffer changes in this case. siwake, hyousiwake, densortnum and
                ' the screen are untouched.
                With AuxiliaryBuffer

                    .kakunin = 0
                    .hojono = 0
                    .hojo = 0
                    .kamokuno = 0
                    .kamokucode = 0
                    ' senkana takes a single blank, the same width cases 3 and 4 give senkana in
                    ' their buffers.
                    .senkana = Space(1)
                    .mei = Space(24)

                End With

            ' Resets dummyaitesaki with the same widths as case 2.
            Case 3

                ' dummyaitesaki is reset like AuxiliaryBuffer in case 2, with aitesakino in place
                ' of hojono and hojo. kakunin, kamokuno and kamokucode go to 0 in both.
                With dummyaitesaki

                    .kakunin = 0
                    .aitesakino = 0
                    .kamokuno = 0
                    .kamokucode = 0
                    .senkana = Space(1)
                    .mei = Space(24)

                End With

            ' Resets dummytekiyou. Here mei is 32 blanks, the same length case 1 gives
            ' siwake.tekiyou.
            Case 4

                ' DescriptionBuffer follows the same pattern, with DescriptionNumber as its own
                ' number field next to kamokuno and kamokucode.
                With DescriptionBuffer

                    .kakunin = 0
                    .DescriptionNumber = 0
                    .kamokuno = 0
                    .kamokucode = 0
                    .senkana = Space(1)
                    .mei = Space(32)

                End With

            ' Stores siwake as the record of row b and shows it, so the caller must load siwake
            ' first. The record and its sort number are written before any field, so they are
            ' already in place if a later kamoku lookup throws. A b outside 1 to 6 still writes
            ' hyousiwake(b) and densortnum(b) but shows nothing.
            Case 5

                ' i serves as both the array index for the store and the row picked in the Select,
                ' so the slot written and the row shown are always the same.
                i = b

                ' The record is stored whatever its flag. The flag test that decides whether a
                ' slot is shown is made only in cases 6 and 7.
                hyousiwake(i) = siwake

                ' Here densortnum(b) follows the record's own densort. Case 9 instead derives it
                ' from the row before.
                densortnum(i) = siwake.densort

                ' Each branch writes the same fields in the same order to its own row's controls.
                ' Only the numeral in the control names differs.
                Select Case i

                    Case 1
                        ' Numbers reach Text by implicit conversion, so a zero shows as "0", not
                        ' as a blank. Example: karikingaku 15000 shows as "15000". An all-zero
                        ' record shown this way fills the row with zeros; use case 99 to blank a
                        ' row.
                        hinyu1.Text = siwake.hi
                        ' karicode itself is shown. karicodeno is a separate field, and it is what
                        ' indexes kamoku just below.
                        karikamoku1.Text = siwake.karicode
                        ' The account name is read from kamoku at index karicodeno, so that index
                        ' must exist in kamoku. At 0 or less the lookup is skipped and the name
                        ' and tax fields are blanked. The tax fields are shown only when the
                        ' account index is 1 or more, whatever karishouhino holds. The account
                        ' code field above is filled in either case.
                        If siwake.karicodeno >= 1 Then
                            ' The shown name comes from kamoku, not from siwake.karimei, which
                            ' this case never shows, so a record's stored name and the name on
                            ' screen can differ.
                            karikamomei1.Text = kamoku(siwake.karicodeno).hyoukamomei
                            ' The tax number and tax name are taken from the record itself, not
                            ' from kamoku.
                            karishou1.Text = siwake.karishouhino
                            karishoumei1.Text = siwake.karishouhimei
                        Else
                            ' Blanking here keeps a row from still showing the name and tax of a
                            ' record drawn there earlier.
                            karikamomei1.Text = ""
                            karishou1.Text = ""
                            karishoumei1.Text = ""
                        End If
                        ' With a sub-account number of 1 or more, okikaehojo fills the sub-account
                        ' fields. It is called with 1 for the kari fields and 2 for the kasi
                        ' fields, followed by the row. Otherwise those fields are blanked here.
                        If siwake.karihojono >= 1 Then
                            ' siwake is not passed to okikaehojo. It receives only the side, the 1
                            ' and the row, so those three numbers are all it is given to choose
                            ' the fields it fills.
                            Call okikaehojo(1, 1, i)
                        Else
                            ' With no sub-account number, both the number and name fields are
                            ' cleared so that nothing from an earlier record stays in them.
                            karihojo1.Text = ""
                            karihojomei1.Text = ""
                        End If
                        ' The kasi side repeats the kari steps in the same order: code first, then
                        ' name and tax through kamoku(kasicodeno), then the sub-account through
                        ' okikaehojo with 2 as the first argument.
                        kasikamoku1.Text = siwake.kasicode
                        If siwake.kasicodeno >= 1 Then
                            ' When kasicodeno is 1 or more, it must also be a valid index of
                            ' kamoku, just like karicodeno above.
                            kasikamomei1.Text = kamoku(siwake.kasicodeno).hyoukamomei
                            kasishou1.Text = siwake.kasishouhino
                            kasishoumei1.Text = siwake.kasishouhimei
                        Else
                            kasikamomei1.Text = ""
                            kasishou1.Text = ""
                            kasishoumei1.Text = ""
                        End If
                        If siwake.kasihojono >= 1 Then
                            Call okikaehojo(2, 1, i)
                        Else
                            kasihojo1.Text = ""
                            kasihojomei1.Text = ""
                        End If
                        karikingaku1.Text = siwake.karikingaku
                        kasikingaku1.Text = siwake.kasikingaku
                        ' aitesakino and tekiyouno are shown as numbers. Their text fields below
                        ' come straight from the record, with no lookup.
                        aitesakiban1.Text = siwake.aitesakino
                        ' For a record reset by case 1, 10 or 11, this shows 24 blanks rather than
                        ' an empty field.
                        aitesakimei1.Text = siwake.aitesaki
                        tekiyouban1.Text = siwake.tekiyouno
                        ' A reset record puts 32 blanks here.
                        tekiyoumei1.Text = siwake.tekiyou

                    ' Branches 2 to 6 follow the row 1 steps exactly. A change to one branch must
                    ' be made in all six and in the matching branches of case 8.
                    Case 2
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
                        If siwake.karihojono >= 1 Then
                            ' Example: here i is 2, so okikaehojo is called as (1, 1, 2) and works
                            ' on row 2.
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
                        If siwake.kasihojono >= 1 Then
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

                    Case 3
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
                        If siwake.karihojono >= 1 Then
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
                        If siwake.kasihojono >= 1 Then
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

                    ' Row 4 uses the same lookup rules as row 1. karicodeno and kasicodeno of 1 or
                    ' more must each exist in kamoku.
                    Case 4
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
                        If siwake.karihojono >= 1 Then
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
                        If siwake.kasihojono >= 1 Then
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

                    Case 5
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
                        If siwake.karihojono >= 1 Then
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
                        If siwake.kasihojono >= 1 Then
                            ' Example: for row 5 with kasihojono 3, the call is okikaehojo(2, 1,
                            ' 5). With kasihojono 0, the two kasi sub-account fields of row 5 are
                            ' blanked instead.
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

                    ' Row 6 is the last row. A b of 7 or more stores into hyousiwake(b) and
                    ' densortnum(b) but reaches no branch here.
                    Case 6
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
                        If siwake.karihojono >= 1 Then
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
                        If siwake.kasihojono >= 1 Then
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

            ' Shifts every row down by one to open row 1. The copy runs from 5 down to 1 so that
            ' each slot is read before it is overwritten. Copying upward would spread row 1 into
            ' all six slots. The record that was in slot 6 is dropped. Slot 1 keeps its old
            ' record, which now also sits in slot 2, and row 1 is not redrawn here.
            Case 6

                For i = 5 To 1 Step -1

                    ' Example: with records A to F in slots 1 to 6, the slots hold A, A, B, C, D,
                    ' E after this loop.
                    hyousiwake(i + 1) = hyousiwake(i)
                    ' Each sort number moves with its record, so every slot keeps the number
                    ' paired with the record now in it until the redraw below replaces it.
                    densortnum(i + 1) = densortnum(i)

                Next

                ' Redraws rows 2 to 6 from the shifted records. A slot counts as filled only when
                ' its flag is 1. With any other flag the slot is reset through case 11 and its row
                ' blanked through case 99, as the caller redraws row 1 only. Once this loop ends,
                ' siwake holds the record of slot 6, so a caller cannot rely on what siwake held
                ' before the call.
                For i = 2 To 6

                    ' siwake is loaded first because case 8 stores and shows only what siwake
                    ' holds.
                    siwake = hyousiwake(i)

                    ' Example: if slot 4 now holds a record with flag 0, slot 4 is reset and row 4
                    ' blanked. A slot whose flag is 1 is stored again and drawn through case 8.
                    If siwake.flag = 1 Then

                        ' Case 8 writes densortnum(i) from the record's own densort, and case 11
                        ' writes 0. So for rows 2 to 6 the sort number copied in the loop above is
                        ' replaced either way.
                        Call dataokikae(8, i)

                    Else

                        ' Case 11 clears the slot's record and zeroes its sort number but does not
                        ' touch the screen. That is why case 99 follows it here.
                        Call dataokikae(11, i)
                        Call dataokikae(99, i)

                    End If

                Next

            ' Shifts every row up by one, dropping the record in slot 1. Copying from 2 upward
            ' reads each slot before it is written. The copy never empties slot 6, so slot 6 still
            ' holds its earlier record, the same one slot 5 now holds.
            Case 7

                i = b

                ' Example: with records A to F in slots 1 to 6, the slots hold B, C, D, E, F, F
                ' after this loop.
                For i = 2 To 6

                    hyousiwake(i - 1) = hyousiwake(i)
                    ' Sort numbers shift with their records. Case 8 then overwrites each flagged
                    ' slot's number and case 11 zeroes the others.
                    densortnum(i - 1) = densortnum(i)

                Next

                ' Redraws all six rows: flag 1 is shown, anything else is reset through case 11
                ' only, as the callers redraw rows 1 to 6 next. siwake is left holding slot 6.
                For i = 1 To 6

                    ' siwake must hold the slot's record before case 8 runs, since case 8 reads
                    ' nothing else.
                    siwake = hyousiwake(i)

                    If siwake.flag = 1 Then

                        ' In the example above, if F has flag 1, it is drawn in both row 5 and row
                        ' 6.
                        Call dataokikae(8, i)

                    Else

                        ' An unflagged slot ends with the empty record and a sort number of 0, and
                        ' its row keeps its old text.
                        Call dataokikae(11, i)

                    End If

                Next

            ' Same store-and-show steps as case 5, field for field. Cases 6 and 7 use this case to
            ' redraw rows, so a change to how a row is shown must be made in both cases.
            Case 8

                ' b must be 1 to 6 for a row to be shown. Other values still write hyousiwake(b)
                ' and densortnum(b), as in case 5.
                i = b

                ' When called from cases 6 and 7, siwake was just read from hyousiwake(i), so this
                ' rewrites the same record. Only densortnum(i) actually changes.
                hyousiwake(i) = siwake

                ' Example: a record with densort 12 sets densortnum(i) to 12, whatever sort number
                ' the shift loop carried into that slot.
                densortnum(i) = siwake.densort

                Select Case i

                    Case 1
                        hinyu1.Text = siwake.hi
                        karikamoku1.Text = siwake.karicode
                        ' For a record with karicode 0 and karicodeno 0, the code field shows "0"
                        ' while the name and tax fields are blanked.
                        If siwake.karicodeno >= 1 Then
                            karikamomei1.Text = kamoku(siwake.karicodeno).hyoukamomei
                            karishou1.Text = siwake.karishouhino
                            karishoumei1.Text = siwake.karishouhimei
                        Else
                            karikamomei1.Text = ""
                            karishou1.Text = ""
                            karishoumei1.Text = ""
                        End If
                        If siwake.karihojono >= 1 Then
                            ' i is the slot just stored, so okikaehojo works on the same row as
                            ' the rest of this branch.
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
                        If siwake.kasihojono >= 1 Then
                            Call okikaehojo(2, 1, i)
                        Else
                            kasihojo1.Text = ""
                            kasihojomei1.Text = ""
                        End If
                        ' Amounts, partner and description are written with no condition, so every
                        ' row drawn here gets all six of these fields from siwake.
                        karikingaku1.Text = siwake.karikingaku
                        kasikingaku1.Text = siwake.kasikingaku
                        aitesakiban1.Text = siwake.aitesakino
                        aitesakimei1.Text = siwake.aitesaki
                        tekiyouban1.Text = siwake.tekiyouno
                        tekiyoumei1.Text = siwake.tekiyou

                    ' Rows 2 to 6 follow the same steps as row 1 with their own controls.
                    Case 2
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
                        If siwake.karihojono >= 1 Then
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
                        If siwake.kasihojono >= 1 Then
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

                    Case 3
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
                        If siwake.karihojono >= 1 Then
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
                        If siwake.kasihojono >= 1 Then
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

                    Case 4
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
                        If siwake.karihojono >= 1 Then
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
                        If siwake.kasihojono >= 1 Then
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

                    ' Row 5 is drawn the same way. In case 6 it receives the record that was in
                    ' slot 4 before the shift, and in case 7 the record that was in slot 6.
                    Case 5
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
                        If siwake.karihojono >= 1 Then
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
                        If siwake.kasihojono >= 1 Then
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

                    ' Row 6 is the last row that the redraw loops of cases 6 and 7 reach through
                    ' this case.
                    Case 6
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
                        If siwake.karihojono >= 1 Then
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
                        If siwake.kasihojono >= 1 Then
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

            ' Stores siwake as the record of row b under a sort number one above the row before
            ' it. It then blanks that row's screen fields, so the record is kept while the row
            ' shows empty. Unlike case 5, siwake.densort is not copied into densortnum here.
            Case 9

                ' i takes b and is used for the renumbering, the store, and the choice of row to
                ' blank.
                i = b


                If i <> 0 Then

                    ' Example: densortnum(2) = 7 gives densortnum(3) = 8. For b = 1 the number is
                    ' taken from densortnum(0). With b = 0 the renumbering is skipped, siwake goes
                    ' into slot 0 and no screen field is cleared.
                    densortnum(i) = densortnum(i - 1) + 1

                End If

                ' The record is stored before the fields are blanked. The clearing below touches
                ' only the screen fields and the two dummy sub-account arrays, never hyousiwake.
                hyousiwake(i) = siwake

                ' This Select is a copy of the clearing in case 99, not a call to it, so the two
                ' must be changed together.
                Select Case i

                    Case 1
                        hinyu1.Text = ""
                        karikamoku1.Text = ""
                        karihojo1.Text = ""
                        ' The dummy arrays are zeroed at index i here, even when the record just
                        ' stored has sub-account numbers of its own.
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
                        karikingaku1.Text = ""
                        kasikingaku1.Text = ""
                        aitesakiban1.Text = ""
                        aitesakimei1.Text = ""
                        tekiyouban1.Text = ""
                        tekiyoumei1.Text = ""

                    ' Rows 2 to 6 repeat the row 1 clearing with their own controls.
                    Case 2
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

                    Case 3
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

                    Case 4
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

                    Case 5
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

                    Case 6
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

            ' Resets the records of rows 1 to 6 in hyousiwake to the empty record. densortnum and
            ' all screen fields are left as they are.
            Case 10

                ' Slot 0 is outside this loop, so hyousiwake(0), which case 9 fills when b is 0,
                ' keeps its record.
                For i = 1 To 6

                    ' Each slot is reset in place through With, field by field, with the same
                    ' values case 1 gives siwake.
                    With hyousiwake(i)

                        ' After this loop every slot from 1 to 6 has flag 0, so cases 6 and 7
                        ' would reset all of them rather than show them.
                        .flag = 0
                        .denno = 0
                        .denshurui = 0
                        .denbangou = 0
                        ' densort goes to 0 in each record, but densortnum keeps its old numbers
                        ' until case 0, 5, 8, 9 or 11 writes them.
                        .densort = 0
                        .hi = 0
                        .karicode = 0
                        .karicodeno = 0
                        .karimei = Space(20)
                        .karishouhino = 0
                        .karishouhimei = Space(20)
                        .karihojo = 0
                        .karihojono = 0
                        .karikingaku = 0
                        .kasicode = 0
                        .kasicodeno = 0
                        .kasimei = Space(20)
                        .kasishouhino = 0
                        .kasishouhimei = Space(20)
                        .kasihojo = 0
                        .kasihojono = 0
                        .kasikingaku = 0
                        .aitesakino = 0
                        .aitesaki = Space(24)
                        .tekiyouno = 0
                        .tekiyou = Space(32)
                        .dummydata1 = Space(7)
                        .denban = 0

                    End With

                Next

            ' Resets the record of row b to the empty record. The row's screen fields are not
            ' cleared here; case 99 does that. When called from case 7, a row whose flag is not 1
            ' keeps whatever it last showed until the callers of case 7 redraw rows 1 to 6.
            Case 11

                ' There is no row Select in this case, so any b that is a valid index of
                ' hyousiwake and densortnum, 0 included, is reset.
                i = b

                With hyousiwake(i)

                    ' flag 0 marks the slot as unfilled for the flag tests in cases 6 and 7.
                    .flag = 0
                    .denno = 0
                    .denshurui = 0
                    .denbangou = 0
                    .densort = 0
                    .hi = 0
                    .karicode = 0
                    .karicodeno = 0
                    .karimei = Space(20)
                    .karishouhino = 0
                    .karishouhimei = Space(20)
                    .karihojo = 0
                    .karihojono = 0
                    .karikingaku = 0
                    .kasicode = 0
                    .kasicodeno = 0
                    .kasimei = Space(20)
                    .kasishouhino = 0
                    .kasishouhimei = Space(20)
                    .kasihojo = 0
                    .kasihojono = 0
                    .kasikingaku = 0
                    .aitesakino = 0
                    .aitesaki = Space(24)
                    .tekiyouno = 0
                    .tekiyou = Space(32)
                    .dummydata1 = Space(7)
                    .denban = 0

                End With

                ' densort was just set to 0 above, so densortnum(b) is always 0 after this case.
                densortnum(i) = hyousiwake(i).densort

        End Select

    End Sub

End Class
