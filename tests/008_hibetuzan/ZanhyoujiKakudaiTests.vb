''' <summary>The daily balance view as frmzansentaku shows it: its default instance, ShowDialog.</summary>
Public Class ZanhyoujiKakudaiTests
    Inherits ShinkiKaisha

    ''' <summary>Shows the view for 現金 in April; a timer reads the sizes of its fonts and closes it with Esc.</summary>
    Private Shared Function Hyouji() As Single()
        Dim size As Single() = Nothing
        Dim z As frmzanhyouji = Global.hibetuzan.My.MyProject.Forms.frmzanhyouji
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                t.Stop()
                size = {z.lblkamoku.Font.Size, z.lbltuki.Font.Size, z.Button1.Font.Size, z.zanhyou.Font.Size}
                Press(z, Keys.Escape)
            End Sub
        suikamoku = kamoku(1)
        tuki = 4
        t.Start()
        z.ShowDialog()
        t.Dispose()
        Return size
    End Function

    <Fact>
    Public Sub ShownAgainTheViewKeepsItsFontSizes()
        Kaisha()
        kamokunyusen(2, 0, 0)
        Assert.Equal(Hyouji(), Hyouji())
    End Sub
End Class
