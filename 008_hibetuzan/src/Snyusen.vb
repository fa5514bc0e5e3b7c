Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Module Snyusen
    '半角を入力させない。
    Sub kanakakunin(ByRef d As String)

        ' Asc throws on an empty string, so this must run first.
        If d = "" Then d = "ｱ"

        If Asc(d) < 177 Or Asc(d) > 221 Then

            ' d is ByRef, so the caller receives this value.
            d = "ｱ"

        End If

    End Sub

End Module
