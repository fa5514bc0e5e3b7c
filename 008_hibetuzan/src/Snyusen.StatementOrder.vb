' Gives sequence numbers to entries of the shared kamoku array in the order their names appear in
' three CSV lists. Each list is read through file number 2 into strkamoku, which is opened and
' closed before the next file reuses that number. Each name is then searched for within a fixed
' index band of kamoku, and every match gets the next number in a run that starts one below the
' band's first index. The order of names in the file, not the array order, decides the numbers,
' and slots whose names never appear keep their earlier denhyouno.
Partial Module Snyusen
    Public Sub densikamokusettei()

        Dim strkamoku(100) As String
        Dim strkamoku1 As String = "", ct2 As Integer = 0
        Dim i As Integer, fnam As String
        Dim k As Integer, si As Integer, msg As String, denp As Integer
        fnam = "ippankanrihi.csv"
        FileOpen(2, fnam, OpenMode.Input)

        ' Input reads one comma- or line-separated field per call, so exactly 45 fields are taken;
        ' strkamoku is filled from index 1, leaving 0 unused.
        For i = 1 To 45
            Input(2, strkamoku1)
            ct2 = ct2 + 1
            strkamoku(ct2) = strkamoku1
        Next

        FileClose(2)
        ' Example: if the first listed name is in slot 170 and the second in slot 165, slot 170
        ' gets 163 and slot 165 gets 164.
        denp = 162
        For k = 1 To 45
            For si = 163 To 195
                msg = kamoku(si).kamokumei
                msg = Trim(msg)
                ' Names are trimmed on the array side only, so file fields must match exactly;
                ' Exit For stops at the first slot with that name.
                If msg = strkamoku(k) Then
                    denp = denp + 1
                    kamoku(si).denhyouno = denp
                    Exit For
                End If
            Next
        Next

        ' Resetting ct2 makes the next file overwrite strkamoku from index 1 again.
        ct2 = 0
        fnam = "seizoukeihi.csv"
        FileOpen(2, fnam, OpenMode.Input)

        For i = 1 To 30
            Input(2, strkamoku1)
            ct2 = ct2 + 1
            strkamoku(ct2) = strkamoku1
        Next

        FileClose(2)
        denp = 126
        For k = 1 To 30
            For si = 127 To 159
                msg = kamoku(si).kamokumei
                msg = Trim(msg)
                If msg = strkamoku(k) Then
                    denp = denp + 1
                    kamoku(si).denhyouno = denp
                    Exit For
                End If
            Next
        Next
        ct2 = 0
        fnam = "taishaku.csv"
        FileOpen(2, fnam, OpenMode.Input)

        For i = 1 To 58
            Input(2, strkamoku1)
            ct2 = ct2 + 1
            strkamoku(ct2) = strkamoku1
        Next

        FileClose(2)
        ' The 58 names from this file are matched against seven separate bands (27–49 through
        ' 91–95), each numbered from its own start, so a name outside a band simply leaves that
        ' band's counter unchanged.
        denp = 26
        For k = 1 To 58
            For si = 27 To 49
                msg = kamoku(si).kamokumei
                msg = Trim(msg)
                If msg = strkamoku(k) Then
                    denp = denp + 1
                    kamoku(si).denhyouno = denp
                    Exit For
                End If
            Next
        Next
        ' When every slot in 50–60 matches exactly once, this run ends at 60, and the next band
        ' restarts from 60.
        denp = 49
        For k = 1 To 58
            For si = 50 To 60
                msg = kamoku(si).kamokumei
                msg = Trim(msg)
                If msg = strkamoku(k) Then
                    denp = denp + 1
                    kamoku(si).denhyouno = denp
                    Exit For
                End If
            Next
        Next
        denp = 60
        For k = 1 To 58
            For si = 61 To 63
                msg = kamoku(si).kamokumei
                msg = Trim(msg)
                If msg = strkamoku(k) Then
                    denp = denp + 1
                    kamoku(si).denhyouno = denp
                    Exit For
                End If
            Next
        Next
        denp = 63
        For k = 1 To 58
            For si = 64 To 71
                msg = kamoku(si).kamokumei
                msg = Trim(msg)
                If msg = strkamoku(k) Then
                    denp = denp + 1
                    kamoku(si).denhyouno = denp
                    Exit For
                End If
            Next
        Next
        denp = 71
        For k = 1 To 58
            For si = 72 To 75
                msg = kamoku(si).kamokumei
                msg = Trim(msg)
                If msg = strkamoku(k) Then
                    denp = denp + 1
                    kamoku(si).denhyouno = denp
                    Exit For
                End If
            Next
        Next
        denp = 75
        For k = 1 To 58
            For si = 76 To 90
                msg = kamoku(si).kamokumei
                msg = Trim(msg)
                If msg = strkamoku(k) Then
                    denp = denp + 1
                    kamoku(si).denhyouno = denp
                    Exit For
                End If
            Next
        Next
        denp = 90
        For k = 1 To 58
            For si = 91 To 95
                msg = kamoku(si).kamokumei
                msg = Trim(msg)
                If msg = strkamoku(k) Then
                    denp = denp + 1
                    kamoku(si).denhyouno = denp
                    Exit For
                End If
            Next
        Next

    End Sub

End Module
