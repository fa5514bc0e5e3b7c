' Pages through one of five lookup lists fifteen entries at a time and shows the current page in
' the row labels declared here. hyousentaku picks the list by its first argument and moves that
' list's page position when the second argument is 39 (forward) or 37 (back). It then formats each
' row into dummyhyouji and calls hyoujikoumoku, which copies dummyhyouji(1 to 15) onto lblkamoku1
' to lblkamoku15. The page positions live outside this file and persist between calls, so each
' call carries on from the page last shown.
Partial Public Class frmgaikamoku3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row i of the page is always shown by lblkamokui; declaration order does not matter, since
    ''' hyoujikoumoku reaches each label by name.
    ''' </summary>
    Public WithEvents lblkamoku1 As System.Windows.Forms.Label
    Public WithEvents lblkamoku3 As System.Windows.Forms.Label
    Public WithEvents lblkamoku2 As System.Windows.Forms.Label
    Public WithEvents lblkamoku4 As System.Windows.Forms.Label
    Public WithEvents lblkamoku5 As System.Windows.Forms.Label
    Public WithEvents lblkamoku6 As System.Windows.Forms.Label
    Public WithEvents lblkamoku7 As System.Windows.Forms.Label
    Public WithEvents lblkamoku8 As System.Windows.Forms.Label
    Public WithEvents lblkamoku9 As System.Windows.Forms.Label
    Public WithEvents lblkamoku10 As System.Windows.Forms.Label
    Public WithEvents lblkamoku11 As System.Windows.Forms.Label
    Public WithEvents lblkamoku12 As System.Windows.Forms.Label
    Public WithEvents lblkamoku13 As System.Windows.Forms.Label
    Public WithEvents lblkamoku14 As System.Windows.Forms.Label
    Public WithEvents lblkamoku15 As System.Windows.Forms.Label
    Public WithEvents lblkamo As System.Windows.Forms.Label

    '科目表×選択処理
    Public Sub hyousentaku(ByVal a As Integer, ByVal b As Integer)
        ' Any value of b other than 39 or 37 leaves the position unchanged, so the call just
        ' redraws the current page. A value of a outside 0 to 4 does nothing at all.
        Dim moji As String
        Dim i As Integer
        Select Case a
      
            ' For the auxiliary, partner and description lists the position is a zero-based
            ' offset, and row i shows entry offset + i. Starting from 0, the first page is entries
            ' 1 to 15.
            Case 0
                lblhyoudai.Text = "補　助"
                Select Case b
                    Case 39
                        ' Moves forward only if the next page would hold at least one entry. With
                        ' hojomax = 40: from 15 it moves to 30 (rows 31 to 45, with 41 to 45
                        ' blank), but from 30 the test 45 < 40 fails and it beeps.
                        If hojono + 15 < hojomax Then
                            hojono = hojono + 15
                        Else
                            Beep()
                        End If
                    Case = 37
                        ' Moving back never takes the offset below 0, so from 10 it beeps instead
                        ' of landing on -5.
                        If hojono - 15 >= 0 Then
                            hojono = hojono - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15


                    ' Rows past the end of the list get ten spaces, which clears whatever the
                    ' label showed before.
                    If hojono + i > hojomax Then
                        dummyhyouji(i).mei = Space(10)

                    Else

                        ' The next two lines read AuxiliaryBuffer, so this call has to come first for
                        ' every row. Only this list passes tuki; partners and descriptions pass 0.
                        hojonyusen(3, hojono + i, tuki)
                        moji = Mid(AuxiliaryBuffer.mei, 1, 10)
                        ' Str gives positive numbers a leading space, and the name is cut to its
                        ' first 10 characters. Entry 16 therefore reads " 16(" + kana + "):" +
                        ' name.
                        dummyhyouji(i).mei = Str(hojono + i) + "(" + AuxiliaryBuffer.senkana + "):" + moji

                    End If
                Next
                ' Called only after all fifteen rows are built, so the labels change together.
                hyoujikoumoku()
            Case 1
                lblhyoudai.Text = "相手先"

                ' Only the partner and description lists set this hint text; the other lists leave
                ' it as it was.
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case b
                    Case 39
                        If aitesakino + 15 < aitesakimax Then
                            aitesakino = aitesakino + 15
                        Else
                            Beep()
                        End If
                    Case = 37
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
                        ' As with the other two lists, the call sits ahead of the lines that read
                        ' dummyaitesaki, so each row sees the entry just fetched.
                        aitesakinyusen(3, aitesakino + i, 0)
                        moji = Mid(dummyaitesaki.mei, 1, 10)
                        dummyhyouji(i).mei = Str(aitesakino + i) + "(" + dummyaitesaki.senkana + "):" + moji
                    End If
                Next
                hyoujikoumoku()
            Case 2
                lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case b
                    Case 39
                        If tekiyouno + 15 < tekiyoumax Then
                            tekiyouno = tekiyouno + 15
                        Else
                            Beep()
                        End If
                    Case = 37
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
                        ' DescriptionBuffer is read right after this call, so the call must stay ahead
                        ' of those lines.
                        tekiyounyusen(3, tekiyouno + i, 0)
                        moji = Mid(DescriptionBuffer.mei, 1, 10)
                        dummyhyouji(i).mei = Str(tekiyouno + i) + "(" + DescriptionBuffer.senkana + "):" + moji
                    End If
                Next
                hyoujikoumoku()

            ' The account and tax lists instead use a one-based start index, and row i shows entry
            ' start + i - 1. The back test therefore stops at 1 rather than 0.
            Case 3
                lblhyoudai.Text = "勘定科目"
                Select Case b
                    Case 39
                        ' Uses <= because the start index is itself the first entry shown. With
                        ' kamokumax = 30: from 1 it moves to 16 (rows 16 to 30), and from 16 the
                        ' test 31 <= 30 fails and it beeps.
                        If kamokuno + 15 <= kamokumax Then
                            kamokuno = kamokuno + 15
                        Else
                            Beep()
                        End If
                    Case = 37
                        If kamokuno - 15 >= 1 Then
                            kamokuno = kamokuno - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    If kamokuno + i - 1 > kamokumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' A kakunin of 1 sets iro to 1, which hyoujikoumoku shows in blue; any
                        ' other value shows in red.
                        If hyoukamoku(kamokuno + i - 1).kakunin = 1 Then
                            dummyhyouji(i).iro = 1
                        Else
                            dummyhyouji(i).iro = 0
                        End If
                        moji = hyoukamoku(kamokuno + i - 1).hyoukamomei

                        ' Unlike the first three lists, the account name is not cut to 10
                        ' characters.
                        dummyhyouji(i).mei = Str(hyoukamoku(kamokuno + i - 1).kamokucode) + ":" + moji
                    End If
                Next
                hyoujikoumoku()
            Case 4
                lblhyoudai.Text = "消費税区分"
                Select Case b
                    Case 39
                        ' The tax list has a fixed 23 entries. From 1 it moves to 16, showing 16
                        ' to 23 with the last seven rows blank. From 16 the test 31 <= 23 fails.
                        If shouhino + 15 <= 23 Then
                            shouhino = shouhino + 15
                        Else
                            Beep()
                        End If
                    Case = 37
                        If shouhino - 15 >= 1 Then
                            shouhino = shouhino - 15
                        Else
                            Beep()
                        End If
                End Select
                For i = 1 To 15
                    If shouhino + i - 1 > 23 Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        moji = shouhizeikubun(shouhino + i - 1).shouhimei

                        dummyhyouji(i).mei = Str(shouhizeikubun(shouhino + i - 1).shouhino) + ":" + moji
                    End If
                Next
                hyoujikoumoku()
        End Select
    End Sub
    ''' <summary>
    ''' Pushes the built page onto the screen. It reads dummyhyouji(1) to dummyhyouji(15) and
    ''' changes no page position, so it can be called again to repaint.
    ''' </summary>
    Public Sub hyoujikoumoku()
        Dim i As Integer
        For i = 1 To 15
            ' Each row has its own label field, so the index is mapped to a label case by case
            ' rather than through a collection.
            Select Case i
                Case 1
                    lblkamoku1.Text = dummyhyouji(i).mei

                    ' An iro of exactly 1 gives blue; every other value, including 0, gives red.
                    ' The same rule is repeated for all fifteen labels.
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
