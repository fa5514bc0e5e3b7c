Imports prnkesan

''' <summary>株主資本等変動計算書 as the user fills it, by the labels beside the boxes.</summary>
Public Class HendouTests
    Inherits TeigikesanKaisha

    ''' <summary>The box standing beside 資本準備金 and 新株の発行 is that cell's (slot 12).</summary>
    <Fact>
    Public Sub BoxBesideItsLabelsIsThatCells()
        kaisha()
        Dim f As frmkesan = Global.prnkesan.My.MyProject.Forms.frmkesan
        f.Show()
        Application.DoEvents()
        f.Button1.PerformClick()
        Application.DoEvents()
        Dim h1 As frmhendou1 = Global.prnkesan.My.MyProject.Forms.frmhendou1
        Dim p As New Point(h1.Label7.PointToScreen(Point.Empty).X + h1.Label7.Width \ 2, h1.Label11.PointToScreen(Point.Empty).Y + h1.Label11.Height \ 2)
        Dim box As Control = h1.FlowLayoutPanel3.Controls.Cast(Of Control)().Single(Function(c) c.RectangleToScreen(c.ClientRectangle).Contains(p))
        Assert.Same(h1.hendounyu12, box)
    End Sub
End Class
