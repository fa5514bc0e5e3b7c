Public Class HasuusyoriTests
    Inherits WorkFolder

    ''' <summary>
    ''' A negative amount rounds as its positive does, with the sign kept. A returned 10% sale of
    ''' 1105 gives -1004.545... net of tax, which rule 1 makes -1005.
    ''' </summary>
    <Theory>
    <InlineData(-1004.5454, 1, -1005)>
    <InlineData(-1235, 10, -1240)>
    <InlineData(-7.01, 3, -8)>
    <InlineData(-7.6, 4, -8)>
    Public Sub NegativeAmountsRoundAwayFromZero(ByVal kingaku As Double, ByVal shori As Integer, ByVal kotae As Long)
        Assert.Equal(kotae, hasuusyori(kingaku, shori))
    End Sub
End Class
