' CsmCtl: stand-in for the maker's control library, which no registry serves; written from its callers.
Imports System.Drawing.Printing

''' <summary>
''' PrintDocument with the drawing helpers of the suite's PrintPage handlers. Every position is in
''' millimetres from the page origin, offset by lm/tm; iro is the old VB colour number (QBColor).
''' </summary>
Public Class CsmDocument
    Inherits PrintDocument

    Private insatu As PrintController = PrintController

    ''' <summary>
    ''' Mono's print preview leaves its own controller in the document: a Print that does not come
    ''' from the preview goes to the controller the document had before the preview.
    ''' </summary>
    Protected Overrides Sub OnBeginPrint(ByVal e As PrintEventArgs)
        If Not TypeOf PrintController Is PrintControllerWithStatusDialog Then
            insatu = PrintController
        ElseIf Not New StackTrace().GetFrames().Any(Function(s) s.GetMethod().DeclaringType Is GetType(PrintPreviewControl)) Then
            PrintController = insatu
        End If
        MyBase.OnBeginPrint(e)
    End Sub

    ''' <summary>
    ''' Mono's preview sizes its page from the paper alone, so a landscape page is previewed on the
    ''' paper turned.
    ''' </summary>
    Protected Overrides Sub OnQueryPageSettings(ByVal e As QueryPageSettingsEventArgs)
        If e.PageSettings.Landscape AndAlso TypeOf PrintController Is PrintControllerWithStatusDialog Then
            Dim p As PaperSize = e.PageSettings.PaperSize
            e.PageSettings.PaperSize = New PaperSize(p.PaperName, p.Height, p.Width)
            e.PageSettings.Landscape = False
        End If
        MyBase.OnQueryPageSettings(e)
    End Sub

    Public Sub kihonsettei(ByRef lm As Single, ByRef tm As Single, ByVal g As Graphics)
        g.PageUnit = GraphicsUnit.Millimeter
        lm = 0
        tm = 0
    End Sub

    Public Sub setfont(ByRef f As Font, ByVal size As Single, ByVal style As Integer, Optional ByVal underline As Integer = 0, Optional ByVal r As Integer = 0)
        Dim st As FontStyle = If(style = 1, FontStyle.Bold, FontStyle.Regular)
        If underline <> 0 Then st = st Or FontStyle.Underline
        f = New Font(f.FontFamily, size, st)
    End Sub

    Public Sub setsuumoji(ByVal kind As Integer, ByVal sf As StringFormat)
        Select Case kind
            Case 1
                sf.Alignment = StringAlignment.Far
            Case 2
                sf.Alignment = StringAlignment.Center
            Case Else
                sf.Alignment = StringAlignment.Near
        End Select
    End Sub

    Public Sub setsen(ByVal p As Pen, ByVal b As Brush, ByVal kind As Integer, ByVal width As Single)
        p.Width = width
        p.DashStyle = If(kind = 2, Drawing2D.DashStyle.Dot, Drawing2D.DashStyle.Solid)
    End Sub

    Public Sub hyouLine(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single, ByVal iro As Integer, ByVal futo As Integer,
                        ByVal lm As Single, ByVal tm As Single, ByVal p As Pen, ByVal b As Brush, ByVal g As Graphics)
        Using pn As Pen = iropen(p, iro)
            g.DrawLine(pn, x1 + lm, y1 + tm, x2 + lm, y2 + tm)
        End Using
    End Sub

    Public Sub hyouRectangle(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single, ByVal iro As Integer, ByVal futo As Integer,
                             ByVal lm As Single, ByVal tm As Single, ByVal p As Pen, ByVal b As Brush, ByVal g As Graphics)
        Using pn As Pen = iropen(p, iro)
            g.DrawRectangle(pn, Math.Min(x1, x2) + lm, Math.Min(y1, y2) + tm, Math.Abs(x2 - x1), Math.Abs(y2 - y1))
        End Using
    End Sub

    Public Sub hyoujitext(ByVal x As Single, ByVal y As Single, ByVal s As String, ByVal iro As Integer, ByVal lm As Single, ByVal tm As Single,
                          ByVal f As Font, ByVal sf As StringFormat, ByVal kankaku As Single, ByVal g As Graphics)
        mojiprn(g, s, f, iro, x + lm, y + tm, StringAlignment.Near)
    End Sub

    Public Sub hyoujitate(ByVal x As Single, ByVal y As Single, ByVal s As String, ByVal iro As Integer, ByVal lm As Single, ByVal tm As Single,
                          ByVal f As Font, ByVal sf As StringFormat, ByVal kankaku As Single, ByVal g As Graphics)
        Dim takasa As Single = f.SizeInPoints * 25.4F / 72.0F + kankaku
        For i As Integer = 0 To Len(s) - 1
            mojiprn(g, s.Substring(i, 1), f, iro, x + lm, y + tm + i * takasa, sf.Alignment)
        Next
    End Sub

    Public Sub hyoujinum(ByVal x As Single, ByVal y As Single, ByVal num As Decimal, ByVal iro As Integer, ByVal keta As Integer, ByVal lm As Single, ByVal tm As Single,
                         ByVal f As Font, ByVal sf As StringFormat, ByVal kankaku As Single, ByVal g As Graphics)
        mojiprn(g, num.ToString("#,##0"), f, iro, x + lm, y + tm, StringAlignment.Far)
    End Sub

    Private Shared Function iropen(ByVal p As Pen, ByVal iro As Integer) As Pen
        Dim pn As New Pen(ColorTranslator.FromOle(QBColor(iro)), p.Width)
        pn.DashStyle = p.DashStyle
        Return pn
    End Function

    ''' <summary>
    ''' Draws s at the millimetre position (x, y): left from x, right-aligned ending at x, or centred
    ''' on x. libgdiplus ignores the millimetre page unit for text, so the position is turned into
    ''' device pixels and the text drawn in pixel units. libgdiplus's printer page (PostScript, the
    ''' one Graphics that shows no visible bounds) takes those units as points, whatever DpiX says,
    ''' so there the font too is given in pixel units of its point size.
    ''' </summary>
    Private Shared Sub mojiprn(ByVal g As Graphics, ByVal s As String, ByVal f As Font, ByVal iro As Integer, ByVal x As Single, ByVal y As Single, ByVal yose As StringAlignment)
        Dim unit As GraphicsUnit = g.PageUnit
        Dim scale As Single = g.PageScale
        g.PageUnit = GraphicsUnit.Pixel
        g.PageScale = 1
        Dim insatuki As Boolean = g.VisibleClipBounds.IsEmpty
        Dim px As Single = x * If(insatuki, 72.0F, g.DpiX) / 25.4F
        Dim py As Single = y * If(insatuki, 72.0F, g.DpiY) / 25.4F
        If insatuki Then f = New Font(f.FontFamily, f.SizeInPoints, f.Style, GraphicsUnit.Pixel)
        Dim haba As Single = g.MeasureString(s, f).Width
        If yose = StringAlignment.Far Then px -= haba
        If yose = StringAlignment.Center Then px -= haba / 2
        Using b As New SolidBrush(ColorTranslator.FromOle(QBColor(iro)))
            g.DrawString(s, f, b, px, py)
        End Using
        If insatuki Then f.Dispose()
        g.PageUnit = unit
        g.PageScale = scale
    End Sub
End Class
