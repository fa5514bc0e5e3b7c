''' <summary>
''' Data of the financial statements print: the notes (tyuudata.dum, records 1 to 18) and the
''' statement of changes in equity (hendata.dum, records 1 to 111).
''' </summary>
Module ksnyusen
    ''' <summary>
    ''' One note: printed or not, the chosen method (number and text) and an amount. The field
    ''' order and widths are the record of tyuudata.dum.
    ''' </summary>
    Structure TGtyuukidata
        Public insatukakunin As Boolean
        Public sentakuban As Integer
        <VBFixedString(100)> Public sentakumoji As String
        Public kingaku As Long
    End Structure
    Public tyuukidata(18) As TGtyuukidata
    Public dummytyuukidata As TGtyuukidata
    ''' <summary>
    ''' 1-50 page 1, 51-100 page 2, 101-110 the page-1 row sums, 111 sonotasagaku.
    ''' </summary>
    Public hendoudata(111) As Long
    ''' <summary>
    ''' Which of the 7 pages the next Print draws.
    ''' </summary>
    Public insatuyousi As Integer

    ''' <summary>
    ''' a = 0 nothing to read; 1/2 read/write the notes; 3/4 read/write the equity changes. A
    ''' missing file or record reads as zeros.
    ''' </summary>
    Public Sub kessannyusen(ByVal a As Integer)
        Dim filnam As String
        Dim i As Integer
        DriveRoot = "c:"
        Sname = DriveRoot & "\kosumodum"
        On Error Resume Next
        Select Case a
            Case 0
            Case 1  '注記データ読込
                filnam = Sname & "\tyuudata.dum"
                FileOpen(1, filnam, OpenMode.Random, , , Len(dummytyuukidata))
                For i = 1 To 18
                    dummytyuukidata.insatukakunin = False
                    dummytyuukidata.sentakuban = 0
                    dummytyuukidata.sentakumoji = ""
                    dummytyuukidata.kingaku = 0
                    FileGet(1, dummytyuukidata, i)
                    tyuukidata(i) = dummytyuukidata
                Next
                FileClose(1)
            Case 2  '注記データ書込
                filnam = Sname & "\tyuudata.dum"
                FileOpen(1, filnam, OpenMode.Random, , , Len(dummytyuukidata))
                For i = 1 To 18
                    dummytyuukidata = tyuukidata(i)
                    FilePut(1, dummytyuukidata, i)
                Next
                FileClose(1)
            Case 3  '変動計算書データ読込
                filnam = Sname & "\hendata.dum"
                FileOpen(1, filnam, OpenMode.Random, , , Len(hendoudata(0)))
                For i = 1 To 111
                    hendoudata(i) = 0
                    FileGet(1, hendoudata(i), i)
                Next
                FileClose(1)
            Case 4  '変動計算書データ書込
                filnam = Sname & "\hendata.dum"
                FileOpen(1, filnam, OpenMode.Random, , , Len(hendoudata(0)))
                For i = 1 To 111
                    FilePut(1, hendoudata(i), i)
                Next
                FileClose(1)
        End Select
    End Sub
End Module
