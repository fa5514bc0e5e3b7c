' Performs per-row edits on a six-row entry form, where an action code and a row number from 1 to
' 6 choose what changes. okikaetekiyou works on the tekiyouban/tekiyoumei columns, okikaeaitesaki
' works the same way on the aitesakiban/aitesakimei columns, and okikaekingaku works on the
' karikingaku/kasikingaku amount columns. The first two subs share their action codes: 1 and 2
' start a lookup keyed by row c's karikamoku or kasikamoku value, 3 copies the name from the row
' above, 5 fetches a name by number through a shared buffer, and 9 blanks the number. Any code or
' row not listed matches no Case and leaves the form unchanged.
Partial Public Class frmnensiwa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' b is the action code (1, 2, 3, 5 or 9) and c is the row (1 to 6). Every other value of b or
    ''' c falls through both Select Case blocks without touching any control.
    ''' </summary>
    Private Sub okikaetekiyou(ByVal b As Integer, ByVal c As Integer)
        Select Case b
            Case 1
                Select Case c
                    Case 1
                        ' Mid(..., 1, 4) keeps at most the first four characters of the row's
                        ' account name. "ABCDEFG" shows as "ABCD", and a name of three characters
                        ' or fewer is shown whole.
                        Me.lblkamo.Text = Mid(karikamomei1.Text, 1, 4)
                        ' Mode 1 of tekiyounyusen is keyed by this row's karikamoku value. lblkamo
                        ' is set just before the call, so it already shows the matching name while
                        ' the lookup runs. The third argument is 0 in every call in this file.
                        Call tekiyounyusen(1, karikamoku1.Value, 0)
                    Case 2
                        Me.lblkamo.Text = Mid(karikamomei2.Text, 1, 4)
                        Call tekiyounyusen(1, karikamoku2.Value, 0)
                    Case 3
                        Me.lblkamo.Text = Mid(karikamomei3.Text, 1, 4)
                        Call tekiyounyusen(1, karikamoku3.Value, 0)
                    Case 4
                        Me.lblkamo.Text = Mid(karikamomei4.Text, 1, 4)
                        Call tekiyounyusen(1, karikamoku4.Value, 0)
                    Case 5
                        Me.lblkamo.Text = Mid(karikamomei5.Text, 1, 4)
                        Call tekiyounyusen(1, karikamoku5.Value, 0)
                    Case 6
                        Me.lblkamo.Text = Mid(karikamomei6.Text, 1, 4)
                        Call tekiyounyusen(1, karikamoku6.Value, 0)
                End Select
            ' Same steps as action 1, but the label text and the lookup key come from the
            ' kasikamomei/kasikamoku controls of row c.
            Case 2
                Select Case c
                    Case 1
                        Me.lblkamo.Text = Mid(kasikamomei1.Text, 1, 4)
                        Call tekiyounyusen(1, kasikamoku1.Value, 0)
                    Case 2
                        Me.lblkamo.Text = Mid(kasikamomei2.Text, 1, 4)
                        Call tekiyounyusen(1, kasikamoku2.Value, 0)
                    Case 3
                        Me.lblkamo.Text = Mid(kasikamomei3.Text, 1, 4)
                        Call tekiyounyusen(1, kasikamoku3.Value, 0)
                    Case 4
                        Me.lblkamo.Text = Mid(kasikamomei4.Text, 1, 4)
                        Call tekiyounyusen(1, kasikamoku4.Value, 0)
                    Case 5
                        Me.lblkamo.Text = Mid(kasikamomei5.Text, 1, 4)
                        Call tekiyounyusen(1, kasikamoku5.Value, 0)
                    Case 6
                        Me.lblkamo.Text = Mid(kasikamomei6.Text, 1, 4)
                        Call tekiyounyusen(1, kasikamoku6.Value, 0)
                End Select
            ' Action 3 has no branch for row 1 because there is no row above it to copy from, so c
            ' = 1 does nothing here.
            Case 3
                Select Case c
                    Case 2
                        ' The number is blanked and the name is copied from row c-1. The row is
                        ' left holding text with no number behind it.
                        Me.tekiyouban2.Text = ""
                        Me.tekiyoumei2.Text = Me.tekiyoumei1.Text
                    Case 3
                        Me.tekiyouban3.Text = ""
                        Me.tekiyoumei3.Text = Me.tekiyoumei2.Text
                    Case 4
                        Me.tekiyouban4.Text = ""
                        Me.tekiyoumei4.Text = Me.tekiyoumei3.Text
                    Case 5
                        Me.tekiyouban5.Text = ""
                        Me.tekiyoumei5.Text = Me.tekiyoumei4.Text
                    Case 6
                        Me.tekiyouban6.Text = ""
                        Me.tekiyoumei6.Text = Me.tekiyoumei5.Text
                End Select
            ' Action 5 uses lookup mode 3, keyed by the row's own tekiyouban value. The lookup
            ' call comes first, and then the trimmed name is read from DescriptionBuffer into the
            ' same row.
            Case 5
                Select Case c
                    Case 1
                        ' The lookup must run before the next line, because the name is read from
                        ' DescriptionBuffer, which this call is expected to fill. If the order is
                        ' swapped, the row gets whatever DescriptionBuffer held from an earlier lookup.
                        Call tekiyounyusen(3, tekiyouban1.Value, 0)
                        Me.tekiyoumei1.Text = Trim(DescriptionBuffer.mei)
                    Case 2
                        Call tekiyounyusen(3, tekiyouban2.Value, 0)
                        Me.tekiyoumei2.Text = Trim(DescriptionBuffer.mei)
                    Case 3
                        Call tekiyounyusen(3, tekiyouban3.Value, 0)
                        Me.tekiyoumei3.Text = Trim(DescriptionBuffer.mei)
                    Case 4
                        Call tekiyounyusen(3, tekiyouban4.Value, 0)
                        Me.tekiyoumei4.Text = Trim(DescriptionBuffer.mei)
                    Case 5
                        Call tekiyounyusen(3, tekiyouban5.Value, 0)
                        Me.tekiyoumei5.Text = Trim(DescriptionBuffer.mei)
                    Case 6
                        Call tekiyounyusen(3, tekiyouban6.Value, 0)
                        Me.tekiyoumei6.Text = Trim(DescriptionBuffer.mei)
                End Select
            ' Only the number is cleared. The tekiyoumei text already in the row stays as it is.
            Case 9
                Select Case c
                    Case 1
                        Me.tekiyouban1.Text = ""
                    Case 2
                        Me.tekiyouban2.Text = ""
                    Case 3
                        Me.tekiyouban3.Text = ""
                    Case 4
                        Me.tekiyouban4.Text = ""
                    Case 5
                        Me.tekiyouban5.Text = ""
                    Case 6
                        Me.tekiyouban6.Text = ""
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Mirrors okikaetekiyou with the same b and c codes, but it calls aitesakinyusen and fills the
    ''' aitesakiban/aitesakimei columns. A change to the action codes in one sub needs the same
    ''' change in the other, or the two columns will behave differently.
    ''' </summary>
    Private Sub okikaeaitesaki(ByVal b As Integer, ByVal c As Integer)
        Select Case b
            Case 1
                Select Case c
                    Case 1
                        Me.lblkamo.Text = Mid(karikamomei1.Text, 1, 4)
                        ' Mode 1 of aitesakinyusen is keyed by the karikamoku value of row c. As
                        ' in okikaetekiyou, lblkamo is updated before the call.
                        Call aitesakinyusen(1, karikamoku1.Value, 0)
                    Case 2
                        Me.lblkamo.Text = Mid(karikamomei2.Text, 1, 4)
                        Call aitesakinyusen(1, karikamoku2.Value, 0)
                    Case 3
                        Me.lblkamo.Text = Mid(karikamomei3.Text, 1, 4)
                        Call aitesakinyusen(1, karikamoku3.Value, 0)
                    Case 4
                        Me.lblkamo.Text = Mid(karikamomei4.Text, 1, 4)
                        Call aitesakinyusen(1, karikamoku4.Value, 0)
                    Case 5
                        Me.lblkamo.Text = Mid(karikamomei5.Text, 1, 4)
                        Call aitesakinyusen(1, karikamoku5.Value, 0)
                    Case 6
                        Me.lblkamo.Text = Mid(karikamomei6.Text, 1, 4)
                        Call aitesakinyusen(1, karikamoku6.Value, 0)
                End Select
            Case 2
                Select Case c
                    Case 1
                        Me.lblkamo.Text = Mid(kasikamomei1.Text, 1, 4)
                        ' Here the lookup key and the label text come from the
                        ' kasikamoku/kasikamomei controls instead of the kari ones.
                        Call aitesakinyusen(1, kasikamoku1.Value, 0)
                    Case 2
                        Me.lblkamo.Text = Mid(kasikamomei2.Text, 1, 4)
                        Call aitesakinyusen(1, kasikamoku2.Value, 0)
                    Case 3
                        Me.lblkamo.Text = Mid(kasikamomei3.Text, 1, 4)
                        Call aitesakinyusen(1, kasikamoku3.Value, 0)
                    Case 4
                        Me.lblkamo.Text = Mid(kasikamomei4.Text, 1, 4)
                        Call aitesakinyusen(1, kasikamoku4.Value, 0)
                    Case 5
                        Me.lblkamo.Text = Mid(kasikamomei5.Text, 1, 4)
                        Call aitesakinyusen(1, kasikamoku5.Value, 0)
                    Case 6
                        Me.lblkamo.Text = Mid(kasikamomei6.Text, 1, 4)
                        Call aitesakinyusen(1, kasikamoku6.Value, 0)
                End Select
            ' Each call copies from only one row above. Repeated calls therefore spread a name
            ' downward only when made in row order. For example, calling c=2 and then c=3 puts row
            ' 1's name into rows 2 and 3. Calling c=3 first gives row 3 the old row-2 name
            ' instead.
            Case 3
                Select Case c
                    Case 2
                        Me.aitesakiban2.Text = ""
                        Me.aitesakimei2.Text = Me.aitesakimei1.Text
                    Case 3
                        Me.aitesakiban3.Text = ""
                        Me.aitesakimei3.Text = Me.aitesakimei2.Text
                    Case 4
                        Me.aitesakiban4.Text = ""
                        Me.aitesakimei4.Text = Me.aitesakimei3.Text
                    Case 5
                        Me.aitesakiban5.Text = ""
                        Me.aitesakimei5.Text = Me.aitesakimei4.Text
                    Case 6
                        Me.aitesakiban6.Text = ""
                        Me.aitesakimei6.Text = Me.aitesakimei5.Text
                End Select
            ' The same order rule applies as in okikaetekiyou. aitesakinyusen must run first so
            ' that dummyaitesaki.mei holds this row's result and not one left from an earlier
            ' lookup.
            Case 5
                Select Case c
                    Case 1
                        Call aitesakinyusen(3, aitesakiban1.Value, 0)
                        Me.aitesakimei1.Text = Trim(dummyaitesaki.mei)
                    Case 2
                        Call aitesakinyusen(3, aitesakiban2.Value, 0)
                        Me.aitesakimei2.Text = Trim(dummyaitesaki.mei)
                    Case 3
                        Call aitesakinyusen(3, aitesakiban3.Value, 0)
                        Me.aitesakimei3.Text = Trim(dummyaitesaki.mei)
                    Case 4
                        Call aitesakinyusen(3, aitesakiban4.Value, 0)
                        Me.aitesakimei4.Text = Trim(dummyaitesaki.mei)
                    Case 5
                        Call aitesakinyusen(3, aitesakiban5.Value, 0)
                        Me.aitesakimei5.Text = Trim(dummyaitesaki.mei)
                    Case 6
                        Call aitesakinyusen(3, aitesakiban6.Value, 0)
                        Me.aitesakimei6.Text = Trim(dummyaitesaki.mei)
                End Select
            ' Blanks only the aitesakiban number of row c. The aitesakimei text is kept.
            Case 9
                Select Case c
                    Case 1
                        Me.aitesakiban1.Text = ""
                    Case 2
                        Me.aitesakiban2.Text = ""
                    Case 3
                        Me.aitesakiban3.Text = ""
                    Case 4
                        Me.aitesakiban4.Text = ""
                    Case 5
                        Me.aitesakiban5.Text = ""
                    Case 6
                        Me.aitesakiban6.Text = ""
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' a selects the column: 1 is karikingaku and 2 is kasikingaku. b is the action code and c is
    ''' the row from 1 to 6. Only three combinations do anything: (1, 9) clears a karikingaku row,
    ''' (2, 1) copies a karikingaku row into kasikingaku, and (2, 9) clears a kasikingaku row.
    ''' </summary>
    Private Sub okikaekingaku(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)

        Select Case a
            Case 1
                ' For a = 1, action 9 is the only branch. Any other b leaves the karikingaku
                ' amounts unchanged.
                Select Case b
                    Case 9
                        Select Case c
                            Case 1
                                ' Setting Text to "" leaves the amount control empty, not zero.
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
                    ' Copies the amount of the same row from the karikingaku column into the
                    ' kasikingaku column. For example, with c = 3, kasikingaku3 receives
                    ' karikingaku3.Value converted to text. If karikingaku3 holds 1500,
                    ' kasikingaku3 shows 1500. The karikingaku side is left as it was.
                    Case 1
                        Select Case c
                            Case 1
                                kasikingaku1.text = karikingaku1.Value
                            Case 2
                                kasikingaku2.text = karikingaku2.Value
                            Case 3
                                kasikingaku3.text = karikingaku3.Value
                            Case 4
                                kasikingaku4.text = karikingaku4.Value
                            Case 5
                                kasikingaku5.text = karikingaku5.Value
                            Case 6
                                kasikingaku6.text = karikingaku6.Value
                        End Select
                    ' Clears the kasikingaku amount in row c. Rows outside 1 to 6 are ignored.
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
   
End Class
