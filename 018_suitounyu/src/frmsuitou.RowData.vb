' Moves records between three places: the form's six numbered screen rows, the six-entry buffer
' hyousiwake with its per-row counters in densortnum, and the shared work records siwake,
' AuxiliaryBuffer, dummyaitesaki and DescriptionBuffer. All of this goes through the one routine
' dataokikae, whose first argument picks the action and whose second usually picks the row from 1
' to 6. Several actions call the routine again: clearing all rows runs the row-clear action once
' per row, and the insert shift redraws or blanks each moved entry through other actions. Loading
' a row reads siwake rather than taking the record as an argument, so siwake must be filled before
' the call. Showing a sub-account sets AuxiliaryBuffer first and then hands off to okikaehojo.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class frmsuitou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dispatches on a: 0 clears every row, 99 clears the controls of row b, 1 to 4 each blank one
    ''' shared work record, 5 and 8 show siwake in row b, 6 and 7 shift the buffer for an insert or
    ''' a delete, 9 stores siwake in row b and blanks its controls, 10 blanks the whole buffer and
    ''' 11 blanks buffer entry b. Any other value of a does nothing because there is no Case Else.
    ''' The row actions touch controls only for b from 1 to 6, but cases 5, 9 and 11 still index the
    ''' arrays with b whatever its value.
    ''' </summary>
    Private Sub dataokikae(ByVal a As Integer, ByVal b As Integer)
        'データを画面と入力配列に置き換える
        '1-------------------------------------------------

        Dim stmp As String
        ' i is shared by the cases: it is the loop counter in cases 0, 6, 7 and 10, and a copy of
        ' b in cases 5, 9 and 11.
        Dim i As Integer

        Select Case a
            Case 0  '初期化
                ' Clearing runs action 99 on each row, so afterwards all six screen rows are empty
                ' and all six counters are 0. hyousiwake and the shared records are not touched
                ' here; case 10 is what blanks the buffer.
                For i = 1 To 6
                    densortnum(i) = 0
                    Call dataokikae(99, i)
                Next

            Case 99
                ' Empties every text control of row b. A value of b outside 1 to 6 matches no
                ' branch and changes nothing. The six branches differ only in the control suffix,
                ' so a control added to a row must be cleared in all six branches here and again
                ' in case 9.
                Select Case b
                    Case 1
                        hinyu1.Text = ""
                        karikamoku1.Text = ""
                        karihojo1.Text = ""
                        ' dummykarihojono(b) is the only array slot reset by this action; the
                        ' row's hyousiwake entry and its densortnum counter keep their values.
                        dummykarihojono(b) = 0
                        karikamomei1.Text = ""
                        karishou1.Text = ""
                        karishoumei1.Text = ""
                        karihojomei1.Text = ""
                        karikingaku1.Text = ""
                        kasikingaku1.Text = ""
                        zannyu1.Text = ""
                        aitesakiban1.Text = ""
                        aitesakimei1.Text = ""
                        tekiyouban1.Text = ""
                        tekiyoumei1.Text = ""
                    Case 2
                        hinyu2.Text = ""
                        karikamoku2.Text = ""
                        karihojo2.Text = ""
                        dummykarihojono(b) = 0
                        karikamomei2.Text = ""
                        karishou2.Text = ""
                        karishoumei2.Text = ""
                        karihojomei2.Text = ""
                        karikingaku2.Text = ""
                        kasikingaku2.Text = ""
                        zannyu2.Text = ""
                        aitesakiban2.Text = ""
                        aitesakimei2.Text = ""
                        tekiyouban2.Text = ""
                        tekiyoumei2.Text = ""
                    Case 3
                        hinyu3.Text = ""
                        karikamoku3.Text = ""
                        karihojo3.Text = ""
                        dummykarihojono(b) = 0
                        karikamomei3.Text = ""
                        karishou3.Text = ""
                        karishoumei3.Text = ""
                        karihojomei3.Text = ""
                        karikingaku3.Text = ""
                        kasikingaku3.Text = ""
                        zannyu3.Text = ""
                        aitesakiban3.Text = ""
                        aitesakimei3.Text = ""
                        tekiyouban3.Text = ""
                        tekiyoumei3.Text = ""
                    Case 4
                        hinyu4.Text = ""
                        karikamoku4.Text = ""
                        karihojo4.Text = ""
                        dummykarihojono(b) = 0
                        karikamomei4.Text = ""
                        karishou4.Text = ""
                        karishoumei4.Text = ""
                        karihojomei4.Text = ""
                        karikingaku4.Text = ""
                        kasikingaku4.Text = ""
                        zannyu4.Text = ""
                        aitesakiban4.Text = ""
                        aitesakimei4.Text = ""
                        tekiyouban4.Text = ""
                        tekiyoumei4.Text = ""
                    Case 5
                        hinyu5.Text = ""
                        karikamoku5.Text = ""
                        karihojo5.Text = ""
                        dummykarihojono(b) = 0
                        karikamomei5.Text = ""
                        karishou5.Text = ""
                        karishoumei5.Text = ""
                        karihojomei5.Text = ""
                        karikingaku5.Text = ""
                        kasikingaku5.Text = ""
                        zannyu5.Text = ""
                        aitesakiban5.Text = ""
                        aitesakimei5.Text = ""
                        tekiyouban5.Text = ""
                        tekiyoumei5.Text = ""
                    Case 6
                        hinyu6.Text = ""
                        karikamoku6.Text = ""
                        karihojo6.Text = ""
                        dummykarihojono(b) = 0
                        karikamomei6.Text = ""
                        karishou6.Text = ""
                        karishoumei6.Text = ""
                        karihojomei6.Text = ""
                        karikingaku6.Text = ""
                        kasikingaku6.Text = ""
                        zannyu6.Text = ""
                        aitesakiban6.Text = ""
                        aitesakimei6.Text = ""
                        tekiyouban6.Text = ""
                        tekiyoumei6.Text = ""
                End Select

            Case 1
                ' Resets siwake to a blank record: numbers become 0 and names become space strings
                ' of fixed width. The widths are 20 for each account and sub-item name, 24 for
                ' aitesaki, 32 for tekiyou and 7 for dummydata1. Cases 10 and 11 use the same
                ' widths, so a blank made by either route matches this one field by field.
                siwake.flag = 0
                siwake.denno = 0
                siwake.denshurui = 0
                siwake.denbangou = 0
                siwake.densort = 0
                siwake.hi = 0
                siwake.karicode = 0
                siwake.karicodeno = 0
                siwake.karimei = Space(20)
                siwake.karishouhino = 0
                siwake.karishouhimei = Space(20)
                siwake.karihojo = 0
                siwake.karihojono = 0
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
                siwake.aitesaki = Space(24)
                siwake.tekiyouno = 0
                siwake.tekiyou = Space(32)
                ' The fully qualified Microsoft.VisualBasic.Space is the same function that the
                ' unqualified Space calls elsewhere in this routine.
                siwake.dummydata1 = Microsoft.VisualBasic.Space(7)
                siwake.denban = 0

            Case 2
                ' Blanks AuxiliaryBuffer, with a 1-character senkana and a 24-character mei. Case
                ' 5 later replaces the whole record with a hyouhojo entry before it calls
                ' okikaehojo.
                AuxiliaryBuffer.kakunin = 0
                AuxiliaryBuffer.hojono = 0
                AuxiliaryBuffer.hojo = 0
                AuxiliaryBuffer.kamokuno = 0
                AuxiliaryBuffer.kamokucode = 0
                AuxiliaryBuffer.senkana = Space(1)
                AuxiliaryBuffer.mei = Space(24)

            Case 3
                ' Blanks dummyaitesaki the same way. Its mei is 24 wide, the same width as
                ' siwake.aitesaki.
                dummyaitesaki.kakunin = 0
                dummyaitesaki.aitesakino = 0
                dummyaitesaki.kamokuno = 0
                dummyaitesaki.kamokucode = 0
                dummyaitesaki.senkana = Space(1)
                dummyaitesaki.mei = Space(24)

            Case 4
                ' DescriptionBuffer gets a 32-wide mei, the same width that siwake.tekiyou is
                ' given in case 1.
                DescriptionBuffer.kakunin = 0
                DescriptionBuffer.DescriptionNumber = 0
                DescriptionBuffer.kamokuno = 0
                DescriptionBuffer.kamokucode = 0
                DescriptionBuffer.senkana = Space(1)
                DescriptionBuffer.mei = Space(32)

            Case 5 'dbからコピー
                '======================================================================
                'dbから画面にコピー
                '=======================================================================
                i = b
                ' The whole siwake record is stored as row b's buffer entry before any control is
                ' written. The row counter is then taken from its densort, so after this action
                ' hyousiwake(b).densort and densortnum(b) agree. With b outside 1 to 6, these two
                ' array writes are the only effect.
                hyousiwake(i) = siwake
                densortnum(i) = siwake.densort
                '--------------------------------------------------------------------------------------------------
                Select Case i
                    Case 1
                        ' The date column shows hi as a plain number string; for example, 15 is
                        ' shown as "15".
                        hinyu1.Text = CStr(siwake.hi)
                        ' A row shows the side opposite the account held in suikamoku. When the
                        ' kari code equals suikamoku.kamokucode, the kari-named columns are filled
                        ' from the kasi fields (code, name, sub-item, sub-account), while the
                        ' amount still comes from karikingaku. When neither code matches, both
                        ' amount boxes end up empty and the account columns keep whatever text
                        ' they already had. A row that was not cleared first can therefore still
                        ' show earlier codes.
                        If siwake.karicode = suikamoku.kamokucode Then
                            karikamoku1.Text = CStr(siwake.kasicode)
                            ' The code is read back through the control's Value just after being
                            ' written as text. A counter-account code of 0 therefore takes this
                            ' branch: the name column gets the fixed label and only the amount is
                            ' written. The sub-item and sub-account columns are left as they were.
                            If Val(karikamoku1.Value) = 0 Then
                                karikamomei1.Text = "諸　口"
                                karikingaku1.Text = CStr(siwake.karikingaku)
                            Else
                                ' kasicodeno is an index into kamoku, not the account code itself;
                                ' the displayed name is that entry's hyoukamomei.
                                karikamomei1.Text = kamoku(siwake.kasicodeno).hyoukamomei
                                karishou1.Text = CStr(siwake.kasishouhino)
                                karishoumei1.Text = siwake.kasishouhimei
                                ' A sub-account number of 0 or less means there is none: the
                                ' column shows "0" and the name is emptied.
                                If siwake.kasihojono >= 1 Then
                                    ' Linear search of hyouhojo from 1 to hojomax for an entry
                                    ' whose hojono equals the record's sub-account number. Exit
                                    ' For keeps the first match if numbers repeat.
                                    For j As Integer = 1 To hojomax
                                        If hyouhojo(j).hojono = siwake.kasihojono Then
                                            AuxiliaryBuffer = hyouhojo(j)
                                            Exit For
                                        End If
                                    Next
                                    ' okikaehojo is called after the loop whether or not a match
                                    ' was found. With no match, AuxiliaryBuffer still holds
                                    ' whatever was last put in it. The first two arguments are
                                    ' fixed at 1, and the row number i is passed through.
                                    Call okikaehojo(1, 1, i)
                                Else
                                    karihojo1.Text = CStr(0)
                                    karihojomei1.Text = ""
                                End If
                                karikingaku1.Text = CStr(siwake.karikingaku)
                            End If
                        Else
                            ' With exactly one side matching the suikamoku code, one amount box
                            ' holds a value and the other is emptied. When both sides match, both
                            ' boxes are filled.
                            karikingaku1.Text = ""
                        End If
                        ' Mirror of the block above for the kasi side. If kasicode is the
                        ' suikamoku account, the same kari-named columns show the kari code, name,
                        ' sub-item and sub-account, and the amount goes to kasikingaku. When both
                        ' codes match, this block runs second and its values replace those just
                        ' written in the shared columns.
                        If siwake.kasicode = suikamoku.kamokucode Then
                            karikamoku1.Text = CStr(siwake.karicode)
                            If Val(karikamoku1.Value) = 0 Then
                                karikamomei1.Text = "諸　口"
                                kasikingaku1.Text = CStr(siwake.kasikingaku)
                            Else
                                ' Here the index into kamoku is karicodeno, the kari side's entry.
                                karikamomei1.Text = kamoku(siwake.karicodeno).hyoukamomei
                                karishou1.Text = CStr(siwake.karishouhino)
                                karishoumei1.Text = siwake.karishouhimei
                                ' Same lookup as the kasi side above, this time on karihojono,
                                ' again ending in okikaehojo for row i.
                                If siwake.karihojono >= 1 Then
                                    For j As Integer = 1 To hojomax
                                        If hyouhojo(j).hojono = siwake.karihojono Then
                                            AuxiliaryBuffer = hyouhojo(j)
                                            Exit For
                                        End If
                                    Next
                                    Call okikaehojo(1, 1, i)
                                Else
                                    karihojo1.Text = CStr(0)
                                    karihojomei1.Text = ""
                                End If
                                kasikingaku1.Text = CStr(siwake.kasikingaku)
                            End If
                        Else
                            kasikingaku1.Text = ""
                        End If
                        ' The counterparty and description numbers are shown unchanged. Their
                        ' texts are trimmed of the leading and trailing spaces that pad them to
                        ' widths 24 and 32.
                        aitesakiban1.Text = CStr(siwake.aitesakino)
                        stmp = siwake.aitesaki
                        aitesakimei1.Text = Trim(stmp)
                        tekiyouban1.Text = CStr(siwake.tekiyouno)
                        stmp = siwake.tekiyou
                        tekiyoumei1.Text = Trim(stmp)

                    ' Rows 2 to 6 repeat row 1's logic exactly, each with its own numbered
                    ' controls. A change to the display rule must be made in all six branches to
                    ' keep the rows consistent.
                    Case 2
                        hinyu2.Text = CStr(siwake.hi)
                        If siwake.karicode = suikamoku.kamokucode Then
                            karikamoku2.Text = CStr(siwake.kasicode)
                            If Val(karikamoku2.Value) = 0 Then
                                karikamomei2.Text = "諸　口"
                                karikingaku2.Text = CStr(siwake.karikingaku)
                            Else
                                karikamomei2.Text = kamoku(siwake.kasicodeno).hyoukamomei
                                karishou2.Text = CStr(siwake.kasishouhino)
                                karishoumei2.Text = siwake.kasishouhimei
                                If siwake.kasihojono >= 1 Then
                                    For j As Integer = 1 To hojomax
                                        If hyouhojo(j).hojono = siwake.kasihojono Then
                                            AuxiliaryBuffer = hyouhojo(j)
                                            Exit For
                                        End If
                                    Next
                                    Call okikaehojo(1, 1, i)
                                Else
                                    karihojo2.Text = CStr(0)
                                    karihojomei2.Text = ""
                                End If
                                karikingaku2.Text = CStr(siwake.karikingaku)
                            End If
                        Else
                            karikingaku2.Text = ""
                        End If
                        ' As in row 1, if both codes equal the suikamoku code, this block runs
                        ' last and decides what karikamoku2, its name and its sub-columns show.
                        If siwake.kasicode = suikamoku.kamokucode Then
                            karikamoku2.Text = CStr(siwake.karicode)
                            If Val(karikamoku2.Value) = 0 Then
                                karikamomei2.Text = "諸　口"
                                kasikingaku2.Text = CStr(siwake.kasikingaku)
                            Else
                                karikamomei2.Text = kamoku(siwake.karicodeno).hyoukamomei
                                karishou2.Text = CStr(siwake.karishouhino)
                                karishoumei2.Text = siwake.karishouhimei
                                If siwake.karihojono >= 1 Then
                                    For j As Integer = 1 To hojomax
                                        If hyouhojo(j).hojono = siwake.karihojono Then
                                            AuxiliaryBuffer = hyouhojo(j)
                                            Exit For
                                        End If
                                    Next
                                    Call okikaehojo(1, 1, i)
                                Else
                                    karihojo2.Text = CStr(0)
                                    karihojomei2.Text = ""
                                End If
                                kasikingaku2.Text = CStr(siwake.kasikingaku)
                            End If
                        Else
                            kasikingaku2.Text = ""
                        End If
                        aitesakiban2.Text = CStr(siwake.aitesakino)
                        stmp = siwake.aitesaki
                        aitesakimei2.Text = Trim(stmp)
                        tekiyouban2.Text = CStr(siwake.tekiyouno)
                        stmp = siwake.tekiyou
                        tekiyoumei2.Text = Trim(stmp)

                    Case 3
                        hinyu3.Text = CStr(siwake.hi)
                        If siwake.karicode = suikamoku.kamokucode Then
                            karikamoku3.Text = CStr(siwake.kasicode)
                            If Val(karikamoku3.Value) = 0 Then
                                karikamomei3.Text = "諸　口"
                                karikingaku3.Text = CStr(siwake.karikingaku)
                            Else
                                karikamomei3.Text = kamoku(siwake.kasicodeno).hyoukamomei
                                karishou3.Text = CStr(siwake.kasishouhino)
                                karishoumei3.Text = siwake.kasishouhimei
                                If siwake.kasihojono >= 1 Then
                                    For j As Integer = 1 To hojomax
                                        If hyouhojo(j).hojono = siwake.kasihojono Then
                                            AuxiliaryBuffer = hyouhojo(j)
                                            Exit For
                                        End If
                                    Next
                                    Call okikaehojo(1, 1, i)
                                Else
                                    karihojo3.Text = CStr(0)
                                    karihojomei3.Text = ""
                                End If
                                karikingaku3.Text = CStr(siwake.karikingaku)
                            End If
                        Else
                            karikingaku3.Text = ""
                        End If
                        ' The same override order holds for row 3: the kasi-side test runs after
                        ' the kari-side test, so its writes are the ones left on screen when both
                        ' match.
                        If siwake.kasicode = suikamoku.kamokucode Then
                            karikamoku3.Text = CStr(siwake.karicode)
                            If Val(karikamoku3.Value) = 0 Then
                                karikamomei3.Text = "諸　口"
                                kasikingaku3.Text = CStr(siwake.kasikingaku)
                            Else
                                karikamomei3.Text = kamoku(siwake.karicodeno).hyoukamomei
                                karishou3.Text = CStr(siwake.karishouhino)
                                karishoumei3.Text = siwake.karishouhimei
                                If siwake.karihojono >= 1 Then
                                    For j As Integer = 1 To hojomax
                                        If hyouhojo(j).hojono = siwake.karihojono Then
                                            AuxiliaryBuffer = hyouhojo(j)
                                            Exit For
                                        End If
                                    Next
                                    Call okikaehojo(1, 1, i)
                                Else
                                    karihojo3.Text = CStr(0)
                                    karihojomei3.Text = ""
                                End If
                                kasikingaku3.Text = CStr(siwake.kasikingaku)
                            End If
                        Else
                            kasikingaku3.Text = ""
                        End If
                        aitesakiban3.Text = CStr(siwake.aitesakino)
                        stmp = siwake.aitesaki
                        aitesakimei3.Text = Trim(stmp)
                        tekiyouban3.Text = CStr(siwake.tekiyouno)
                        stmp = siwake.tekiyou
                        tekiyoumei3.Text = Trim(stmp)

                    Case 4
                        hinyu4.Text = CStr(siwake.hi)
                        ' Example: with suikamoku.kamokucode 100, a record with karicode 100 and
                        ' kasicode 200 puts "200" in karikamoku4 and the kari amount in
                        ' karikingaku4. The Else of the next block then empties kasikingaku4.
                        If siwake.karicode = suikamoku.kamokucode Then
                            karikamoku4.Text = CStr(siwake.kasicode)
                            If Val(karikamoku4.Value) = 0 Then
                                karikamomei4.Text = "諸　口"
                                karikingaku4.Text = CStr(siwake.karikingaku)
                            Else
                                karikamomei4.Text = kamoku(siwake.kasicodeno).hyoukamomei
                                karishou4.Text = CStr(siwake.kasishouhino)
                                karishoumei4.Text = siwake.kasishouhimei
                                If siwake.kasihojono >= 1 Then
                                    For j As Integer = 1 To hojomax
                                        If hyouhojo(j).hojono = siwake.kasihojono Then
                                            AuxiliaryBuffer = hyouhojo(j)
                                            Exit For
                                        End If
                                    Next
                                    Call okikaehojo(1, 1, i)
                                Else
                                    karihojo4.Text = CStr(0)
                                    karihojomei4.Text = ""
                                End If
                                karikingaku4.Text = CStr(siwake.karikingaku)
                            End If
                        Else
                            karikingaku4.Text = ""
                        End If
                        ' Row 4's kasi-side block, with the same rules as row 1.
                        If siwake.kasicode = suikamoku.kamokucode Then
                            karikamoku4.Text = CStr(siwake.karicode)
                            If Val(karikamoku4.Value) = 0 Then
                                karikamomei4.Text = "諸　口"
                                kasikingaku4.Text = CStr(siwake.kasikingaku)
                            Else
                                karikamomei4.Text = kamoku(siwake.karicodeno).hyoukamomei
                                karishou4.Text = CStr(siwake.karishouhino)
                                karishoumei4.Text = siwake.karishouhimei
                                If siwake.karihojono >= 1 Then
                                    For j As Integer = 1 To hojomax
                                        If hyouhojo(j).hojono = siwake.karihojono Then
                                            AuxiliaryBuffer = hyouhojo(j)
                                            Exit For
                                        End If
                                    Next
                                    Call okikaehojo(1, 1, i)
                                Else
                                    karihojo4.Text = CStr(0)
                                    karihojomei4.Text = ""
                                End If
                                kasikingaku4.Text = CStr(siwake.kasikingaku)
                            End If
                        Else
                            kasikingaku4.Text = ""
                        End If
                        aitesakiban4.Text = CStr(siwake.aitesakino)
                        stmp = siwake.aitesaki
                        aitesakimei4.Text = Trim(stmp)
                        tekiyouban4.Text = CStr(siwake.tekiyouno)
                        stmp = siwake.tekiyou
                        tekiyoumei4.Text = Trim(stmp)
                    Case 5
                        hinyu5.Text = CStr(siwake.hi)
                        If siwake.karicode = suikamoku.kamokucode Then
                            karikamoku5.Text = CStr(siwake.kasicode)
                            If Val(karikamoku5.Value) = 0 Then
                                karikamomei5.Text = "諸　口"
                                karikingaku5.Text = CStr(siwake.karikingaku)
                            Else
                                karikamomei5.Text = kamoku(siwake.kasicodeno).hyoukamomei
                                karishou5.Text = CStr(siwake.kasishouhino)
                                karishoumei5.Text = siwake.kasishouhimei
                                If siwake.kasihojono >= 1 Then
                                    For j As Integer = 1 To hojomax
                                        If hyouhojo(j).hojono = siwake.kasihojono Then
                                            AuxiliaryBuffer = hyouhojo(j)
                                            Exit For
                                        End If
                                    Next
                                    Call okikaehojo(1, 1, i)
                                Else
                                    karihojo5.Text = CStr(0)
                                    karihojomei5.Text = ""
                                End If
                                karikingaku5.Text = CStr(siwake.karikingaku)
                            End If
                        Else
                            karikingaku5.Text = ""
                        End If
                        ' Example: with suikamoku.kamokucode 100, karicode 300 and kasicode 100,
                        ' the block above empties karikingaku5. This block writes "300" into
                        ' karikamoku5 and the kasi amount into kasikingaku5.
                        If siwake.kasicode = suikamoku.kamokucode Then
                            karikamoku5.Text = CStr(siwake.karicode)
                            If Val(karikamoku5.Value) = 0 Then
                                karikamomei5.Text = "諸　口"
                                kasikingaku5.Text = CStr(siwake.kasikingaku)
                            Else
                                karikamomei5.Text = kamoku(siwake.karicodeno).hyoukamomei
                                karishou5.Text = CStr(siwake.karishouhino)
                                karishoumei5.Text = siwake.karishouhimei
                                If siwake.karihojono >= 1 Then
                                    For j As Integer = 1 To hojomax
                                        If hyouhojo(j).hojono = siwake.karihojono Then
                                            AuxiliaryBuffer = hyouhojo(j)
                                            Exit For
                                        End If
                                    Next
                                    Call okikaehojo(1, 1, i)
                                Else
                                    karihojo5.Text = CStr(0)
                                    karihojomei5.Text = ""
                                End If
                                kasikingaku5.Text = CStr(siwake.kasikingaku)
                            End If
                        Else
                            kasikingaku5.Text = ""
                        End If
                        aitesakiban5.Text = CStr(siwake.aitesakino)
                        stmp = siwake.aitesaki
                        aitesakimei5.Text = Trim(stmp)
                        tekiyouban5.Text = CStr(siwake.tekiyouno)
                        stmp = siwake.tekiyou
                        tekiyoumei5.Text = Trim(stmp)
                    Case 6
                        hinyu6.Text = CStr(siwake.hi)
                        If siwake.karicode = suikamoku.kamokucode Then
                            karikamoku6.Text = CStr(siwake.kasicode)
                            ' Example: with karicode equal to the suikamoku code and kasicode 0,
                            ' karikamoku6 shows "0" and Val gives 0. The row then shows the fixed
                            ' label and the kari amount, and no sub-account lookup happens.
                            If Val(karikamoku6.Value) = 0 Then
                                karikamomei6.Text = "諸　口"
                                karikingaku6.Text = CStr(siwake.karikingaku)
                            Else
                                karikamomei6.Text = kamoku(siwake.kasicodeno).hyoukamomei
                                karishou6.Text = CStr(siwake.kasishouhino)
                                karishoumei6.Text = siwake.kasishouhimei
                                If siwake.kasihojono >= 1 Then
                                    For j As Integer = 1 To hojomax
                                        If hyouhojo(j).hojono = siwake.kasihojono Then
                                            AuxiliaryBuffer = hyouhojo(j)
                                            Exit For
                                        End If
                                    Next
                                    Call okikaehojo(1, 1, i)
                                Else
                                    karihojo6.Text = CStr(0)
                                    karihojomei6.Text = ""
                                End If
                                karikingaku6.Text = CStr(siwake.karikingaku)
                            End If
                        Else
                            karikingaku6.Text = ""
                        End If
                        ' Row 6's kasi-side block, with the same rules as row 1.
                        If siwake.kasicode = suikamoku.kamokucode Then
                            karikamoku6.Text = CStr(siwake.karicode)
                            If Val(karikamoku6.Value) = 0 Then
                                karikamomei6.Text = "諸　口"
                                kasikingaku6.Text = CStr(siwake.kasikingaku)
                            Else
                                karikamomei6.Text = kamoku(siwake.karicodeno).hyoukamomei
                                karishou6.Text = CStr(siwake.karishouhino)
                                karishoumei6.Text = siwake.karishouhimei
                                If siwake.karihojono >= 1 Then
                                    For j As Integer = 1 To hojomax
                                        If hyouhojo(j).hojono = siwake.karihojono Then
                                            AuxiliaryBuffer = hyouhojo(j)
                                            Exit For
                                        End If
                                    Next
                                    Call okikaehojo(1, 1, i)
                                Else
                                    karihojo6.Text = CStr(0)
                                    karihojomei6.Text = ""
                                End If
                                kasikingaku6.Text = CStr(siwake.kasikingaku)
                            End If
                        Else
                            kasikingaku6.Text = ""
                        End If
                        ' As in every row, the counterparty and description columns are written
                        ' last and do not depend on which side matched.
                        aitesakiban6.Text = CStr(siwake.aitesakino)
                        stmp = siwake.aitesaki
                        aitesakimei6.Text = Trim(stmp)
                        tekiyouban6.Text = CStr(siwake.tekiyouno)
                        stmp = siwake.tekiyou
                        tekiyoumei6.Text = Trim(stmp)
                End Select
                '----------------------------------------

            Case 6  '追加時のバッファカウントアップ
                ' Opens row 1 for an insert by moving entries 1 to 5 down to 2 to 6. The loop
                ' walks from 5 back to 1 so each entry is copied before it is overwritten, and the
                ' old entry 6 is dropped. Entry 1 is left as it was, so it equals entry 2 until
                ' the caller fills it, for example through case 9.
                For i = 5 To 1 Step -1
                    hyousiwake(i + 1) = hyousiwake(i)
                    densortnum(i + 1) = densortnum(i)
                Next i
                For i = 2 To 6
                    ' Each moved entry is redrawn from the buffer, with siwake as the carrier.
                    ' Flag 1 goes through case 8, which runs case 5 and so also resets
                    ' densortnum(i) from the entry's densort. Any other flag blanks the buffer
                    ' entry through case 11, which sets densortnum(i) to 0 but leaves that row's
                    ' controls showing their old text. Afterwards siwake holds entry 6.
                    siwake = hyousiwake(i)
                    If siwake.flag = 1 Then
                        Call dataokikae(8, i)
                    Else
                        Call dataokikae(11, i)
                    End If
                Next

            Case 7 '削除時のバッファカウントダウン
                ' The value shown in row 1's zannyu control is saved in maezandata before entry 1
                ' is overwritten by entry 2.
                maezandata = CLng(zannyu1.Value)
                ' The loop below overwrites i at once, so b has no effect in this action.
                i = b
                ' Moves entries 2 to 6 up to 1 to 5 in ascending order, so each entry is read
                ' before it is overwritten. Entry 6 keeps its old value, so entries 5 and 6 are
                ' equal afterwards. Unlike case 6, nothing is redrawn here; the screen rows show
                ' the old data until they are reloaded.
                For i = 2 To 6
                    hyousiwake(i - 1) = hyousiwake(i)
                    densortnum(i - 1) = densortnum(i)
                Next


            Case 8  '前残のチェック
                ' Delegates to case 5 for row b, so siwake must already hold the record. Case 6
                ' reaches the display through this route.
                Call dataokikae(5, b)


            Case 9  'ブランクに初期化
                i = b

                ' b = 0 skips the counter update, and b = 1 bases its counter on densortnum(0).
                If i <> 0 Then
                    ' The counter is one more than the counter of the row before it, for example
                    ' 5 when that row holds 4. hyousiwake(i).densort keeps whatever siwake held,
                    ' so the two can differ after this case.
                    densortnum(i) = densortnum(i - 1) + 1
                End If
                ' Stores the current siwake as entry i without looking at its fields, then clears
                ' row i on screen. With b = 0 the store goes to entry 0 and no control changes.
                hyousiwake(i) = siwake

                ' This clearing matches case 99 control for control but indexes dummykarihojono
                ' with i. Keep the two lists in step when a row gains a control.
                Select Case i
                    Case 1
                        hinyu1.Text = ""
                        karikamoku1.Text = ""
                        karihojo1.Text = ""
                        dummykarihojono(i) = 0
                        karikamomei1.Text = ""
                        karishou1.Text = ""
                        karishoumei1.Text = ""
                        karihojomei1.Text = ""
                        karikingaku1.Text = ""
                        kasikingaku1.Text = ""
                        zannyu1.Text = ""
                        aitesakiban1.Text = ""
                        aitesakimei1.Text = ""
                        tekiyouban1.Text = ""
                        tekiyoumei1.Text = ""
                    Case 2
                        hinyu2.Text = ""
                        karikamoku2.Text = ""
                        karihojo2.Text = ""
                        dummykarihojono(i) = 0
                        karikamomei2.Text = ""
                        karishou2.Text = ""
                        karishoumei2.Text = ""
                        karihojomei2.Text = ""
                        karikingaku2.Text = ""
                        kasikingaku2.Text = ""
                        zannyu2.Text = ""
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
                        karikingaku3.Text = ""
                        kasikingaku3.Text = ""
                        zannyu3.Text = ""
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
                        karikingaku4.Text = ""
                        kasikingaku4.Text = ""
                        zannyu4.Text = ""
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
                        karikingaku5.Text = ""
                        kasikingaku5.Text = ""
                        zannyu5.Text = ""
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
                        karikingaku6.Text = ""
                        kasikingaku6.Text = ""
                        zannyu6.Text = ""
                        aitesakiban6.Text = ""
                        aitesakimei6.Text = ""
                        tekiyouban6.Text = ""
                        tekiyoumei6.Text = ""
                End Select

            Case 10 'すべてブランク
                ' Blanks all six buffer entries field by field, with the same values case 1 gives
                ' siwake. densortnum and the screen are left alone; a blank screen needs case 0 as
                ' well.
                For i = 1 To 6
                    hyousiwake(i).flag = 0
                    hyousiwake(i).denno = 0
                    hyousiwake(i).denshurui = 0
                    hyousiwake(i).denbangou = 0
                    hyousiwake(i).densort = 0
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
                    hyousiwake(i).dummydata1 = Microsoft.VisualBasic.Space(7)
                    hyousiwake(i).denban = 0
                Next i

            Case 11   'ブランクに初期化
                i = b
                ' Blanks buffer entry b as case 10 does for all six, and leaves that row's
                ' controls as they are.
                hyousiwake(i).flag = 0
                hyousiwake(i).denno = 0
                hyousiwake(i).denshurui = 0
                hyousiwake(i).denbangou = 0
                hyousiwake(i).densort = 0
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
                hyousiwake(i).dummydata1 = Microsoft.VisualBasic.Space(7)
                hyousiwake(i).denban = 0
                ' densort was just set to 0, so this line leaves densortnum(b) at 0. It keeps the
                ' counter and the entry in step, as case 5 does.
                densortnum(i) = hyousiwake(i).densort
        End Select
    End Sub

End Class
