' Shows one of five lists fifteen rows at a time. hyousentaku picks the list by its first argument
' and moves that list's page position when the second argument is the Right (39) or Left (37)
' arrow key code. It then fills the shared rows dummyhyouji(1) to dummyhyouji(15) and calls
' hyoujikoumoku, which copies each row's text and colour flag into the matching lblkamoku label.
' The page positions (hojono, aitesakino, tekiyouno, kamokuno, shouhino) and their limits are not
' locals, so a position survives between calls. Lists 0 to 2 fetch each row through Snyusen into a
' buffer, while lists 3 and 4 read arrays directly.
Partial Public Class frmgaikamoku2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row labels 1 to 15, written top to bottom by hyoujikoumoku from dummyhyouji(1) to
    ''' dummyhyouji(15).
    ''' </summary>
    Public WithEvents lblkamoku1 As System.Windows.Forms.Label
    Public WithEvents lblkamoku2 As System.Windows.Forms.Label
    Public WithEvents lblkamoku3 As System.Windows.Forms.Label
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

    ''' <summary>
    ''' a chooses the list (0 to 4; any other value does nothing at all). b is a key code: 39 pages
    ''' forward, 37 pages back, and any other value just redraws the current page.
    ''' </summary>
    Public Sub hyousentaku(a As Integer, b As Integer)
        Dim hh As String
        Dim i As Integer
        Select Case a
            Case 0 '補助科目登録の時
                lblhyoudai.Text = "補　助"
                Select Case b
                    ' Lists 0 to 2 keep a zero-based offset, so the rows shown are offset+1 to
                    ' offset+15. Moving on needs at least one row past the current page: with
                    ' hojomax 40 the offset goes 0, 15, 30, then 45 is not below 40 so it beeps,
                    ' and the page at 30 shows rows 31 to 40 plus five blank rows.
                    Case 39
                        If hojono + 15 < hojomax Then
                            hojono += 15
                        Else
                            Beep()
                        End If
                    Case 37
                        ' Going back never lets the offset drop below 0; a step that would cross 0
                        ' beeps instead of clamping.
                        If hojono - 15 >= 0 Then
                            hojono -= 15
                        Else
                            Beep()

                        End If
                End Select
                For i = 1 To 15
                    ' Rows past the end are set to ten spaces, so text from the previous page does
                    ' not stay in those labels.
                    If hojono + i > hojomax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' This call must come before the row is built, because the row is read
                        ' from AuxiliaryBuffer straight after it.
                        Snyusen.hojonyusen(3, hojono + i, tuki)
                        ' Only the first 10 characters of the name are kept. Str puts a leading
                        ' space before a non-negative number, so row 16 reads " 16(" & senkana &
                        ' "):" & name.
                        hh = Mid(AuxiliaryBuffer.mei, 1, 10)
                        dummyhyouji(i).mei = Str(hojono + i) & "(" & AuxiliaryBuffer.senkana & "):" & hh
                    End If
                Next
                ' Redraws all fifteen labels after every call, even when the key was refused with
                ' a beep.
                Call hyoujikoumoku()
            Case 1 '相手先登録の場合
                lblhyoudai.Text = "相手先"
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case b
                    Case 39
                        If aitesakino + 15 < aitesakimax Then
                            aitesakino += 15
                        Else
                            Beep()
                        End If
                    Case 37
                        If aitesakino - 15 >= 0 Then
                            aitesakino -= 15
                        Else
                            Beep()

                        End If
                End Select
                For i = 1 To 15
                    If aitesakino + i > aitesakimax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' Unlike list 0, which passes tuki, this call passes 0 as the third
                        ' argument, and the row text is then taken from dummyaitesaki.
                        Snyusen.aitesakinyusen(3, aitesakino + i, 0)
                        hh = Mid(dummyaitesaki.mei, 1, 10)
                        dummyhyouji(i).mei = Str(aitesakino + i) & "(" & dummyaitesaki.senkana & "):" & hh
                    End If
                Next
                Call hyoujikoumoku()
            Case 2 '摘要登録
                lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case b
                    Case 39
                        If tekiyouno + 15 < tekiyoumax Then
                            tekiyouno += 15
                        Else
                            Beep()
                        End If
                    Case 37
                        If tekiyouno - 15 >= 0 Then
                            tekiyouno -= 15
                        Else
                            Beep()

                        End If
                End Select
                For i = 1 To 15
                    If tekiyouno + i > tekiyoumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' The row is read from DescriptionBuffer straight after this call, so the call
                        ' must come first.
                        Snyusen.tekiyounyusen(3, tekiyouno + i, 0)
                        hh = Mid(DescriptionBuffer.mei, 1, 10)
                        dummyhyouji(i).mei = Str(tekiyouno + i) & "(" & DescriptionBuffer.senkana & "):" & hh
                    End If
                Next
                Call hyoujikoumoku()
            Case 3 '勘定科目登録
                lblhyoudai.Text = "勘定科目"
                Select Case b
                    Case 39
                        ' List 3 keeps a one-based start index, so the rows shown are kamokuno to
                        ' kamokuno+14, and forward paging allows the new start to equal kamokumax.
                        ' With kamokumax 31 the start goes 1, 16, 31, and the page at 31 shows a
                        ' single row.
                        If kamokuno + 15 <= kamokumax Then
                            kamokuno += 15
                        Else
                            Beep()
                        End If
                    Case 37
                        ' The start may not drop below 1, the lowest array index this list reads.
                        If kamokuno - 15 >= 1 Then
                            kamokuno -= 15
                        Else
                            Beep()

                        End If
                End Select
                For i = 1 To 15
                    If kamokuno + i - 1 > kamokumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' Only this list sets the colour flag: a kakunin of 1 makes the row Blue
                        ' in hyoujikoumoku, and any other value makes it Red.
                        If hyoukamoku(kamokuno + i - 1).kakunin = 1 Then
                            dummyhyouji(i).iro = 1
                        Else
                            dummyhyouji(i).iro = 0
                        End If
                        hh = hyoukamoku(kamokuno + i - 1).hyoukamomei
                        ' The row shows the item's own kamokucode rather than its position in the
                        ' array, and the full hyoukamomei with no truncation.
                        dummyhyouji(i).mei = Str(hyoukamoku(kamokuno + i - 1).kamokucode) & ":" & hh
                    End If
                Next
                Call hyoujikoumoku()
            Case 4 '消費税区分
                lblhyoudai.Text = "消費税区分"
                Select Case b
                    Case 39
                        ' The last index is fixed at 23 here. The start goes from 1 to 16, then 31
                        ' is past 23 so it beeps; at start 16, rows 16 to 23 are filled and the
                        ' last seven labels are blank.
                        If shouhino + 15 <= 23 Then
                            shouhino += 15
                        Else
                            Beep()
                        End If
                    Case 37
                        If shouhino - 15 >= 1 Then
                            shouhino -= 15
                        Else
                            Beep()

                        End If
                End Select
                For i = 1 To 15
                    If shouhino + i - 1 > 23 Then
                        dummyhyouji(i).mei = Space(10)
                    Else

                        hh = shouhizeikubun(shouhino + i - 1).shouhimei
                        ' The number shown is the entry's shouhino field, which is read from the
                        ' entry and not taken from its array index.
                        dummyhyouji(i).mei = Str(shouhizeikubun(shouhino + i - 1).shouhino) & ":" & hh
                    End If
                Next
                Call hyoujikoumoku()
        End Select
    End Sub

    ''' <summary>
    ''' Copies the text of dummyhyouji(1..15) into lblkamoku1..15 in order. An iro of 1 gives Blue
    ''' text and any other value gives Red. It draws whatever the rows hold, so callers fill all
    ''' fifteen rows before calling it.
    ''' </summary>
    Sub hyoujikoumoku()
        Dim ix As Integer
        For ix = 1 To 15
            Select Case ix
                Case 1
                    lblkamoku1.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku1.ForeColor = Color.Blue
                    Else
                        lblkamoku1.ForeColor = Color.Red
                    End If
                Case 2
                    lblkamoku2.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku2.ForeColor = Color.Blue
                    Else
                        lblkamoku2.ForeColor = Color.Red
                    End If
                Case 3
                    lblkamoku3.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku3.ForeColor = Color.Blue
                    Else
                        lblkamoku3.ForeColor = Color.Red
                    End If
                Case 4
                    lblkamoku4.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku4.ForeColor = Color.Blue
                    Else
                        lblkamoku4.ForeColor = Color.Red
                    End If
                Case 5
                    lblkamoku5.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku5.ForeColor = Color.Blue
                    Else
                        lblkamoku5.ForeColor = Color.Red
                    End If
                Case 6
                    lblkamoku6.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku6.ForeColor = Color.Blue
                    Else
                        lblkamoku6.ForeColor = Color.Red
                    End If
                Case 7
                    lblkamoku7.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku7.ForeColor = Color.Blue
                    Else
                        lblkamoku7.ForeColor = Color.Red
                    End If
                Case 8
                    lblkamoku8.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku8.ForeColor = Color.Blue
                    Else
                        lblkamoku8.ForeColor = Color.Red
                    End If
                Case 9
                    lblkamoku9.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku9.ForeColor = Color.Blue
                    Else
                        lblkamoku9.ForeColor = Color.Red
                    End If
                Case 10
                    lblkamoku10.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku10.ForeColor = Color.Blue
                    Else
                        lblkamoku10.ForeColor = Color.Red
                    End If
                Case 11
                    lblkamoku11.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku11.ForeColor = Color.Blue
                    Else
                        lblkamoku11.ForeColor = Color.Red
                    End If
                Case 12
                    lblkamoku12.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku12.ForeColor = Color.Blue
                    Else
                        lblkamoku12.ForeColor = Color.Red
                    End If
                Case 13
                    lblkamoku13.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku13.ForeColor = Color.Blue
                    Else
                        lblkamoku13.ForeColor = Color.Red
                    End If
                Case 14
                    lblkamoku14.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku14.ForeColor = Color.Blue
                    Else
                        lblkamoku14.ForeColor = Color.Red
                    End If
                Case 15
                    lblkamoku15.Text = dummyhyouji(ix).mei
                    If dummyhyouji(ix).iro = 1 Then
                        lblkamoku15.ForeColor = Color.Blue
                    Else
                        lblkamoku15.ForeColor = Color.Red
                    End If
            End Select

        Next


    End Sub

End Class
