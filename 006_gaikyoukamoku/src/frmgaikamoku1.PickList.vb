' Drives a 15-row paged pick list on this form: hyousentaku selects the list kind, moves the page
' on a Right or Left key, and fills rows 1 to 15 of dummyhyouji, which hyoujikoumoku then copies
' into lblkamoku1 to lblkamoku15. The page position of each list lives in its own form field
' (hojono, aitesakino, tekiyouno, kamokuno, shouhino), so each list keeps its page between calls.
' Rows for the first three lists come from Snyusen lookups that fill a buffer read right after the
' call, while the last two read in-memory arrays. Every case that fills the rows ends by calling
' hyoujikoumoku.
Imports CsmCtl
Partial Public Class frmgaikamoku1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' a picks the list (0 to 4) and b is a key code; any b other than Keys.Right or Keys.Left
    ''' leaves the page where it is and only redraws it, and an a outside 0 to 4 changes nothing and
    ''' draws nothing.
    ''' </summary>
    Public Sub hyousentaku(ByVal a As Integer, ByVal b As Integer)
        Dim mei As String
        Dim i As Integer
        ' Cases 0 to 2 keep a 0-based page offset and show entries offset+1 to offset+15, while
        ' cases 3 and 4 keep a 1-based start and show start to start+14.
        Select Case a
            Case 0
                lblhyoudai.Text = "補　助"
                ' Case 0 sets only the title, so lblkirikae keeps whatever text an earlier call
                ' put there.
                Select Case b
                    Case Keys.Right
                        ' Paging forward is allowed only while a later entry exists: with hojomax
                        ' 30 and hojono 0, 15 < 30 moves to 15 and shows 16 to 30, but from 15 the
                        ' test 30 < 30 fails and beeps; with hojomax 15 the first page is also the
                        ' last.
                        If hojono + 15 < hojomax Then
                            hojono = hojono + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Left
                        ' The offset never goes below 0, so the first page always starts at entry
                        ' 1.
                        If hojono - 15 >= 0 Then
                            hojono = hojono - 15
                        Else
                            Beep()
                        End If
                End Select
                ' Only mei is written in this loop; iro keeps whatever value an earlier call left
                ' in that row, and that value decides the label colour.
                For i = 1 To 15
                    If hojono + i > hojomax Then
                        ' Rows past the last entry get ten spaces so labels from the previous page
                        ' are overwritten.
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' AuxiliaryBuffer is read right after this call, so the call must leave entry
                        ' hojono + i in it. Unlike the counterparty and description lookups, which
                        ' pass 0, this one passes tuki.
                        Snyusen.hojonyusen(3, hojono + i, tuki)
                        ' Only the first 10 characters of the name are shown.
                        mei = Mid$(AuxiliaryBuffer.mei, 1, 10)
                        ' Str puts a leading space before a non-negative number, so entry 16
                        ' starts as " 16".
                        dummyhyouji(i).mei = Str(hojono + i)
                        ' The row reads as number, reading in parentheses, colon, name, for
                        ' example " 16(reading):name".
                        dummyhyouji(i).mei = dummyhyouji(i).mei & "(" & AuxiliaryBuffer.senkana & "):" & mei
                    End If
                Next
                hyoujikoumoku()
            Case 1
                lblhyoudai.Text = "相手先"
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case b
                    Case Keys.Right
                        If aitesakino + 15 < aitesakimax Then
                            aitesakino = aitesakino + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Left
                        If aitesakino - 15 >= 0 Then
                            aitesakino = aitesakino - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    If aitesakino + i > aitesakimax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' The lookup result is read from dummyaitesaki, not from a buffer named
                        ' like the call.
                        Snyusen.aitesakinyusen(3, aitesakino + i, 0)
                        mei = Mid$(dummyaitesaki.mei, 1, 10)
                        dummyhyouji(i).mei = Str(aitesakino + i)
                        dummyhyouji(i).mei = dummyhyouji(i).mei & "(" & dummyaitesaki.senkana & "):" & mei
                    End If
                Next
                hyoujikoumoku()
            Case 2
                lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case b
                    Case Keys.Right
                        If tekiyouno + 15 < tekiyoumax Then
                            tekiyouno = tekiyouno + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Left
                        If tekiyouno - 15 >= 0 Then
                            tekiyouno = tekiyouno - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    If tekiyouno + i > tekiyoumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' The lookup result is read from DescriptionBuffer after this call, with
                        ' the same row layout as the other lookups.
                        Snyusen.tekiyounyusen(3, tekiyouno + i, 0)
                        mei = Mid$(DescriptionBuffer.mei, 1, 10)
                        dummyhyouji(i).mei = Str(tekiyouno + i)
                        dummyhyouji(i).mei = dummyhyouji(i).mei & "(" & DescriptionBuffer.senkana & "):" & mei
                    End If
                Next
                hyoujikoumoku()
            Case 3
                lblhyoudai.Text = "勘定科目"
                ' Case 3 sets only the title, so lblkirikae keeps whatever text an earlier call
                ' put there.
                Select Case b
                    Case Keys.Right
                        ' Because kamokuno is 1-based the test uses <=: with kamokumax 20 and
                        ' kamokuno 1, 16 <= 20 moves to 16, and rows 6 to 15 then fall past 20 and
                        ' are blanked.
                        If kamokuno + 15 <= kamokumax Then
                            kamokuno = kamokuno + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Left
                        ' The start never goes below 1, which matches the 1-based indexing of
                        ' hyoukamoku.
                        If kamokuno - 15 >= 1 Then
                            kamokuno = kamokuno - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    ' The row index is kamokuno + i - 1, so row 1 always shows the start entry
                    ' itself.
                    If kamokuno + i - 1 > kamokumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' kakunin = 1 gives iro 1 (blue in hyoujikoumoku) and any other value
                        ' gives iro 0 (red); blanked rows keep their old iro.
                        If hyoukamoku(kamokuno + i - 1).kakunin = 1 Then
                            dummyhyouji(i).iro = 1
                        Else
                            dummyhyouji(i).iro = 0
                        End If
                        ' Unlike the lookup lists, this name is used without cutting it to 10
                        ' characters.
                        mei = hyoukamoku(kamokuno + i - 1).hyoukamomei
                        ' The row is the code from Str, a colon, then the name, with no reading
                        ' part.
                        dummyhyouji(i).mei = Str(hyoukamoku(kamokuno + i - 1).kamokucode) & ":" & mei
                    End If
                Next
                hyoujikoumoku()
            Case 4
                lblhyoudai.Text = "消費税区分"
                Select Case b
                    Case Keys.Right
                        ' The upper bound is fixed at 23 rather than held in a field: from 1 the
                        ' page moves to 16, and from 16 the test 31 <= 23 fails and beeps.
                        If shouhino + 15 <= 23 Then
                            shouhino = shouhino + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Left
                        If shouhino - 15 >= 1 Then
                            shouhino = shouhino - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    ' On the page that starts at 16, rows 9 to 15 fall past 23 and are blanked.
                    If shouhino + i - 1 > 23 Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        mei = shouhizeikubun(shouhino + i - 1).shouhimei
                        ' Only mei is set for this list, so each row keeps the colour left by an
                        ' earlier call.
                        dummyhyouji(i).mei = Str(shouhizeikubun(shouhino + i - 1).shouhino) & ":" & mei
                    End If
                Next
                hyoujikoumoku()
        End Select
    End Sub
    ''' <summary>
    ''' Copies each row of dummyhyouji to the label of the same number, so the array must hold
    ''' indexes 1 to 15.
    ''' </summary>
    Public Sub hyoujikoumoku()
        For i As Integer = 1 To 15
            ' The Select maps the loop index to a fixed label, as the labels are separate controls
            ' and not an indexed set.
            Select Case i
                Case 1
                    lblkamoku1.Text = dummyhyouji(i).mei
                    ' Only iro = 1 gives blue; 0 or any other value gives red, and the same rule
                    ' holds for all 15 labels.
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku1.ForeColor = Color.Blue
                    Else
                        lblkamoku1.ForeColor = Color.Red
                    End If
                Case 2
                    lblkamoku2.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku2.ForeColor = Color.Blue
                    Else
                        lblkamoku2.ForeColor = Color.Red
                    End If
                Case 3
                    lblkamoku3.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku3.ForeColor = Color.Blue
                    Else
                        lblkamoku3.ForeColor = Color.Red
                    End If

                Case 4
                    lblkamoku4.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku4.ForeColor = Color.Blue
                    Else
                        lblkamoku4.ForeColor = Color.Red
                    End If

                Case 5
                    lblkamoku5.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku5.ForeColor = Color.Blue
                    Else
                        lblkamoku5.ForeColor = Color.Red
                    End If

                Case 6
                    lblkamoku6.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku6.ForeColor = Color.Blue
                    Else
                        lblkamoku6.ForeColor = Color.Red
                    End If

                Case 7
                    lblkamoku7.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku7.ForeColor = Color.Blue
                    Else
                        lblkamoku7.ForeColor = Color.Red
                    End If

                Case 8
                    lblkamoku8.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku8.ForeColor = Color.Blue
                    Else
                        lblkamoku8.ForeColor = Color.Red
                    End If

                Case 9
                    lblkamoku9.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku9.ForeColor = Color.Blue
                    Else
                        lblkamoku9.ForeColor = Color.Red
                    End If

                Case 10
                    lblkamoku10.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku10.ForeColor = Color.Blue
                    Else
                        lblkamoku10.ForeColor = Color.Red
                    End If

                Case 11
                    lblkamoku11.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku11.ForeColor = Color.Blue
                    Else
                        lblkamoku11.ForeColor = Color.Red
                    End If

                Case 12
                    lblkamoku12.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku12.ForeColor = Color.Blue
                    Else
                        lblkamoku12.ForeColor = Color.Red
                    End If

                Case 13
                    lblkamoku13.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku13.ForeColor = Color.Blue
                    Else
                        lblkamoku13.ForeColor = Color.Red
                    End If

                Case 14
                    lblkamoku14.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku14.ForeColor = Color.Blue
                    Else
                        lblkamoku14.ForeColor = Color.Red
                    End If

                Case 15
                    lblkamoku15.Text = dummyhyouji(i).mei
                    If dummyhyouji(i).iro = 1 Then
                        lblkamoku15.ForeColor = Color.Blue
                    Else
                        lblkamoku15.ForeColor = Color.Red
                    End If

            End Select
        Next
    End Sub

End Class
