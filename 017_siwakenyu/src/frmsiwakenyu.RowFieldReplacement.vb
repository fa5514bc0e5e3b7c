' Applies replacement actions to one of six numbered entry rows on this form, with one integer
' picking the action and another picking the row. okikaetekiyou and okikaeaitesaki work on
' parallel sets of controls. Codes 1 and 2 show the first four characters of a row's kari- or
' kasi- name in lblkamo and pass that row's code to a lookup routine. Code 3 clears a row's number
' and copies the name from the row above, code 5 looks up the row's own number and fills its name,
' and code 9 clears the number. okikaekingaku clears an amount or copies a kari amount across to
' the kasi amount of the same row, and okikaeshou writes or clears a row's pair of shou fields
' from values held on the form. Any code or row with no matching Case changes nothing and raises
' no error.
Partial Public Class frmsiwakenyu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' b selects the action and c the row, 1 to 6. Any b other than 1, 2, 3, 5 or 9, or any c
    ''' outside 1 to 6, falls through every Select and leaves the form unchanged.
    ''' </summary>
    Private Sub okikaetekiyou(b As Integer, c As Integer)
        Select Case b
            Case 1
                Select Case c
                    Case 1
                        ' Mid with start 1 and length 4 keeps at most four characters: a
                        ' six-character name such as ABCDEF shows as ABCD, while a two-character
                        ' name shows whole. The label is set before the lookup call, so it already
                        ' holds this row's name when tekiyounyusen runs.
                        lblkamo.Text = Mid(karikamomei1.Text, 1, 4)
                        Call tekiyounyusen(1, karikamoku1.Value, 0)
                    Case 2
                        lblkamo.Text = Mid(karikamomei2.Text, 1, 4)
                        Call tekiyounyusen(1, karikamoku2.Value, 0)
                    Case 3
                        lblkamo.Text = Mid(karikamomei3.Text, 1, 4)
                        Call tekiyounyusen(1, karikamoku3.Value, 0)
                    Case 4
                        lblkamo.Text = Mid(karikamomei4.Text, 1, 4)
                        Call tekiyounyusen(1, karikamoku4.Value, 0)
                    Case 5
                        lblkamo.Text = Mid(karikamomei5.Text, 1, 4)
                        Call tekiyounyusen(1, karikamoku5.Value, 0)
                    Case 6
                        lblkamo.Text = Mid(karikamomei6.Text, 1, 4)
                        Call tekiyounyusen(1, karikamoku6.Value, 0)
                End Select
            ' These are the same steps as code 1, reading the kasi- controls of the row. The first
            ' argument to tekiyounyusen is 1 here as well, so the two codes differ only in which
            ' controls are read.
            Case 2
                Select Case c
                    Case 1
                        lblkamo.Text = Mid(kasikamomei1.Text, 1, 4)
                        Call tekiyounyusen(1, kasikamoku1.Value, 0)
                    Case 2
                        lblkamo.Text = Mid(kasikamomei2.Text, 1, 4)
                        Call tekiyounyusen(1, kasikamoku2.Value, 0)
                    Case 3
                        lblkamo.Text = Mid(kasikamomei3.Text, 1, 4)
                        Call tekiyounyusen(1, kasikamoku3.Value, 0)
                    Case 4
                        lblkamo.Text = Mid(kasikamomei4.Text, 1, 4)
                        Call tekiyounyusen(1, kasikamoku4.Value, 0)
                    Case 5
                        lblkamo.Text = Mid(kasikamomei5.Text, 1, 4)
                        Call tekiyounyusen(1, kasikamoku5.Value, 0)
                    Case 6
                        lblkamo.Text = Mid(kasikamomei6.Text, 1, 4)
                        Call tekiyounyusen(1, kasikamoku6.Value, 0)
                End Select
            ' Row 1 has no Case here because it has no row above it, so code 3 with c = 1 does
            ' nothing. For c = 4, for example, tekiyouban4 is emptied and tekiyoumei4 takes
            ' whatever text tekiyoumei3 holds at that moment.
            Case 3
                Select Case c
                    Case 2
                        tekiyouban2.Text = ""
                        tekiyoumei2.Text = tekiyoumei1.Text
                    Case 3
                        tekiyouban3.Text = ""
                        tekiyoumei3.Text = tekiyoumei2.Text
                    Case 4
                        tekiyouban4.Text = ""
                        tekiyoumei4.Text = tekiyoumei3.Text
                    Case 5
                        tekiyouban5.Text = ""
                        tekiyoumei5.Text = tekiyoumei4.Text
                    Case 6
                        tekiyouban6.Text = ""
                        tekiyoumei6.Text = tekiyoumei5.Text
                End Select
            ' The lookup is called with 3 and the row's own number, not an account code. The row's
            ' name is then read from DescriptionBuffer.mei after that call returns, and Trim drops
            ' leading and trailing spaces, so a padded value such as "  Rent  " is stored as
            ' "Rent".
            Case 5
                Select Case c
                    Case 1
                        ' Row 1 is handled here, unlike code 3, because the lookup uses only this
                        ' row's own number.
                        Call tekiyounyusen(3, tekiyouban1.Value, 0)
                        tekiyoumei1.Text = Trim(DescriptionBuffer.mei)
                    Case 2
                        Call tekiyounyusen(3, tekiyouban2.Value, 0)
                        tekiyoumei2.Text = Trim(DescriptionBuffer.mei)
                    Case 3
                        Call tekiyounyusen(3, tekiyouban3.Value, 0)
                        tekiyoumei3.Text = Trim(DescriptionBuffer.mei)
                    Case 4
                        Call tekiyounyusen(3, tekiyouban4.Value, 0)
                        tekiyoumei4.Text = Trim(DescriptionBuffer.mei)
                    Case 5
                        Call tekiyounyusen(3, tekiyouban5.Value, 0)
                        tekiyoumei5.Text = Trim(DescriptionBuffer.mei)
                    Case 6
                        Call tekiyounyusen(3, tekiyouban6.Value, 0)
                        tekiyoumei6.Text = Trim(DescriptionBuffer.mei)
                End Select
            ' Only the number control is emptied; the name in the matching tekiyoumei control is
            ' left as it is.
            Case 9
                Select Case c
                    Case 1
                        tekiyouban1.Text = ""
                    Case 2
                        tekiyouban2.Text = ""
                    Case 3
                        tekiyouban3.Text = ""
                    Case 4
                        tekiyouban4.Text = ""
                    Case 5
                        tekiyouban5.Text = ""
                    Case 6
                        tekiyouban6.Text = ""
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' This uses the same action codes and row range as okikaetekiyou, applied to the aitesaki
    ''' controls with aitesakinyusen as the lookup. Both methods write lblkamo, so whichever ran
    ''' last decides what the label shows.
    ''' </summary>
    Private Sub okikaeaitesaki(b As Integer, c As Integer)
        Select Case b
            Case 1
                Select Case c
                    Case 1
                        ' This mirrors code 1 of okikaetekiyou; only the lookup routine differs.
                        lblkamo.Text = Mid(karikamomei1.Text, 1, 4)
                        Call aitesakinyusen(1, karikamoku1.Value, 0)
                    Case 2
                        lblkamo.Text = Mid(karikamomei2.Text, 1, 4)
                        Call aitesakinyusen(1, karikamoku2.Value, 0)
                    Case 3
                        lblkamo.Text = Mid(karikamomei3.Text, 1, 4)
                        Call aitesakinyusen(1, karikamoku3.Value, 0)
                    Case 4
                        lblkamo.Text = Mid(karikamomei4.Text, 1, 4)
                        Call aitesakinyusen(1, karikamoku4.Value, 0)
                    Case 5
                        lblkamo.Text = Mid(karikamomei5.Text, 1, 4)
                        Call aitesakinyusen(1, karikamoku5.Value, 0)
                    Case 6
                        lblkamo.Text = Mid(karikamomei6.Text, 1, 4)
                        Call aitesakinyusen(1, karikamoku6.Value, 0)
                End Select
            Case 2
                Select Case c
                    Case 1
                        lblkamo.Text = Mid(kasikamomei1.Text, 1, 4)
                        Call aitesakinyusen(1, kasikamoku1.Value, 0)
                    Case 2
                        lblkamo.Text = Mid(kasikamomei2.Text, 1, 4)
                        Call aitesakinyusen(1, kasikamoku2.Value, 0)
                    Case 3
                        lblkamo.Text = Mid(kasikamomei3.Text, 1, 4)
                        Call aitesakinyusen(1, kasikamoku3.Value, 0)
                    Case 4
                        lblkamo.Text = Mid(kasikamomei4.Text, 1, 4)
                        Call aitesakinyusen(1, kasikamoku4.Value, 0)
                    Case 5
                        lblkamo.Text = Mid(kasikamomei5.Text, 1, 4)
                        Call aitesakinyusen(1, kasikamoku5.Value, 0)
                    Case 6
                        lblkamo.Text = Mid(kasikamomei6.Text, 1, 4)
                        Call aitesakinyusen(1, kasikamoku6.Value, 0)
                End Select
            ' As in okikaetekiyou, row 1 is skipped, and each other row copies its name from the
            ' row directly above it.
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
            ' The name is taken from dummyaitesaki.mei, read after aitesakinyusen(3, ...) returns,
            ' rather than from DescriptionBuffer.
            Case 5
                Select Case c
                    Case 1
                        Call aitesakinyusen(3, aitesakiban1.Value, 0)
                        aitesakimei1.Text = Trim(dummyaitesaki.mei)
                    Case 2
                        Call aitesakinyusen(3, aitesakiban2.Value, 0)
                        aitesakimei2.Text = Trim(dummyaitesaki.mei)
                    Case 3
                        Call aitesakinyusen(3, aitesakiban3.Value, 0)
                        aitesakimei3.Text = Trim(dummyaitesaki.mei)
                    Case 4
                        Call aitesakinyusen(3, aitesakiban4.Value, 0)
                        aitesakimei4.Text = Trim(dummyaitesaki.mei)
                    Case 5
                        Call aitesakinyusen(3, aitesakiban5.Value, 0)
                        aitesakimei5.Text = Trim(dummyaitesaki.mei)
                    Case 6
                        Call aitesakinyusen(3, aitesakiban6.Value, 0)
                        aitesakimei6.Text = Trim(dummyaitesaki.mei)
                End Select
            ' This clears only the number and leaves the matching aitesakimei text in place.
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
    ''' Here a selects the side (1 for the kari- amounts, 2 for the kasi- amounts), b the action and
    ''' c the row. Side 1 accepts only the clear action 9, and a = 1 with b = 1 does nothing, so
    ''' copying runs in one direction only, from kari to kasi.
    ''' </summary>
    Private Sub okikaekingaku(a As Integer, b As Integer, c As Integer)
        Select Case a
            Case 1
                Select Case b
                    Case 9
                        Select Case c
                            Case 1
                                ' Clearing one row's amount leaves the other five rows and the
                                ' kasi amount of the same row untouched.
                                karikingaku1.Text = ""
                            Case 2
                                karikingaku2.Text = ""
                            Case 3
                                karikingaku3.Text = ""
                            Case 4
                                karikingaku4.Text = ""
                            Case 5
                                karikingaku5.Text = ""
                            Case 6
                                karikingaku6.Text = ""
                        End Select
                End Select
            Case 2
                Select Case b
                    Case 1
                        Select Case c
                            Case 1
                                ' The kasi amount of the same row takes the current kari value.
                                ' For example, with c = 3, a karikingaku3 value of 5000 becomes
                                ' the text of kasikingaku3, and no other row changes.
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
                    ' This clears only the kasi amount of row c; the kari amount of that row keeps
                    ' its value.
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
    ''' a selects the side, b = 1 writes and b = 9 clears, and c selects the row. The write case
    ''' copies shouhibangou into the row's number control and shouhimei into its name control, so
    ''' both must already hold the wanted values before the call.
    ''' </summary>
    Private Sub okikaeshou(a As Integer, b As Integer, c As Integer)
        Dim ss As String = ""
        ss = Mid(shouhimei, 1, 3)
        Select Case a
            Case 1 'kari
                Select Case b
                    Case 1
                        Select Case c
                            Case 1
                                ' Values are written as they stand, without the trimming that code
                                ' 5 applies to names in the two methods above.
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
                    ' Clearing empties both controls of the row together, so this method never
                    ' leaves a row with a number but no name.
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
            ' This mirrors side 1 for the kasi- controls, with the same b and c codes and the same
            ' source values.
            Case 2 'kasi
                Select Case b
                    Case 1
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

End Class
