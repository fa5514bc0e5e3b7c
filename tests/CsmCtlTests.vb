Imports System.Drawing.Printing
Imports CsmCtl

Public Class CsmCtlTests
    Inherits WorkFolder

    <Fact>
    Public Sub TextexFormatsNumbersAndGivesTheirValue()
        ' With Canma on, 1234567 shows as 1,234,567 while Value keeps plain digits. Zero shows
        ' blank but its Value is "0", and text that is not a number is kept as typed.
        Dim t As New textex With {.Canma = True}
        t.Text = "1234567"
        Assert.Equal("1,234,567", t.Text)
        Assert.Equal("1234567", t.Value)
        t.Text = "0"
        Assert.Equal("", t.Text)
        Assert.Equal("0", t.Value)
        t.Text = "KB"
        Assert.Equal("KB", t.Text)
    End Sub

    <Fact>
    Public Sub EnterMovesOnUnlessTheFormsHandlerMovedTheFocus()
        Dim f As New Form
        ' Three TabEnter boxes, placed in tab order 0 to 2. Box 1's own KeyDown sends focus back
        ' to box 0.
        Dim boxes = Enumerable.Range(0, 3).Select(Function(i) New textex With {.TabEnter = True, .TabIndex = i, .Top = i * 30}).ToArray()
        f.Controls.AddRange(boxes)
        AddHandler boxes(1).KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then boxes(0).Focus()
        f.Show()
        f.Activate()
        boxes(0).Focus()
        Application.DoEvents()
        Press(boxes(0), Keys.Enter)
        Assert.True(boxes(1).Focused)
        ' In box 1 the handler's move wins, so focus ends on box 0 and not on box 2.
        Press(boxes(1), Keys.Enter)
        Assert.True(boxes(0).Focused)
    End Sub

    ''' <summary>Prints pages into 100 dpi bitmaps.</summary>
    Private Class BitmapController
        Inherits PrintController
        Public ReadOnly Pages As New List(Of Bitmap)
        Public Overrides Function OnStartPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs) As Graphics
            ' 827 × 1169 pixels at 100 dpi is 8.27 × 11.69 inches, which is A4 (210 × 297 mm).
            Dim b As New Bitmap(827, 1169)
            b.SetResolution(100, 100)
            Pages.Add(b)
            Dim g As Graphics = Graphics.FromImage(b)
            g.Clear(Color.White)
            Return g
        End Function
    End Class

    Private Shared Function Dark(ByVal b As Bitmap, ByVal x1 As Double, ByVal y1 As Double, ByVal x2 As Double, ByVal y2 As Double) As Boolean
        ' Millimetres become pixels as mm × 100 / 25.4: 50 mm gives 196.85, which rounds to 197.
        ' Both ends of the range are included.
        For x As Integer = CInt(x1 * 100 / 25.4) To CInt(x2 * 100 / 25.4)
            For y As Integer = CInt(y1 * 100 / 25.4) To CInt(y2 * 100 / 25.4)
                ' Any pixel with brightness below 0.5 in the rectangle counts as drawn.
                If b.GetPixel(x, y).GetBrightness() < 0.5 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub PrintedPageCarriesTextAndLinesAtTheirMillimetres()
        Dim doc As New CsmDocument
        Dim pc As New BitmapController
        doc.PrintController = pc
        AddHandler doc.PrintPage,
            Sub(s, e)
                Dim lm, tm As Single
                Dim f As New Font("ＭＳ 明朝", 10)
                Dim sf As New StringFormat
                Dim p As New Pen(Color.Black, 1)
                doc.kihonsettei(lm, tm, e.Graphics)
                doc.setfont(f, 14, 1)
                doc.setsen(p, Brushes.Black, 1, 0.5)
                doc.hyouLine(20, 40, 100, 40, 0, 0, lm, tm, p, Brushes.Black, e.Graphics)
                doc.setsuumoji(1, sf)
                doc.hyoujitext(50, 100, "■■■", 0, lm, tm, f, sf, 0, e.Graphics)
                doc.hyoujinum(150, 150, 1234567, 0, 12, lm, tm, f, sf, 0, e.Graphics)
            End Sub
        doc.Print()
        Dim b As Bitmap = pc.Pages.Single()
        ' The line from (20, 40) to (100, 40) mm shows in the band from 39.5 to 40.5 mm, and
        ' nothing is drawn from 45 to 60 mm below it.
        Assert.True(Dark(b, 50, 39.5, 60, 40.5))
        Assert.False(Dark(b, 50, 45, 60, 60))
        ' The text starts at its x of 50 mm, so there is ink just after 50 mm and none between 40
        ' and 49.5 mm.
        Assert.True(Dark(b, 50.5, 100, 55, 106))
        Assert.False(Dark(b, 40, 100, 49.5, 106))
        ' The number ends at its x of 150 mm, so there is ink from 130 to 149 mm and none after
        ' 150.5 mm.
        Assert.True(Dark(b, 130, 150, 149, 156))
        Assert.False(Dark(b, 150.5, 150, 170, 156))
    End Sub
End Class
