' Maintains a 50-box grid of figures that is backed by ksnyusen.hendoudata, prints a set of report
' jobs, and draws a cover page. Box hendounyuN maps to array slot N+50. The boxes form five rows
' of ten: the tenth box of each row holds that row's total, and boxes 41–49 hold column sums of
' rows one to three plus slots 101–109. Load seeds a few slots from other modules, runs
' hendoukeisan, and then copies slots 51–100 into their boxes through okikaehendou. When a box is
' edited, LostFocus stores the parsed value and reruns hendoukeisan; Button1 sends a numbered
' series of print jobs through CsmDocument1, and hyousiprn draws the cover with that document's
' drawing helpers.
Partial Public Class frmhendou2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies one array slot into its matching box. With a = 1 and i from 51 to 100, box
    ''' hendounyu(i − 50) receives hendoudata(i); for example, i = 73 fills hendounyu23. Any other a
    ''' or i leaves every box untouched.
    ''' </summary>
    Private Sub okikaehendou(ByVal a As Integer, ByVal i As Integer)

        Select Case a
            Case 1
                Select Case i
                    Case 51
                        hendounyu1.Text = ksnyusen.hendoudata(i)
                    Case 52
                        hendounyu2.Text = ksnyusen.hendoudata(i)
                    Case 53
                        hendounyu3.Text = ksnyusen.hendoudata(i)
                    Case 54
                        hendounyu4.Text = ksnyusen.hendoudata(i)
                    Case 55
                        hendounyu5.Text = ksnyusen.hendoudata(i)
                    Case 56
                        hendounyu6.Text = ksnyusen.hendoudata(i)
                    Case 57
                        hendounyu7.Text = ksnyusen.hendoudata(i)
                    Case 58
                        hendounyu8.Text = ksnyusen.hendoudata(i)
                    Case 59
                        hendounyu9.Text = ksnyusen.hendoudata(i)
                    Case 60
                        hendounyu10.Text = ksnyusen.hendoudata(i)
                    Case 61
                        hendounyu11.Text = ksnyusen.hendoudata(i)
                    Case 62
                        hendounyu12.Text = ksnyusen.hendoudata(i)
                    Case 63
                        hendounyu13.Text = ksnyusen.hendoudata(i)
                    Case 64
                        hendounyu14.Text = ksnyusen.hendoudata(i)
                    Case 65
                        hendounyu15.Text = ksnyusen.hendoudata(i)
                    Case 66
                        hendounyu16.Text = ksnyusen.hendoudata(i)
                    Case 67
                        hendounyu17.Text = ksnyusen.hendoudata(i)
                    Case 68
                        hendounyu18.Text = ksnyusen.hendoudata(i)
                    Case 69
                        hendounyu19.Text = ksnyusen.hendoudata(i)
                    Case 70
                        hendounyu20.Text = ksnyusen.hendoudata(i)
                    Case 71
                        hendounyu21.Text = ksnyusen.hendoudata(i)
                    Case 72
                        hendounyu22.Text = ksnyusen.hendoudata(i)
                    Case 73
                        hendounyu23.Text = ksnyusen.hendoudata(i)
                    Case 74
                        hendounyu24.Text = ksnyusen.hendoudata(i)
                    Case 75
                        hendounyu25.Text = ksnyusen.hendoudata(i)
                    Case 76
                        hendounyu26.Text = ksnyusen.hendoudata(i)
                    Case 77
                        hendounyu27.Text = ksnyusen.hendoudata(i)
                    Case 78
                        hendounyu28.Text = ksnyusen.hendoudata(i)
                    Case 79
                        hendounyu29.Text = ksnyusen.hendoudata(i)
                    Case 80
                        hendounyu30.Text = ksnyusen.hendoudata(i)
                    Case 81
                        hendounyu31.Text = ksnyusen.hendoudata(i)
                    Case 82
                        hendounyu32.Text = ksnyusen.hendoudata(i)
                    Case 83
                        hendounyu33.Text = ksnyusen.hendoudata(i)
                    Case 84
                        hendounyu34.Text = ksnyusen.hendoudata(i)
                    Case 85
                        hendounyu35.Text = ksnyusen.hendoudata(i)
                    Case 86
                        hendounyu36.Text = ksnyusen.hendoudata(i)
                    Case 87
                        hendounyu37.Text = ksnyusen.hendoudata(i)
                    Case 88
                        hendounyu38.Text = ksnyusen.hendoudata(i)
                    Case 89
                        hendounyu39.Text = ksnyusen.hendoudata(i)
                    Case 90
                        hendounyu40.Text = ksnyusen.hendoudata(i)
                    Case 91
                        hendounyu41.Text = ksnyusen.hendoudata(i)
                    Case 92
                        hendounyu42.Text = ksnyusen.hendoudata(i)
                    Case 93
                        hendounyu43.Text = ksnyusen.hendoudata(i)
                    Case 94
                        hendounyu44.Text = ksnyusen.hendoudata(i)
                    Case 95
                        hendounyu45.Text = ksnyusen.hendoudata(i)
                    Case 96
                        hendounyu46.Text = ksnyusen.hendoudata(i)
                    Case 97
                        hendounyu47.Text = ksnyusen.hendoudata(i)
                    Case 98
                        hendounyu48.Text = ksnyusen.hendoudata(i)
                    Case 99
                        hendounyu49.Text = ksnyusen.hendoudata(i)
                    Case 100
                        hendounyu50.Text = ksnyusen.hendoudata(i)

                End Select

        End Select

    End Sub

    Private Sub frmhendou2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ssize As Size
        Dim gsize As Size
        Dim processes() As Process
        ' Ends the whole application when another process with the same name is running.
        ' GetProcessesByName includes this process, so an upper bound above 0 means at least two
        ' matches. End stops execution immediately, so none of the setup below runs.
        Dim processName As String = System.Diagnostics.Process.GetCurrentProcess.ProcessName

        processes = System.Diagnostics.Process.GetProcessesByName(processName)

        If UBound(processes) > 0 Then
            Me.Close() : Me.Dispose() : End
        End If

        ' The client size is captured before maximizing and again after it. Both pairs are stored
        ' in DataTeigi and passed to kakudai with the form, and capturing them in this order is
        ' what makes the two pairs differ.
        ssize = Me.ClientSize
        DataTeigi.maeheight = ssize.Height
        DataTeigi.maewidth = ssize.Width

        Me.WindowState = FormWindowState.Maximized
        gsize = Me.ClientSize
        DataTeigi.goheight = gsize.Height
        DataTeigi.gowidth = gsize.Width

        ' Height and Width are set to the maximized client size read just above.
        Me.Height = DataTeigi.goheight
        Me.Width = DataTeigi.gowidth
        Call DataTeigi.kakudai(Me, DataTeigi.maewidth, DataTeigi.maeheight, DataTeigi.gowidth, DataTeigi.goheight, 0)

        ' Mid takes characters 3–4 of kaisihi, the same slice that hyousiprn prints as the month
        ' of the start date. Val turns it into a number and gives 0 when the slice is not numeric.
        Call teigisisan.sikamokunyusen(2, 216, Val(Mid(DataTeigi.kaidata.kaisihi, 3, 2)))
        ' Seeds the first box of each of rows one to four (slots 51, 61, 71 and 81) and shows each
        ' value at once.
        ksnyusen.hendoudata(51) = DataTeigi.toukamokuzan.kingaku
        hendounyu1.Text = ksnyusen.hendoudata(51)
        ksnyusen.hendoudata(61) = teigikesan.jikokabusiki
        hendounyu11.Text = ksnyusen.hendoudata(61)
        ksnyusen.hendoudata(71) = teigikesan.yuukasagaku
        hendounyu21.Text = ksnyusen.hendoudata(71)
        ksnyusen.hendoudata(81) = teigikesan.kasityuukei8
        hendounyu31.Text = ksnyusen.hendoudata(81)
        ' Slot 111 lies outside the 51–100 range that maps to boxes. hendounyu41 shows it only
        ' until hendoukeisan below rewrites that box from slot 91.
        ksnyusen.hendoudata(111) = teigikesan.sonotasagaku
        hendounyu41.Text = ksnyusen.hendoudata(111)

        ' Slot 55 is filled after kesankeisan(13). Unlike the seeded slots above, it is not
        ' written to its box here; the refresh loop below shows it.
        Call teigikesan.kesankeisan(13)
        ksnyusen.hendoudata(55) = teigisisan.toukirieki

        ' Totals are computed before the refresh loop so that the boxes end up showing the
        ' computed values.
        Call hendoukeisan()

        ' ic + 50 walks slots 51 to 100, so every box from 1 to 50 is refreshed from the array,
        ' including the boxes that hendoukeisan just set.
        For ic As Integer = 1 To 50
            Call okikaehendou(1, ic + 50)
        Next

        DataTeigi.flag = 0

    End Sub

    ''' <summary>
    ''' Recomputes the derived slots and writes each one to its box. First, for each column k from 1
    ''' to 10, slot 90+k becomes slot 100+k plus slots 50+k, 60+k and 70+k; row four (slots 81–90)
    ''' is not part of these sums. For example, slot 101 = 5, 51 = 10, 61 = 20 and 71 = 30 give slot
    ''' 91 = 65. Then each row total (slots 60, 70, 80, 90 and 100) becomes the sum of the nine
    ''' slots before it.
    ''' </summary>
    Private Sub hendoukeisan()
        Dim ic As Integer

        ksnyusen.hendoudata(91) = ksnyusen.hendoudata(101)
        ' 1 + ic*10 + 40 gives 51, 61 and 71 for ic = 1 to 3. The other column blocks follow the
        ' same pattern with their own offset.
        For ic = 1 To 3
            ksnyusen.hendoudata(91) = ksnyusen.hendoudata(91) + ksnyusen.hendoudata(1 + ic * 10 + 40)
        Next
        hendounyu41.Text = ksnyusen.hendoudata(91)

        ksnyusen.hendoudata(92) = ksnyusen.hendoudata(102)
        For ic = 1 To 3
            ksnyusen.hendoudata(92) = ksnyusen.hendoudata(92) + ksnyusen.hendoudata(2 + ic * 10 + 40)
        Next
        hendounyu42.Text = ksnyusen.hendoudata(92)

        ksnyusen.hendoudata(93) = ksnyusen.hendoudata(103)
        For ic = 1 To 3
            ksnyusen.hendoudata(93) = ksnyusen.hendoudata(93) + ksnyusen.hendoudata(3 + ic * 10 + 40)
        Next
        hendounyu43.Text = ksnyusen.hendoudata(93)

        ksnyusen.hendoudata(94) = ksnyusen.hendoudata(104)
        For ic = 1 To 3
            ksnyusen.hendoudata(94) = ksnyusen.hendoudata(94) + ksnyusen.hendoudata(4 + ic * 10 + 40)
        Next
        hendounyu44.Text = ksnyusen.hendoudata(94)

        ksnyusen.hendoudata(95) = ksnyusen.hendoudata(105)
        For ic = 1 To 3
            ksnyusen.hendoudata(95) = ksnyusen.hendoudata(95) + ksnyusen.hendoudata(5 + ic * 10 + 40)
        Next
        hendounyu45.Text = ksnyusen.hendoudata(95)

        ksnyusen.hendoudata(96) = ksnyusen.hendoudata(106)
        For ic = 1 To 3
            ksnyusen.hendoudata(96) = ksnyusen.hendoudata(96) + ksnyusen.hendoudata(6 + ic * 10 + 40)
        Next
        hendounyu46.Text = ksnyusen.hendoudata(96)

        ksnyusen.hendoudata(97) = ksnyusen.hendoudata(107)
        For ic = 1 To 3
            ksnyusen.hendoudata(97) = ksnyusen.hendoudata(97) + ksnyusen.hendoudata(7 + ic * 10 + 40)
        Next
        hendounyu47.Text = ksnyusen.hendoudata(97)

        ksnyusen.hendoudata(98) = ksnyusen.hendoudata(108)
        For ic = 1 To 3
            ksnyusen.hendoudata(98) = ksnyusen.hendoudata(98) + ksnyusen.hendoudata(8 + ic * 10 + 40)
        Next
        hendounyu48.Text = ksnyusen.hendoudata(98)

        ksnyusen.hendoudata(99) = ksnyusen.hendoudata(109)
        For ic = 1 To 3
            ksnyusen.hendoudata(99) = ksnyusen.hendoudata(99) + ksnyusen.hendoudata(9 + ic * 10 + 40)
        Next
        hendounyu49.Text = ksnyusen.hendoudata(99)

        ' Column ten is computed here from slots 60, 70 and 80 before those row totals are
        ' recomputed below. Slot 100 is then overwritten by the row-five total, so hendounyu50
        ' ends up with the row sum.
        ksnyusen.hendoudata(100) = ksnyusen.hendoudata(110)
        For ic = 1 To 3
            ksnyusen.hendoudata(100) = ksnyusen.hendoudata(100) + ksnyusen.hendoudata(10 + ic * 10 + 40)
        Next
        hendounyu50.Text = ksnyusen.hendoudata(100)

        ' Row totals come after the column sums because row five's total at slot 100 must add the
        ' freshly computed slots 91–99. Resetting each total to 0 first keeps a previous total
        ' from being added in.
        ksnyusen.hendoudata(60) = 0
        For ic = 1 To 9
            ksnyusen.hendoudata(60) = ksnyusen.hendoudata(60) + ksnyusen.hendoudata(ic + 50)
        Next
        hendounyu10.Text = ksnyusen.hendoudata(60)

        ksnyusen.hendoudata(70) = 0
        For ic = 11 To 19
            ksnyusen.hendoudata(70) = ksnyusen.hendoudata(70) + ksnyusen.hendoudata(ic + 50)
        Next
        hendounyu20.Text = ksnyusen.hendoudata(70)

        ksnyusen.hendoudata(80) = 0
        For ic = 21 To 29
            ksnyusen.hendoudata(80) = ksnyusen.hendoudata(80) + ksnyusen.hendoudata(ic + 50)
        Next
        hendounyu30.Text = ksnyusen.hendoudata(80)

        ksnyusen.hendoudata(90) = 0
        For ic = 31 To 39
            ksnyusen.hendoudata(90) = ksnyusen.hendoudata(90) + ksnyusen.hendoudata(ic + 50)
        Next
        hendounyu40.Text = ksnyusen.hendoudata(90)

        ksnyusen.hendoudata(100) = 0
        For ic = 41 To 49
            ksnyusen.hendoudata(100) = ksnyusen.hendoudata(100) + ksnyusen.hendoudata(ic + 50)
        Next
        hendounyu50.Text = ksnyusen.hendoudata(100)

    End Sub

    ''' <summary>
    ''' Entering any grid box reruns hendoukeisan so the computed boxes reflect the current array.
    ''' The array is only recalculated here; no typed value is read.
    ''' </summary>
    Private Sub hendounyu1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles hendounyu1.GotFocus, hendounyu10.GotFocus, hendounyu11.GotFocus, hendounyu12.GotFocus, hendounyu13.GotFocus, hendounyu14.GotFocus, hendounyu15.GotFocus, hendounyu16.GotFocus, hendounyu17.GotFocus, hendounyu18.GotFocus, hendounyu19.GotFocus, hendounyu2.GotFocus, hendounyu20.GotFocus, hendounyu21.GotFocus, hendounyu22.GotFocus, hendounyu23.GotFocus, hendounyu24.GotFocus, hendounyu25.GotFocus, hendounyu26.GotFocus, hendounyu27.GotFocus, hendounyu28.GotFocus, hendounyu29.GotFocus, hendounyu3.GotFocus, hendounyu30.GotFocus, hendounyu31.GotFocus, hendounyu32.GotFocus, hendounyu33.GotFocus, hendounyu34.GotFocus, hendounyu35.GotFocus, hendounyu36.GotFocus, hendounyu37.GotFocus, hendounyu38.GotFocus, hendounyu39.GotFocus, hendounyu4.GotFocus, hendounyu40.GotFocus, hendounyu41.GotFocus, hendounyu42.GotFocus, hendounyu43.GotFocus, hendounyu44.GotFocus, hendounyu45.GotFocus, hendounyu46.GotFocus, hendounyu47.GotFocus, hendounyu48.GotFocus, hendounyu49.GotFocus, hendounyu5.GotFocus, hendounyu50.GotFocus, hendounyu6.GotFocus, hendounyu7.GotFocus, hendounyu8.GotFocus, hendounyu9.GotFocus
        Dim a As TextBox = CType(sender, TextBox)
        Dim name As String = Trim(a.Name.Replace("hendounyu", ""))
        Dim ko As Integer = Val(name)
        Call hendoukeisan()
    End Sub


    ''' <summary>
    ''' Writes the edited box back to the array and recalculates. The box number is read from the
    ''' control name, so hendounyu23 maps to slot 73.
    ''' </summary>
    Private Sub hendounyu1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles hendounyu1.LostFocus, hendounyu10.LostFocus, hendounyu11.LostFocus, hendounyu12.LostFocus, hendounyu13.LostFocus, hendounyu14.LostFocus, hendounyu15.LostFocus, hendounyu16.LostFocus, hendounyu17.LostFocus, hendounyu18.LostFocus, hendounyu19.LostFocus, hendounyu2.LostFocus, hendounyu20.LostFocus, hendounyu21.LostFocus, hendounyu22.LostFocus, hendounyu23.LostFocus, hendounyu24.LostFocus, hendounyu25.LostFocus, hendounyu26.LostFocus, hendounyu27.LostFocus, hendounyu28.LostFocus, hendounyu29.LostFocus, hendounyu3.LostFocus, hendounyu30.LostFocus, hendounyu31.LostFocus, hendounyu32.LostFocus, hendounyu33.LostFocus, hendounyu34.LostFocus, hendounyu35.LostFocus, hendounyu36.LostFocus, hendounyu37.LostFocus, hendounyu38.LostFocus, hendounyu39.LostFocus, hendounyu4.LostFocus, hendounyu40.LostFocus, hendounyu41.LostFocus, hendounyu42.LostFocus, hendounyu43.LostFocus, hendounyu44.LostFocus, hendounyu45.LostFocus, hendounyu46.LostFocus, hendounyu47.LostFocus, hendounyu48.LostFocus, hendounyu49.LostFocus, hendounyu5.LostFocus, hendounyu50.LostFocus, hendounyu6.LostFocus, hendounyu7.LostFocus, hendounyu8.LostFocus, hendounyu9.LostFocus
        Dim a As TextBox = CType(sender, TextBox)
        Dim name As String = Trim(a.Name.Replace("hendounyu", ""))
        Dim ko As Integer = Val(name)
        Dim zzz As String = a.Text

        ' Commas are stripped before Val, so "1,234" stores 1234. Val stops at the first character
        ' it cannot read and yields 0 for empty text. A value typed into a computed box (a row
        ' total or boxes 41–49) is replaced as soon as hendoukeisan runs.
        ksnyusen.hendoudata(ko + 50) = Val(zzz.Replace(",", ""))
        Call hendoukeisan()
    End Sub

    ''' <summary>
    ''' Prints the report set after the user confirms a printer. The dialog gets a fresh
    ''' PrinterSettings each time, so it opens on default settings rather than the previous choice.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rt As DialogResult

        CsmDocument1.DefaultPageSettings.Landscape = False
        PrintDialog1.PrinterSettings = New Printing.PrinterSettings()

        rt = PrintDialog1.ShowDialog()

        ' Only the chosen printer name and copy count are copied to CsmDocument1; other choices
        ' made in the dialog are not carried over.
        If rt = DialogResult.OK Then

            '印刷実行.
            CsmDocument1.PrinterSettings.PrinterName = PrintDialog1.PrinterSettings.PrinterName
            CsmDocument1.PrinterSettings.Copies = PrintDialog1.PrinterSettings.Copies
            CsmDocument1.DocumentName = "印刷"

            ' Before each Print call, ksnyusen.insatuyousi is set to the next number from 1
            ' through 7. Apart from orientation, that number is the only thing that differs
            ' between the calls.
            ksnyusen.insatuyousi = 1
            CsmDocument1.Print()
            ksnyusen.insatuyousi = 2
            CsmDocument1.Print()
            ksnyusen.insatuyousi = 3
            CsmDocument1.Print()
            ksnyusen.insatuyousi = 4
            CsmDocument1.Print()
            ksnyusen.insatuyousi = 5
            ' Job 5 is sent only when teigikesan.seizougenka is nonzero, but insatuyousi is still
            ' set to 5 either way.
            If teigikesan.seizougenka <> 0 Then
                CsmDocument1.Print()
            End If

            ' Job 6 alone is landscape. Orientation is set back to portrait before job 7, matching
            ' the portrait setting at the top.
            CsmDocument1.DefaultPageSettings.Landscape = True

            ksnyusen.insatuyousi = 6
            CsmDocument1.Print()

            CsmDocument1.DefaultPageSettings.Landscape = False

            ksnyusen.insatuyousi = 7
            CsmDocument1.Print()

        End If

        ' kessannyusen(4) and the focus move run whether or not the dialog was confirmed.
        ksnyusen.kessannyusen(4)

        Button2.Focus()

    End Sub

    ''' <summary>
    ''' Draws the cover page on g with CsmDocument1's helpers, offsetting every position by lm and
    ''' tm. The page has a bordered rectangle, a title, an optional note, the period number, start
    ''' and end dates, and the company name with two address lines.
    ''' </summary>
    Private Sub hyousiprn(ByVal a As Integer, ByVal row As Single, ByVal lm As Single, ByVal tm As Single, ByVal sfont As Font, ByVal sdrawformat As StringFormat, ByVal spen As Pen, ByVal sbrush As SolidBrush, ByVal g As Graphics)
        Dim msg As String
        Dim yy As String
        Dim mm As String
        Dim dd As String
        Dim zen As Integer
        Dim tomm As Single
        Dim tokuisaki As String
        Dim lena As Single
        Dim st As Integer
        Dim xx As Single

        With CsmDocument1

            .hyouRectangle(30, 30, 190, 270, 0, 0, lm, tm, spen, sbrush, g)

            .setfont(sfont, 20, 1, 0, 0)
            .setsuumoji(0, sdrawformat)

            msg = "　決　 算 　報　 告 　書　"
            .hyoujitext(70, 80, msg, 0, lm, tm, sfont, sdrawformat, 0, g)

            .setfont(sfont, 10, 0, 0, 0)
            .setsuumoji(0, sdrawformat)

            ' The note line is printed only when Check1 is ticked.
            If Check1.Checked = True Then
                msg = "・・電子申告データ入力用・・"
                .hyoujitext(80, 93, msg, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If

            ' The period line is skipped when kisuu is 0 or negative. Str puts a leading space on
            ' non-negative numbers, so the digits follow an extra space.
            If DataTeigi.kaidata.kisuu >= 1 Then
                msg = "( 第 " & Str(DataTeigi.kaidata.kisuu) & " 期 ）"
                .hyoujitext(95, 100, msg, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If

            ' kaisihi is sliced as a six-character value: characters 1–2 are the year, 3–4 the
            ' month and 5–6 the day. The year is printed under the 令和 era.
            yy = Mid(DataTeigi.kaidata.kaisihi, 1, 2)
            mm = Mid(DataTeigi.kaidata.kaisihi, 3, 2)
            dd = Mid(DataTeigi.kaidata.kaisihi, 5, 2)

            If Len(mm) = 1 Then
                mm = "0" & mm
            End If
            If Len(dd) = 1 Then
                dd = "0" & dd
            End If

            ' Only the year is left-trimmed, so a space-padded year such as " 5" becomes "5" and
            ' then "05". Month and day are padded only when their slice is a single character,
            ' which happens when the string is shorter than six characters.
            yy = LTrim(yy)

            If Len(yy) = 1 Then
                yy = "0" & yy
            End If

            msg = "自　令和" & yy & "年" & mm & "月" & dd & "日"
            .hyoujitext(85, 120, msg, 0, lm, tm, sfont, sdrawformat, 0, g)

            ' The end date applies the same slicing and padding to kimatuhi.
            yy = Mid(DataTeigi.kaidata.kimatuhi, 1, 2)
            mm = Mid(DataTeigi.kaidata.kimatuhi, 3, 2)
            dd = Mid(DataTeigi.kaidata.kimatuhi, 5, 2)

            If Len(mm) = 1 Then
                mm = "0" & mm
            End If
            If Len(dd) = 1 Then
                dd = "0" & dd
            End If
            yy = LTrim(yy)
            If Len(yy) = 1 Then
                yy = "0" & yy
            End If

            msg = "至　令和" & yy & "年" & mm & "月" & dd & "日"
            .hyoujitext(85, 125, msg, 0, lm, tm, sfont, sdrawformat, 0, g)

            .setfont(sfont, 12, 1, 0, 0)
            .setsuumoji(0, sdrawformat)

            tokuisaki = Trim(DataTeigi.kaidata.shogo)
            lena = Len(tokuisaki)
            ' The horizontal start centres the name on a 210-unit width, assuming 4 units per
            ' character. A 10-character name gives (210 − 40) / 2 = 85, and a name longer than 52
            ' characters gives a negative start.
            tomm = (210 - (lena * 4)) / 2
            .hyoujitext(tomm, 200, tokuisaki, 0, lm, tm, sfont, sdrawformat, 0, g)

            ' The two address lines reuse the name's start position, so they line up under the
            ' name instead of being centred on their own length.
            tokuisaki = DataTeigi.kaidata.tokoro1
            .hyoujitext(tomm, 210, tokuisaki, 0, lm, tm, sfont, sdrawformat, 0, g)
            tokuisaki = DataTeigi.kaidata.tokoro2
            .hyoujitext(tomm, 218, tokuisaki, 0, lm, tm, sfont, sdrawformat, 0, g)
        End With

    End Sub

End Class
