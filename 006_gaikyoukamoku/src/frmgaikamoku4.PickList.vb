' Drives a paged pick list of fifteen rows for five kinds of entry chosen by a: auxiliary items,
' counterparts, descriptions, account subjects and consumption-tax classes. hyousentaku moves the
' page start held in the shared DataTeigi by fifteen when b is the Right or Left key, beeping
' instead when the move would leave the list. It then writes text for each row into
' DataTeigi.dummyhyouji(1..15). hyoujikoumoku copies those fifteen slots into the labels
' lblkamoku1 to lblkamoku15, so it has to run after the slots are filled. Page positions live in
' DataTeigi, so each kind keeps its own page between calls.
Partial Public Class frmgaikamoku4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The value of a picks the kind (0 to 4), and any other value changes and redraws nothing. Any
    ''' b other than Right or Left skips paging and only rebuilds the current page, which serves to
    ''' draw the list the first time or refresh it.
    ''' </summary>
    Public Sub hyousentaku(ByVal a As Integer, ByVal b As Integer)
        Dim mei As String
        Select Case a
            Case 0 '補助科目
                lblhyoudai.Text = "補　助"

                Select Case b
                    Case Keys.Right
                        ' Kinds 0 to 2 keep a zero-based offset, so the page shows items offset+1
                        ' to offset+15. With hojomax = 40, Right moves 0 to 15 to 30, and the next
                        ' Right beeps because 45 is not below 40.
                        If DataTeigi.hojono + 15 < DataTeigi.hojomax Then
                            DataTeigi.hojono = DataTeigi.hojono + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Left
                        ' The offset stops at 0, so a Left from 10 beeps rather than moving to -5.
                        If DataTeigi.hojono - 15 >= 0 Then
                            DataTeigi.hojono = DataTeigi.hojono - 15
                        Else
                            Beep()
                        End If
                End Select
                Dim i As Integer
                For i = 1 To 15
                    ' Rows past the last item get ten blanks so that text left from a longer page
                    ' is cleared. Their iro flag is left as it was.
                    If DataTeigi.hojono + i > DataTeigi.hojomax Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        ' The row text is read from DataTeigi.AuxiliaryBuffer right after this
                        ' call, so it relies on the call loading item hojono+i into that buffer.
                        ' The current month DataTeigi.tuki is passed along.
                        Call hojonyusen(3, DataTeigi.hojono + i, DataTeigi.tuki)
                        ' Only the first ten characters of the name are shown.
                        mei = Mid(DataTeigi.AuxiliaryBuffer.mei, 1, 10)
                        ' Str leaves a leading space for the sign, so item 31 shows as "
                        ' 31(kana):name". When hojono is 30 and hojomax is 40, rows 1 to 10 show
                        ' items 31 to 40 and rows 11 to 15 are blank.
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.hojono + i) & "(" & DataTeigi.AuxiliaryBuffer.senkana & ")" & ":" & mei
                    End If
                Next i
                'DataTeigi.dummyhyouji()を表示に使う
                Call hyoujikoumoku()

            Case 1 '相手先
                lblhyoudai.Text = "相手先"
                ' Only the counterpart and description kinds set this hint label. The other kinds
                ' leave whatever text it already has.
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case b
                    Case Keys.Right
                        ' Paging follows the same rule as kind 0, with aitesakimax as the bound.
                        If DataTeigi.aitesakino + 15 < DataTeigi.aitesakimax Then
                            DataTeigi.aitesakino = DataTeigi.aitesakino + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Left
                        If DataTeigi.aitesakino - 15 >= 0 Then
                            DataTeigi.aitesakino = DataTeigi.aitesakino - 15
                        Else
                            Beep()
                        End If
                End Select
                Dim i As Integer
                For i = 1 To 15
                    If DataTeigi.aitesakino + i > DataTeigi.aitesakimax Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        ' Unlike kind 0, this call passes 0 as its third argument. The result is
                        ' read from DataTeigi.dummyaitesaki.
                        Call aitesakinyusen(3, DataTeigi.aitesakino + i, 0)
                        mei = Mid(DataTeigi.dummyaitesaki.mei, 1, 10)
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.aitesakino + i) & "(" & DataTeigi.dummyaitesaki.senkana & ")" & ":" & mei
                    End If
                Next i
                Call hyoujikoumoku()

            Case 2 '摘要
                lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = "F.1=登録　F.9=切替"
                Select Case b
                    Case Keys.Right
                        If DataTeigi.tekiyouno + 15 < DataTeigi.tekiyoumax Then
                            DataTeigi.tekiyouno = DataTeigi.tekiyouno + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Left
                        If DataTeigi.tekiyouno - 15 >= 0 Then
                            DataTeigi.tekiyouno = DataTeigi.tekiyouno - 15
                        Else
                            Beep()
                        End If
                End Select
                Dim i As Integer
                For i = 1 To 15
                    If DataTeigi.tekiyouno + i > DataTeigi.tekiyoumax Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        ' The loaded description is read from DataTeigi.DescriptionBuffer.
                        Call tekiyounyusen(3, DataTeigi.tekiyouno + i, 0)
                        mei = Mid(DataTeigi.DescriptionBuffer.mei, 1, 10)
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.tekiyouno + i) & "(" & DataTeigi.DescriptionBuffer.senkana & ")" & ":" & mei
                    End If
                Next i
                Call hyoujikoumoku()

            Case 3 '勘定科目
                lblhyoudai.Text = "勘定科目"
                Select Case b
                    Case Keys.Right
                        ' Account subjects use a one-based start and compare with <=, so the start
                        ' can land on the last item itself. With kamokumax = 20, Right moves 1 to
                        ' 16 and shows items 16 to 20, and the next Right beeps at 31.
                        If DataTeigi.kamokuno + 15 <= DataTeigi.kamokumax Then
                            DataTeigi.kamokuno = DataTeigi.kamokuno + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Left
                        ' The start stops at 1, not 0, because index kamokuno+i-1 for row 1 is the
                        ' start itself.
                        If DataTeigi.kamokuno - 15 >= 1 Then
                            DataTeigi.kamokuno = DataTeigi.kamokuno - 15
                        Else
                            Beep()
                        End If
                End Select

                Dim i As Integer
                For i = 1 To 15
                    If DataTeigi.kamokuno + i - 1 > DataTeigi.kamokumax Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        ' Only this kind sets iro for every filled row. A confirmation flag of 1
                        ' makes the row blue in hyoujikoumoku, and any other value makes it red.
                        If DataTeigi.hyoukamoku(DataTeigi.kamokuno + i - 1).kakunin = 1 Then
                            DataTeigi.dummyhyouji(i).iro = 1
                        Else
                            DataTeigi.dummyhyouji(i).iro = 0
                        End If
                        mei = DataTeigi.hyoukamoku(DataTeigi.kamokuno + i - 1).hyoukamomei
                        ' The row shows the stored account code, not the position in the list. The
                        ' name is shown untruncated.
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.hyoukamoku(DataTeigi.kamokuno + i - 1).kamokucode) & ":" & mei
                    End If
                Next i

                Call hyoujikoumoku()

            Case 4 '消費税区分
                lblhyoudai.Text = "消費税区分"
                Select Case b
                    Case Keys.Right
                        ' The tax classes have a fixed count of 23 instead of a stored maximum.
                        ' Right from 1 goes to 16, showing classes 16 to 23 in rows 1 to 8 with
                        ' rows 9 to 15 blank. The next Right beeps because 31 exceeds 23.
                        If DataTeigi.shouhino + 15 <= 23 Then
                            DataTeigi.shouhino = DataTeigi.shouhino + 15
                        Else
                            Beep()
                        End If
                    Case Keys.Left
                        If DataTeigi.shouhino - 15 >= 1 Then
                            DataTeigi.shouhino = DataTeigi.shouhino - 15
                        Else
                            Beep()
                        End If
                End Select

                Dim i As Integer
                For i = 1 To 15
                    If DataTeigi.shouhino + i - 1 > 23 Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        ' The label comes from shouhizeikubun, and the number comes from the
                        ' entry's own shouhino field rather than from the page index.
                        mei = DataTeigi.shouhizeikubun(DataTeigi.shouhino + i - 1).shouhimei
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.shouhizeikubun(DataTeigi.shouhino + i - 1).shouhino) & ":" & mei
                    End If
                Next i
                Call hyoujikoumoku()
        End Select
    End Sub

    ''' <summary>
    ''' Copies the fifteen prepared slots into the fifteen labels in row order, since slot i feeds
    ''' lblkamoku{i}. Every call repaints all fifteen labels, including blank rows.
    ''' </summary>
    Sub hyoujikoumoku()
        Dim i As Integer
        '表示
        For i = 1 To 15
            ' The Select maps each loop index to its own label control, so adding a row means
            ' adding both a case and a label.
            Select Case i
                Case 1
                    lblkamoku1.Text = DataTeigi.dummyhyouji(i).mei
                    ' An iro of 1 gives blue text, and every other value, including 0 and any
                    ' value left from an earlier page, gives red.
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku1.ForeColor = Color.Blue
                    Else
                        lblkamoku1.ForeColor = Color.Red
                    End If
                Case 2
                    lblkamoku2.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku2.ForeColor = Color.Blue
                    Else
                        lblkamoku2.ForeColor = Color.Red
                    End If
                Case 3
                    lblkamoku3.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku3.ForeColor = Color.Blue
                    Else
                        lblkamoku3.ForeColor = Color.Red
                    End If
                Case 4
                    lblkamoku4.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku4.ForeColor = Color.Blue
                    Else
                        lblkamoku4.ForeColor = Color.Red
                    End If
                Case 5
                    lblkamoku5.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku5.ForeColor = Color.Blue
                    Else
                        lblkamoku5.ForeColor = Color.Red
                    End If
                Case 6
                    lblkamoku6.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku6.ForeColor = Color.Blue
                    Else
                        lblkamoku6.ForeColor = Color.Red
                    End If
                Case 7
                    lblkamoku7.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku7.ForeColor = Color.Blue
                    Else
                        lblkamoku7.ForeColor = Color.Red
                    End If
                Case 8
                    lblkamoku8.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku8.ForeColor = Color.Blue
                    Else
                        lblkamoku8.ForeColor = Color.Red
                    End If
                Case 9
                    lblkamoku9.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku9.ForeColor = Color.Blue
                    Else
                        lblkamoku9.ForeColor = Color.Red
                    End If
                Case 10
                    lblkamoku10.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku10.ForeColor = Color.Blue
                    Else
                        lblkamoku10.ForeColor = Color.Red
                    End If
                Case 11
                    lblkamoku11.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku11.ForeColor = Color.Blue
                    Else
                        lblkamoku11.ForeColor = Color.Red
                    End If
                Case 12
                    lblkamoku12.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku12.ForeColor = Color.Blue
                    Else
                        lblkamoku12.ForeColor = Color.Red
                    End If
                Case 13
                    lblkamoku13.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku13.ForeColor = Color.Blue
                    Else
                        lblkamoku13.ForeColor = Color.Red
                    End If
                Case 14
                    lblkamoku14.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku14.ForeColor = Color.Blue
                    Else
                        lblkamoku14.ForeColor = Color.Red
                    End If
                Case 15
                    lblkamoku15.Text = DataTeigi.dummyhyouji(i).mei
                    If DataTeigi.dummyhyouji(i).iro = 1 Then
                        lblkamoku15.ForeColor = Color.Blue
                    Else
                        lblkamoku15.ForeColor = Color.Red
                    End If

            End Select
        Next i

    End Sub
End Class
