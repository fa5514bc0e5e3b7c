' Shows and edits a 50-slot table of amounts held in hendoudata, laid out as five groups of ten
' where slots 1-9, 11-19, 21-29, 31-39 and 41-49 are entries and slots 10, 20, 30, 40 and 50 hold
' each group's sum. On load the form exits the whole program if another process with the same name
' is running, maximizes itself, and runs the teigikesan and teigisisan calculations twice: once
' for the period read from DataTeigi.kaidata.kaisihi and once for 13. Those results seed the first
' slot of each group. It then recomputes the group sums with hendoukeisan and copies all fifty
' slots into the hendounyu boxes through okikaehendou. Each hooked entry box writes its parsed
' value back into hendoudata when it loses focus, and the sums are then refreshed. Either button
' first fills slots 101 to 110 with cross-group totals, then closes this form and opens frmkesan
' or frmhendou2.
Imports CsmCtl
''' <summary>
''' The form declares no fields of its own; all the state it reads and writes lives in hendoudata,
''' DataTeigi, teigikesan and teigisisan, so changes here are visible to whatever code reads those
''' afterwards.
''' </summary>
Public Class frmhendou1

    ''' <summary>
    ''' Copies ksnyusen.hendoudata(i) into the text box whose name ends in i, so slot 7 goes to
    ''' hendounyu7. Only mode a = 1 is handled, and any other a leaves every box untouched. An i
    ''' outside 1 to 50 matches no case and is silently ignored. The number reaches Text through an
    ''' implicit conversion, so it is shown without thousands separators.
    ''' </summary>
    Private Sub okikaehendou(ByVal a As Integer, ByVal i As Integer)

        ' Only the a = 1 branch exists; a caller passing another mode gets no effect and no error.
        Select Case a
            Case 1
                Select Case i
                    Case 1
                        hendounyu1.Text = ksnyusen.hendoudata(i)
                    Case 2
                        hendounyu2.Text = ksnyusen.hendoudata(i)
                    Case 3
                        hendounyu3.Text = ksnyusen.hendoudata(i)
                    Case 4
                        hendounyu4.Text = ksnyusen.hendoudata(i)
                    Case 5
                        hendounyu5.Text = ksnyusen.hendoudata(i)
                    Case 6
                        hendounyu6.Text = ksnyusen.hendoudata(i)
                    Case 7
                        hendounyu7.Text = ksnyusen.hendoudata(i)
                    Case 8
                        hendounyu8.Text = ksnyusen.hendoudata(i)
                    Case 9
                        hendounyu9.Text = ksnyusen.hendoudata(i)
                    Case 10
                        hendounyu10.Text = ksnyusen.hendoudata(i)
                    Case 11
                        hendounyu11.Text = ksnyusen.hendoudata(i)
                    Case 12
                        hendounyu12.Text = ksnyusen.hendoudata(i)
                    Case 13
                        hendounyu13.Text = ksnyusen.hendoudata(i)
                    Case 14
                        hendounyu14.Text = ksnyusen.hendoudata(i)
                    Case 15
                        hendounyu15.Text = ksnyusen.hendoudata(i)
                    Case 16
                        hendounyu16.Text = ksnyusen.hendoudata(i)
                    Case 17
                        hendounyu17.Text = ksnyusen.hendoudata(i)
                    Case 18
                        hendounyu18.Text = ksnyusen.hendoudata(i)
                    Case 19
                        hendounyu19.Text = ksnyusen.hendoudata(i)
                    Case 20
                        hendounyu20.Text = ksnyusen.hendoudata(i)
                    Case 21
                        hendounyu21.Text = ksnyusen.hendoudata(i)
                    Case 22
                        hendounyu22.Text = ksnyusen.hendoudata(i)
                    Case 23
                        hendounyu23.Text = ksnyusen.hendoudata(i)
                    Case 24
                        hendounyu24.Text = ksnyusen.hendoudata(i)
                    Case 25
                        hendounyu25.Text = ksnyusen.hendoudata(i)
                    Case 26
                        hendounyu26.Text = ksnyusen.hendoudata(i)
                    Case 27
                        hendounyu27.Text = ksnyusen.hendoudata(i)
                    Case 28
                        hendounyu28.Text = ksnyusen.hendoudata(i)
                    Case 29
                        hendounyu29.Text = ksnyusen.hendoudata(i)
                    Case 30
                        hendounyu30.Text = ksnyusen.hendoudata(i)
                    Case 31
                        hendounyu31.Text = ksnyusen.hendoudata(i)
                    Case 32
                        hendounyu32.Text = ksnyusen.hendoudata(i)
                    Case 33
                        hendounyu33.Text = ksnyusen.hendoudata(i)
                    Case 34
                        hendounyu34.Text = ksnyusen.hendoudata(i)
                    Case 35
                        hendounyu35.Text = ksnyusen.hendoudata(i)
                    Case 36
                        hendounyu36.Text = ksnyusen.hendoudata(i)

                    Case 37
                        hendounyu37.Text = ksnyusen.hendoudata(i)
                    Case 38
                        hendounyu38.Text = ksnyusen.hendoudata(i)
                    Case 39
                        hendounyu39.Text = ksnyusen.hendoudata(i)

                    Case 40
                        hendounyu40.Text = ksnyusen.hendoudata(i)
                    Case 41
                        hendounyu41.Text = ksnyusen.hendoudata(i)
                    Case 42
                        hendounyu42.Text = ksnyusen.hendoudata(i)
                    Case 43
                        hendounyu43.Text = ksnyusen.hendoudata(i)
                    Case 44
                        hendounyu44.Text = ksnyusen.hendoudata(i)
                    Case 45
                        hendounyu45.Text = ksnyusen.hendoudata(i)

                    Case 46
                        hendounyu46.Text = ksnyusen.hendoudata(i)
                    Case 47
                        hendounyu47.Text = ksnyusen.hendoudata(i)

                    Case 48
                        hendounyu48.Text = ksnyusen.hendoudata(i)
                    Case 49
                        hendounyu49.Text = ksnyusen.hendoudata(i)
                    Case 50
                        hendounyu50.Text = ksnyusen.hendoudata(i)


                End Select

        End Select
    End Sub
    ''' <summary>
    ''' Runs once when the form opens, in a fixed order: guard against a second instance, size the
    ''' form, compute the seed values, total them, then display them. The display loop must come
    ''' after hendoukeisan so the boxes show the freshly computed sums.
    ''' </summary>
    Private Sub frmhendou1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Looks up every running process that has this program's name. UBound returns the last
        ' index, so a value above 0 means at least two matches, i.e. another copy is already
        ' running.
        Dim processName As String = Process.GetCurrentProcess().ProcessName
        Dim processes() As Process = Process.GetProcessesByName(processName)
        If UBound(processes) > 0 Then

            ' End stops the whole application, not just this form, so nothing after this block
            ' runs for the second copy.
            Me.Close()
            Me.Dispose()
            End
        End If


        Dim i As Integer
        ' The client size is captured before maximizing and again after, so kakudai receives both
        ' the old and the new dimensions.
        DataTeigi.maeheight = ClientSize.Height
        DataTeigi.maewidth = ClientSize.Width
        Me.WindowState = FormWindowState.Maximized
        DataTeigi.goheight = ClientSize.Height
        DataTeigi.gowidth = ClientSize.Width
        Me.Height = DataTeigi.goheight
        Me.Width = DataTeigi.gowidth
        ' Receives the size before maximizing (mae values) and after (go values) together with a
        ' final argument of 0.
        kakudai(Me, DataTeigi.maewidth, DataTeigi.maeheight, DataTeigi.gowidth, DataTeigi.goheight, 0)
        kessannyusen(3)

        ' Mid is 1-based, so this reads characters 3 and 4 of kaisihi as a number; for example,
        ' the characters "04" give 4. The same period number is passed to sikamokunyusen two lines
        ' below.
        teigikesan.kesankeisan(Val(Mid(DataTeigi.kaidata.kaisihi, 3, 2)))
        ' taisyakuflag is reset before sikamokunyusen runs.
        DataTeigi.taisyakuflag = 0
        teigisisan.sikamokunyusen(2, 96, Val(Trim(Mid(DataTeigi.kaidata.kaisihi, 3, 2))))

        ' Seeds only the first entry slot of each group (1, 11, 21, 31, 41) from the results
        ' computed for the starting period. The other entry slots keep whatever hendoudata already
        ' held.
        hendoudata(1) = teigisisan.maetoukamokuzan.kingaku
        hendoudata(11) = teigikesan.sihonjunbin
        hendoudata(21) = teigikesan.kasityuukei4
        hendoudata(31) = teigikesan.riekijunbin
        hendoudata(41) = teigikesan.tariekijunbi

        ' Repeats both calculations for period 13, so the values read on the following lines are
        ' end-of-range figures rather than the starting ones used above.
        teigikesan.kesankeisan(13)
        teigisisan.sikamokunyusen(2, 96, 13)
        hendoudata(10) = DataTeigi.toukamokuzan.kingaku - hendoudata(1)
        hendoudata(20) = teigikesan.sihonjunbin - hendoudata(11)
        hendoudata(30) = teigikesan.kasityuukei4 - hendoudata(21)
        hendoudata(40) = teigikesan.riekijunbin - hendoudata(31)
        hendoudata(50) = teigikesan.kasityuukei4 - hendoudata(41)
        ' Recalculates slots 10, 20, 30, 40 and 50 as sums of their group's entry slots before
        ' anything is displayed.
        hendoukeisan()
        ' Pushes all fifty slots, entries and totals alike, into their boxes.
        For i = 1 To 50
            Call okikaehendou(1, i)
        Next
        ' DataTeigi.flag is cleared only after all boxes are filled.
        DataTeigi.flag = 0
    End Sub
    ''' <summary>
    ''' Rebuilds each group's total slot as the sum of the nine slots before it and shows the result
    ''' in that total's box. It is called on load and after every edit, so the totals stay in step
    ''' with hendoudata. It does not refresh the entry boxes, apart from box 1.
    ''' </summary>
    Private Sub hendoukeisan()


        ' Only box 1 among the entry boxes is rewritten here; the other entry boxes keep the text
        ' the user typed.
        hendounyu1.Text = hendoudata(1)
        ' Each total slot is zeroed before summing. Without this the loop would add its own
        ' previous total back in; for example, a stale 70 in slot 10 would double the result.
        hendoudata(10) = 0
        Dim i As Integer
        Dim j As Integer
        ' Sums slots 1 to 9. For example, slot 1 = 100, slot 5 = -30 and the rest 0 give slot 10 =
        ' 70.
        For i = 1 To 9 Step 1
            j = i
            hendoudata(10) = hendoudata(10) + hendoudata(j)

        Next
        ' The Double total is shown through an implicit conversion to text.
        hendounyu10.Text = hendoudata(10)
        hendoudata(20) = 0
        For i = 11 To 19 Step 1
            j = i
            hendoudata(20) = hendoudata(20) + hendoudata(j)

        Next
        hendounyu20.Text = hendoudata(20)
        hendoudata(30) = 0
        For i = 21 To 29 Step 1
            j = i
            hendoudata(30) = hendoudata(30) + hendoudata(j)

        Next
        hendounyu30.Text = hendoudata(30)
        hendoudata(40) = 0
        For i = 31 To 39 Step 1
            j = i
            hendoudata(40) = hendoudata(40) + hendoudata(j)

        Next
        hendounyu40.Text = hendoudata(40)
        ' The fifth group follows the same pattern: slots 41 to 49 feed slot 50.
        hendoudata(50) = 0
        For i = 41 To 49 Step 1
            j = i
            hendoudata(50) = hendoudata(50) + hendoudata(j)

        Next
        hendounyu50.Text = hendoudata(50)
    End Sub

    ''' <summary>
    ''' Hooked to entry boxes 1-9, 12-19, 22-29, 32-39 and 42-49. Boxes 10, 20, 30, 40 and 50 and
    ''' boxes 11, 21, 31 and 41 are not in the list. It derives the slot number the same way the
    ''' LostFocus handler does.
    ''' </summary>
    Private Sub hendounyu1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles hendounyu1.GotFocus, _
                                                                                        hendounyu2.GotFocus, _
                                                                                        hendounyu3.GotFocus, _
                                                                                        hendounyu4.GotFocus, _
                                                                                        hendounyu5.GotFocus, _
                                                                                        hendounyu6.GotFocus, _
                                                                                        hendounyu7.GotFocus, _
                                                                                        hendounyu8.GotFocus, _
                                                                                        hendounyu9.GotFocus, _
                                                                                        hendounyu12.GotFocus, _
                                                                                        hendounyu13.GotFocus, _
                                                                                        hendounyu14.GotFocus, _
                                                                                        hendounyu15.GotFocus, _
                                                                                        hendounyu16.GotFocus, _
                                                                                        hendounyu17.GotFocus, _
                                                                                        hendounyu18.GotFocus, _
                                                                                        hendounyu19.GotFocus, _
                                                                                        hendounyu22.GotFocus, _
                                                                                        hendounyu23.GotFocus, _
                                                                                        hendounyu24.GotFocus, _
                                                                                        hendounyu25.GotFocus, _
                                                                                        hendounyu26.GotFocus, _
                                                                                        hendounyu27.GotFocus, _
                                                                                        hendounyu28.GotFocus, _
                                                                                        hendounyu29.GotFocus, _
                                                                                        hendounyu32.GotFocus, _
                                                                                        hendounyu33.GotFocus, _
                                                                                        hendounyu34.GotFocus, _
                                                                                        hendounyu35.GotFocus, _
                                                                                        hendounyu36.GotFocus, _
                                                                                        hendounyu37.GotFocus, _
                                                                                        hendounyu38.GotFocus, _
                                                                                        hendounyu39.GotFocus, _
                                                                                        hendounyu42.GotFocus, _
                                                                                        hendounyu43.GotFocus, _
                                                                                        hendounyu44.GotFocus, _
                                                                                        hendounyu45.GotFocus, _
                                                                                        hendounyu46.GotFocus, _
                                                                                        hendounyu47.GotFocus, _
                                                                                        hendounyu48.GotFocus, _
                                                                                        hendounyu49.GotFocus

        Dim strx As String
        Dim i As Integer
        Dim box As TextBox
        box = DirectCast(sender, TextBox)

        ' Stripping the fixed prefix from the control name leaves the slot number, so
        ' "hendounyu23" becomes 23. This depends on every hooked box keeping that naming pattern.
        strx = Trim(box.Name.Replace("hendounyu", ""))
        i = Val(strx)
    End Sub

    ''' <summary>
    ''' Hooked to the same boxes as the GotFocus handler. It writes the edited text back into
    ''' hendoudata and refreshes the totals. Edits in boxes that are not listed are never read back,
    ''' so their slots keep the values set on load.
    ''' </summary>
    Private Sub hendounyu1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles hendounyu1.LostFocus, _
                                                                                        hendounyu2.LostFocus, _
                                                                                        hendounyu3.LostFocus, _
                                                                                        hendounyu4.LostFocus, _
                                                                                        hendounyu5.LostFocus, _
                                                                                        hendounyu6.LostFocus, _
                                                                                        hendounyu7.LostFocus, _
                                                                                        hendounyu8.LostFocus, _
                                                                                        hendounyu9.LostFocus, _
                                                                                        hendounyu12.LostFocus, _
                                                                                        hendounyu13.LostFocus, _
                                                                                        hendounyu14.LostFocus, _
                                                                                        hendounyu15.LostFocus, _
                                                                                        hendounyu16.LostFocus, _
                                                                                        hendounyu17.LostFocus, _
                                                                                        hendounyu18.LostFocus, _
                                                                                        hendounyu19.LostFocus, _
                                                                                        hendounyu22.LostFocus, _
                                                                                        hendounyu23.LostFocus, _
                                                                                        hendounyu24.LostFocus, _
                                                                                        hendounyu25.LostFocus, _
                                                                                        hendounyu26.LostFocus, _
                                                                                        hendounyu27.LostFocus, _
                                                                                        hendounyu28.LostFocus, _
                                                                                        hendounyu29.LostFocus, _
                                                                                        hendounyu32.LostFocus, _
                                                                                        hendounyu33.LostFocus, _
                                                                                        hendounyu34.LostFocus, _
                                                                                        hendounyu35.LostFocus, _
                                                                                        hendounyu36.LostFocus, _
                                                                                        hendounyu37.LostFocus, _
                                                                                        hendounyu38.LostFocus, _
                                                                                        hendounyu39.LostFocus, _
                                                                                        hendounyu42.LostFocus, _
                                                                                        hendounyu43.LostFocus, _
                                                                                        hendounyu44.LostFocus, _
                                                                                        hendounyu45.LostFocus, _
                                                                                        hendounyu46.LostFocus, _
                                                                                        hendounyu47.LostFocus, _
                                                                                        hendounyu48.LostFocus, _
                                                                                        hendounyu49.LostFocus
        Dim strx, sut As String
        Dim i As Integer
        Dim box As TextBox
        Dim value As Double

        box = DirectCast(sender, TextBox)

        ' The slot number comes from the control name, as in the GotFocus handler: "hendounyu7"
        ' maps to slot 7.
        strx = Trim(box.Name.Replace("hendounyu", ""))
        i = Val(strx)
        sut = box.Text
        ' Commas are removed before parsing so that "1,234" becomes 1234. Val reads only the
        ' leading numeric part, so "12abc" gives 12, and empty or non-numeric text gives 0, which
        ' then overwrites the slot.
        value = Val(sut.Replace(",", ""))
        hendoudata(i) = value
        ' Recalculating right after the store means the group total already includes this edit by
        ' the time focus reaches the next box.
        hendoukeisan()

    End Sub


    ''' <summary>
    ''' Shared by both buttons. The button number taken from the control name decides where to go
    ''' next. The cross-group totals are computed first, so both buttons leave slots 101 to 110
    ''' filled before the form closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click
        Dim strx As String
        Dim btn As Button
        Dim i As Integer
        Dim value As Integer
        btn = DirectCast(sender, Button)

        ' "Button1" becomes "1" and "Button2" becomes "2"; any other name would match neither case
        ' below.
        strx = Trim(btn.Name.Replace("Button", ""))
        ' Each slot 100+k is zeroed and then summed over the five groups' k-th slots. 1 + i*10 -
        ' 10 steps through 1, 11, 21, 31, 41 as i runs from 1 to 5.
        hendoudata(101) = 0
        For i = 1 To 5 Step 1
            ' For example, slots 1, 11, 21, 31, 41 holding 10, 20, 0, 5, -5 give slot 101 = 30.
            hendoudata(101) = hendoudata(101) + hendoudata(1 + i * 10 - 10)
        Next
        hendoudata(102) = 0
        For i = 1 To 5 Step 1
            hendoudata(102) = hendoudata(102) + hendoudata(2 + i * 10 - 10)
        Next
        hendoudata(103) = 0
        For i = 1 To 5 Step 1
            hendoudata(103) = hendoudata(103) + hendoudata(3 + i * 10 - 10)
        Next
        hendoudata(104) = 0
        For i = 1 To 5 Step 1
            hendoudata(104) = hendoudata(104) + hendoudata(4 + i * 10 - 10)
        Next
        hendoudata(105) = 0
        For i = 1 To 5 Step 1
            hendoudata(105) = hendoudata(105) + hendoudata(5 + i * 10 - 10)
        Next
        hendoudata(106) = 0
        For i = 1 To 5 Step 1
            hendoudata(106) = hendoudata(106) + hendoudata(6 + i * 10 - 10)
        Next
        hendoudata(107) = 0
        For i = 1 To 5 Step 1
            hendoudata(107) = hendoudata(107) + hendoudata(7 + i * 10 - 10)
        Next

        hendoudata(108) = 0
        For i = 1 To 5 Step 1
            hendoudata(108) = hendoudata(108) + hendoudata(8 + i * 10 - 10)
        Next
        hendoudata(109) = 0
        For i = 1 To 5 Step 1
            hendoudata(109) = hendoudata(109) + hendoudata(9 + i * 10 - 10)
        Next
        ' With k = 10 the indexes are 10, 20, 30, 40, 50, so slot 110 adds up the five group
        ' totals.
        hendoudata(110) = 0
        For i = 1 To 5 Step 1
            hendoudata(110) = hendoudata(110) + hendoudata(10 + i * 10 - 10)
        Next
        ' value is an Integer, so the Double from Val is converted implicitly; "1" and "2" map
        ' exactly to the two cases.
        value = Val(strx)
        Select Case value
            Case 1
                ' This form is closed and disposed before the default instance of frmkesan is made
                ' visible and focus is put on its Check1.
                Me.Close()
                Me.Dispose()
                frmkesan.Visible = True
                frmkesan.Check1.Focus()
            Case 2
                Me.Close()
                Me.Dispose()
                ' The default instance of frmhendou2 is shown and focus goes to its first box,
                ' hendounyu1.
                frmhendou2.Show()
                frmhendou2.hendounyu1.Focus()
        End Select

    End Sub

End Class
