Partial Public Class frmnensiwa
    Inherits System.Windows.Forms.Form

    '   検索・入力終了ボタンのフォーカス
    Private Sub Button2_GotFocus(sender As Object, e As System.EventArgs) Handles Button2.GotFocus, Button3.GotFocus
        ' Button2 and Button3 share these handlers, so the cast sender decides which button turns
        ' light green on focus.
        Dim fcus As Button = CType(sender, Button)
        fcus.BackColor = Color.LightGreen
    End Sub

    Private Sub Button2_LostFocus(sender As Object, e As System.EventArgs) Handles Button2.LostFocus, Button3.LostFocus
        Dim fcus As Button = CType(sender, Button)
        ' Losing focus restores the pale yellow background (255, 255, 128).
        fcus.BackColor = Color.FromArgb(255, 255, 128)
    End Sub

    '戻るボタン　現在の行の月へ
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' genzaidatano holds the current row set by the focus handlers; any value outside 2 to 6,
        ' including 0, returns to row 1.
        Select Case genzaidatano
            Case 2
                tukinyu2.Focus()
            Case 3
                tukinyu3.Focus()
            Case 4
                tukinyu4.Focus()
            Case 5
                tukinyu5.Focus()
            Case 6
                tukinyu6.Focus()
            Case Else
                tukinyu1.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Lists the year's entries whose debit or credit tax class is 7 (課税売上10%) or 17 (課税仕入10%)
    ''' into tukidata.dum in entry order, sets tukimax and prints them as Button1 does.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Dim buf As String
        Dim i, ecount As Integer
        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"
        ecount = 0
        ' With no entries neither file is opened, tukimax becomes 0 and printing still runs.
        If kaidata.maxsuisiwake >= 1 Then
            buf = Sname & "\suisiwake.dum"
            ' Both files use the entry record length, so each record number in either file holds
            ' one whole entry.
            FileOpen(1, buf, OpenMode.Random, , , Len(siwake))
            buf = Sname & "\tukidata.dum"
            FileOpen(2, buf, OpenMode.Random, , , Len(siwake))
            For i = 1 To kaidata.maxsuisiwake
                datashoki(1)
                FileGet(1, siwake, i)
                ' flag must be 1 and either side's tax class 7 or 17; a flag 0 entry with class 7
                ' is skipped.
                If siwake.flag = 1 And (siwake.karishouhino = 7 Or siwake.karishouhino = 17 Or siwake.kasishouhino = 7 Or siwake.kasishouhino = 17) Then
                    ecount = ecount + 1
                    ' densort becomes the running count, so matches fill records without gaps:
                    ' matches at entries 4 and 9 land in records 1 and 2.
                    siwake.densort = ecount
                    FilePut(2, siwake, siwake.densort)
                End If
            Next i
            FileClose(1)
            FileClose(2)
        End If
        tukimax = ecount
        Button1_Click(Button1, e)
    End Sub

    Private Sub tekiyoumei1_TextChanged(sender As System.Object, e As System.EventArgs) Handles tekiyoumei1.TextChanged

    End Sub

End Class
