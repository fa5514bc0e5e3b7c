' CsmCtl: stand-in for the maker's control library, which no registry serves; written from its callers.
''' <summary>
''' Numeric text box of the suite. Text set to a number is shown formatted; Value gives the number
''' without commas ("0" when blank). With TabEnter, Enter moves on to the next control, and it keeps
''' the size the designer gives it, as a textmoji does.
''' </summary>
Public Class textex
    Inherits textmoji

    Public Property Canma As Boolean
    Public Property hyozero As Boolean
    Public Property Shosu As Boolean
    Public Property shoketa As Integer
    Public Property zeroketa As Integer

    Public Property Value As String
        Get
            Dim s As String = MyBase.Text.Replace(",", "").Trim()
            If s = "" OrElse Not IsNumeric(s) Then Return "0"
            Return s
        End Get
        Set(ByVal v As String)
            Text = v
        End Set
    End Property

    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal v As String)
            MyBase.Text = hyoujikeisiki(v)
        End Set
    End Property

    Private Function hyoujikeisiki(ByVal v As String) As String
        If v Is Nothing Then Return ""
        Dim s As String = v.Replace(",", "").Trim()
        If s = "" OrElse Not IsNumeric(s) Then Return v
        Dim d As Decimal = CDec(s)
        If d = 0 AndAlso Not hyozero Then Return ""
        Dim keta As String = If(Shosu AndAlso shoketa > 0, "." & New String("0"c, shoketa), "")
        If Canma Then Return d.ToString("#,##0" & keta)
        If Shosu Then Return d.ToString("0" & keta)
        Return s
    End Function

    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        Text = MyBase.Text
        MyBase.OnLeave(e)
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        If Not (Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) OrElse e.KeyChar = "-"c OrElse (Shosu AndAlso e.KeyChar = "."c)) Then
            e.Handled = True
        End If
        MyBase.OnKeyPress(e)
    End Sub
End Class

''' <summary>
''' Text box for words; with TabEnter, Enter moves on to the next control. It keeps the size the
''' designer gives it: Mono sizes a one-line box to its font, and raises any box to its font's height
''' when its handle is made or its font changes, so the box is multiline and not auto-sized, keeps
''' its height across both, does not wrap, and Enter adds no line.
''' </summary>
Public Class textmoji
    Inherits TextBox

    Public Sub New()
        AutoSize = False
        Multiline = True
        WordWrap = False
    End Sub

    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        Dim h As Integer = Height
        MyBase.OnHandleCreated(e)
        Height = h
    End Sub

    Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
        Dim h As Integer = Height
        MyBase.OnFontChanged(e)
        Height = h
    End Sub

    Public Property TabEnter As Boolean

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        If TabEnter Then tabenterkey(Me, e)
        If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True
    End Sub
End Class

Friend Module tabenter
    ''' <summary>
    ''' After the form's own KeyDown handler: Enter moves the focus to the next control, unless the
    ''' handler has already moved it.
    ''' </summary>
    Sub tabenterkey(ByVal box As TextBox, ByVal e As KeyEventArgs)
        If e.KeyCode <> Keys.Enter OrElse Not box.Focused Then Exit Sub
        e.SuppressKeyPress = True
        Dim f As Form = box.FindForm()
        If f IsNot Nothing Then f.SelectNextControl(box, True, True, True, True)
    End Sub
End Module
