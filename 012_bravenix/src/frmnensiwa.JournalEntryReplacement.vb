' Takes one of six on-screen input rows, chosen by the argument a, and writes that row's control
' values back into the matching element of hyousiwake through the shared working variable siwake.
' The first time an element is saved, its flag is still 0, so it is given the next
' kaidata.maxsuisiwake number and the next tukimax sort position; after that the element keeps
' those values. The kari side of the row comes from the form-level record senkarikamoku, and the
' kasi side comes from senkasikamoku. If that row's kamoku control is 0, the matching side is
' cleared instead. Once the element is written back, datanyusen and siwakenyusen are called so
' they run against the updated array.
Partial Public Class frmnensiwa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds element a of hyousiwake from row a of the form. The argument a is expected to be 1
    ''' to 6. Any other value matches no Case, so only the numbering, flag and nen changes reach the
    ''' array. siwake is not declared here, so it outlives the call, and any later reader of it sees
    ''' the element just stored.
    ''' </summary>
    Private Sub siwakeokikae(ByVal a As Integer)
        ' Starting from the stored element keeps every field the cases below do not set, such as
        ' denno and densort for an element that was numbered earlier.
        siwake = hyousiwake(a)
        ' The current sort position is recorded first, so densortnum(a) is correct even when the
        ' block below is skipped. If the block runs, it overwrites this value with the new
        ' position.
        densortnum(a) = siwake.densort
        ' A flag of 0 marks an element that has never been numbered. The block sets it to 1, so it
        ' runs once per element, and saving the same row again does not use up another number.
        If siwake.flag = 0 Then
            ' Worked example: with kaidata.maxsuisiwake at 120 and tukimax at 15, this element
            ' gets denno 121 and densort 16. Both counters keep those values, so the next
            ' unnumbered element gets 122 and 17.
            kaidata.maxsuisiwake = kaidata.maxsuisiwake + 1
            siwake.denno = kaidata.maxsuisiwake
            tukimax = tukimax + 1
            siwake.densort = tukimax
            ' This is repeated because densort changed on the line above, so the copy made before
            ' the If now holds the old value.
            densortnum(a) = siwake.densort
            siwake.flag = 1
            ' denshurui is reset only when an element is first numbered; an element that is
            ' already flagged keeps its existing denshurui.
            siwake.denshurui = 0
        End If
        ' nen is set on every save, whether or not the element is new, so it always takes the
        ' form's current nen.
        siwake.nen = nen
        ' The six cases are identical apart from which numbered controls they read. A change to
        ' how one row maps onto siwake has to be made in all six, or the rows will behave
        ' differently.
        Select Case a
            Case 1
                ' tuki and hi are copied straight from the row's controls with no range check
                ' here.
                siwake.tuki = tukinyu1.Value
                siwake.hi = hinyu1.Value
                ' A kamoku value of 0 means this side has no selection. Every kari field,
                ' including the amount, is cleared so that no stale data from the stored element
                ' survives.
                If karikamoku1.Value = 0 Then
                    siwake.karicode = 0
                    siwake.karicodeno = 0
                    siwake.karimei = ""
                    siwake.karishouhino = 0
                    siwake.karishouhimei = ""
                    siwake.karihojo = 0
                    siwake.karihojono = 0
                    siwake.karikingaku = 0
                Else
                    ' senkarikamoku is a single form-level record, not indexed by a. It must
                    ' already describe row 1's selection when this runs, or data from another row
                    ' is stored here.
                    siwake.karicode = senkarikamoku.kamokucode
                    siwake.karicodeno = senkarikamoku.kamokuno
                    siwake.karimei = senkarikamoku.kamokumei
                    siwake.karishouhino = senkarikamoku.shouhino
                    siwake.karishouhimei = senkarikamoku.shouhimei
                    siwake.karihojo = senkarikamoku.hojo
                    siwake.karihojono = senkarikamoku.hojono
                    ' The amount is read only when a kamoku is selected, so a value left in
                    ' karikingaku1 beside an empty selection is dropped.
                    siwake.karikingaku = karikingaku1.Value
                End If
                ' The kasi side is decided on its own, so an element can end up with one side
                ' filled and the other blank.
                If kasikamoku1.Value = 0 Then
                    siwake.kasicode = 0
                    siwake.kasicodeno = 0
                    siwake.kasimei = ""
                    siwake.kasishouhino = 0
                    siwake.kasishouhimei = ""
                    siwake.kasihojo = 0
                    siwake.kasihojono = 0
                    siwake.kasikingaku = 0
                Else
                    ' The same rule applies as on the kari side: senkasikamoku must hold row 1's
                    ' selection at this point.
                    siwake.kasicode = senkasikamoku.kamokucode
                    siwake.kasicodeno = senkasikamoku.kamokuno
                    siwake.kasimei = senkasikamoku.kamokumei
                    siwake.kasishouhino = senkasikamoku.shouhino
                    siwake.kasishouhimei = senkasikamoku.shouhimei
                    siwake.kasihojo = senkasikamoku.hojo
                    siwake.kasihojono = senkasikamoku.hojono
                    siwake.kasikingaku = kasikingaku1.Value
                End If
                ' aitesaki and tekiyou are copied whether or not either kamoku is set, so a row
                ' with both sides blank still carries its text.
                siwake.aitesakino = aitesakiban1.Value
                siwake.aitesaki = aitesakimei1.Text
                siwake.tekiyouno = tekiyouban1.Value
                siwake.tekiyou = tekiyoumei1.Text
                ' dummydata1 is forced to 0 on every save, whatever the stored element held.
                siwake.dummydata1 = 0
            ' Row 2 uses its own numbered controls but the same shared senkarikamoku and
            ' senkasikamoku records, so the same precondition holds for it.
            Case 2
                siwake.tuki = tukinyu2.Value
                siwake.hi = hinyu2.Value
                If karikamoku2.Value = 0 Then
                    siwake.karicode = 0
                    siwake.karicodeno = 0
                    siwake.karimei = ""
                    siwake.karishouhino = 0
                    siwake.karishouhimei = ""
                    siwake.karihojo = 0
                    siwake.karihojono = 0
                    siwake.karikingaku = 0
                Else
                    ' The caller must already have loaded senkarikamoku for row 2.
                    siwake.karicode = senkarikamoku.kamokucode
                    siwake.karicodeno = senkarikamoku.kamokuno
                    siwake.karimei = senkarikamoku.kamokumei
                    siwake.karishouhino = senkarikamoku.shouhino
                    siwake.karishouhimei = senkarikamoku.shouhimei
                    siwake.karihojo = senkarikamoku.hojo
                    siwake.karihojono = senkarikamoku.hojono
                    siwake.karikingaku = karikingaku2.Value
                End If
                If kasikamoku2.Value = 0 Then
                    siwake.kasicode = 0
                    siwake.kasicodeno = 0
                    siwake.kasimei = ""
                    siwake.kasishouhino = 0
                    siwake.kasishouhimei = ""
                    siwake.kasihojo = 0
                    siwake.kasihojono = 0
                    siwake.kasikingaku = 0
                Else
                    ' The caller must already have loaded senkasikamoku for row 2.
                    siwake.kasicode = senkasikamoku.kamokucode
                    siwake.kasicodeno = senkasikamoku.kamokuno
                    siwake.kasimei = senkasikamoku.kamokumei
                    siwake.kasishouhino = senkasikamoku.shouhino
                    siwake.kasishouhimei = senkasikamoku.shouhimei
                    siwake.kasihojo = senkasikamoku.hojo
                    siwake.kasihojono = senkasikamoku.hojono
                    siwake.kasikingaku = kasikingaku2.Value
                End If
                siwake.aitesakino = aitesakiban2.Value
                siwake.aitesaki = aitesakimei2.Text
                siwake.tekiyouno = tekiyouban2.Value
                siwake.tekiyou = tekiyoumei2.Text
                siwake.dummydata1 = 0
            ' Row 3 follows the same mapping and relies on the same two shared records.
            Case 3
                siwake.tuki = tukinyu3.Value
                siwake.hi = hinyu3.Value
                If karikamoku3.Value = 0 Then
                    siwake.karicode = 0
                    siwake.karicodeno = 0
                    siwake.karimei = ""
                    siwake.karishouhino = 0
                    siwake.karishouhimei = ""
                    siwake.karihojo = 0
                    siwake.karihojono = 0
                    siwake.karikingaku = 0
                Else
                    siwake.karicode = senkarikamoku.kamokucode
                    siwake.karicodeno = senkarikamoku.kamokuno
                    siwake.karimei = senkarikamoku.kamokumei
                    siwake.karishouhino = senkarikamoku.shouhino
                    siwake.karishouhimei = senkarikamoku.shouhimei
                    siwake.karihojo = senkarikamoku.hojo
                    siwake.karihojono = senkarikamoku.hojono
                    ' The amount comes from karikingaku3 only when a kamoku is selected.
                    siwake.karikingaku = karikingaku3.Value
                End If
                If kasikamoku3.Value = 0 Then
                    siwake.kasicode = 0
                    siwake.kasicodeno = 0
                    siwake.kasimei = ""
                    siwake.kasishouhino = 0
                    siwake.kasishouhimei = ""
                    siwake.kasihojo = 0
                    siwake.kasihojono = 0
                    siwake.kasikingaku = 0
                Else
                    siwake.kasicode = senkasikamoku.kamokucode
                    siwake.kasicodeno = senkasikamoku.kamokuno
                    siwake.kasimei = senkasikamoku.kamokumei
                    siwake.kasishouhino = senkasikamoku.shouhino
                    siwake.kasishouhimei = senkasikamoku.shouhimei
                    siwake.kasihojo = senkasikamoku.hojo
                    siwake.kasihojono = senkasikamoku.hojono
                    siwake.kasikingaku = kasikingaku3.Value
                End If
                siwake.aitesakino = aitesakiban3.Value
                siwake.aitesaki = aitesakimei3.Text
                siwake.tekiyouno = tekiyouban3.Value
                siwake.tekiyou = tekiyoumei3.Text
                siwake.dummydata1 = 0
            ' Row 4 follows the same mapping, reading the controls numbered 4.
            Case 4
                siwake.tuki = tukinyu4.Value
                siwake.hi = hinyu4.Value
                If karikamoku4.Value = 0 Then
                    siwake.karicode = 0
                    siwake.karicodeno = 0
                    siwake.karimei = ""
                    siwake.karishouhino = 0
                    siwake.karishouhimei = ""
                    siwake.karihojo = 0
                    siwake.karihojono = 0
                    siwake.karikingaku = 0
                Else
                    siwake.karicode = senkarikamoku.kamokucode
                    siwake.karicodeno = senkarikamoku.kamokuno
                    siwake.karimei = senkarikamoku.kamokumei
                    siwake.karishouhino = senkarikamoku.shouhino
                    siwake.karishouhimei = senkarikamoku.shouhimei
                    siwake.karihojo = senkarikamoku.hojo
                    siwake.karihojono = senkarikamoku.hojono
                    siwake.karikingaku = karikingaku4.Value
                End If
                ' When kasikamoku4 is 0, the kasi fields are cleared exactly as in the other rows.
                If kasikamoku4.Value = 0 Then
                    siwake.kasicode = 0
                    siwake.kasicodeno = 0
                    siwake.kasimei = ""
                    siwake.kasishouhino = 0
                    siwake.kasishouhimei = ""
                    siwake.kasihojo = 0
                    siwake.kasihojono = 0
                    siwake.kasikingaku = 0
                Else
                    siwake.kasicode = senkasikamoku.kamokucode
                    siwake.kasicodeno = senkasikamoku.kamokuno
                    siwake.kasimei = senkasikamoku.kamokumei
                    siwake.kasishouhino = senkasikamoku.shouhino
                    siwake.kasishouhimei = senkasikamoku.shouhimei
                    siwake.kasihojo = senkasikamoku.hojo
                    siwake.kasihojono = senkasikamoku.hojono
                    siwake.kasikingaku = kasikingaku4.Value
                End If
                siwake.aitesakino = aitesakiban4.Value
                siwake.aitesaki = aitesakimei4.Text
                siwake.tekiyouno = tekiyouban4.Value
                siwake.tekiyou = tekiyoumei4.Text
                siwake.dummydata1 = 0
            ' Row 5 follows the same mapping, reading the controls numbered 5.
            Case 5
                siwake.tuki = tukinyu5.Value
                siwake.hi = hinyu5.Value
                If karikamoku5.Value = 0 Then
                    siwake.karicode = 0
                    siwake.karicodeno = 0
                    siwake.karimei = ""
                    siwake.karishouhino = 0
                    siwake.karishouhimei = ""
                    siwake.karihojo = 0
                    siwake.karihojono = 0
                    siwake.karikingaku = 0
                Else
                    siwake.karicode = senkarikamoku.kamokucode
                    siwake.karicodeno = senkarikamoku.kamokuno
                    siwake.karimei = senkarikamoku.kamokumei
                    siwake.karishouhino = senkarikamoku.shouhino
                    siwake.karishouhimei = senkarikamoku.shouhimei
                    siwake.karihojo = senkarikamoku.hojo
                    siwake.karihojono = senkarikamoku.hojono
                    ' The amount comes from karikingaku5 only when a kamoku is selected.
                    siwake.karikingaku = karikingaku5.Value
                End If
                If kasikamoku5.Value = 0 Then
                    siwake.kasicode = 0
                    siwake.kasicodeno = 0
                    siwake.kasimei = ""
                    siwake.kasishouhino = 0
                    siwake.kasishouhimei = ""
                    siwake.kasihojo = 0
                    siwake.kasihojono = 0
                    siwake.kasikingaku = 0
                Else
                    siwake.kasicode = senkasikamoku.kamokucode
                    siwake.kasicodeno = senkasikamoku.kamokuno
                    siwake.kasimei = senkasikamoku.kamokumei
                    siwake.kasishouhino = senkasikamoku.shouhino
                    siwake.kasishouhimei = senkasikamoku.shouhimei
                    siwake.kasihojo = senkasikamoku.hojo
                    siwake.kasihojono = senkasikamoku.hojono
                    siwake.kasikingaku = kasikingaku5.Value
                End If
                siwake.aitesakino = aitesakiban5.Value
                siwake.aitesaki = aitesakimei5.Text
                siwake.tekiyouno = tekiyouban5.Value
                siwake.tekiyou = tekiyoumei5.Text
                siwake.dummydata1 = 0
            ' Row 6 is the last case. A seventh row would need its own Case, or it would fall
            ' through with only the numbering applied.
            Case 6
                siwake.tuki = tukinyu6.Value
                siwake.hi = hinyu6.Value
                If karikamoku6.Value = 0 Then
                    siwake.karicode = 0
                    siwake.karicodeno = 0
                    siwake.karimei = ""
                    siwake.karishouhino = 0
                    siwake.karishouhimei = ""
                    siwake.karihojo = 0
                    siwake.karihojono = 0
                    siwake.karikingaku = 0
                Else
                    siwake.karicode = senkarikamoku.kamokucode
                    siwake.karicodeno = senkarikamoku.kamokuno
                    siwake.karimei = senkarikamoku.kamokumei
                    siwake.karishouhino = senkarikamoku.shouhino
                    siwake.karishouhimei = senkarikamoku.shouhimei
                    siwake.karihojo = senkarikamoku.hojo
                    siwake.karihojono = senkarikamoku.hojono
                    siwake.karikingaku = karikingaku6.Value
                End If
                If kasikamoku6.Value = 0 Then
                    siwake.kasicode = 0
                    siwake.kasicodeno = 0
                    siwake.kasimei = ""
                    siwake.kasishouhino = 0
                    siwake.kasishouhimei = ""
                    siwake.kasihojo = 0
                    siwake.kasihojono = 0
                    siwake.kasikingaku = 0
                Else
                    siwake.kasicode = senkasikamoku.kamokucode
                    siwake.kasicodeno = senkasikamoku.kamokuno
                    siwake.kasimei = senkasikamoku.kamokumei
                    siwake.kasishouhino = senkasikamoku.shouhino
                    siwake.kasishouhimei = senkasikamoku.shouhimei
                    siwake.kasihojo = senkasikamoku.hojo
                    siwake.kasihojono = senkasikamoku.hojono
                    ' The amount comes from kasikingaku6 only when a kamoku is selected.
                    siwake.kasikingaku = kasikingaku6.Value
                End If
                siwake.aitesakino = aitesakiban6.Value
                siwake.aitesaki = aitesakimei6.Text
                siwake.tekiyouno = tekiyouban6.Value
                siwake.tekiyou = tekiyoumei6.Text
                siwake.dummydata1 = 0
        End Select

        ' Until this assignment, the edits exist only in siwake. This line is what puts them into
        ' the array at position a.
        hyousiwake(a) = siwake
        ' Both calls come after the write-back, so anything they read from hyousiwake already
        ' includes this row. Their arguments are fixed values, not derived from a.
        Call datanyusen(3, 0)
        ' siwakenyusen always runs after datanyusen on this path, and both run whether the element
        ' was new or already numbered.
        Call siwakenyusen(2, 0)

    End Sub


End Class
