''' <summary>
''' Monthly figures of an account range for three years (this year, last year, the year before)
''' for the month-by-month bar chart.
''' </summary>
Module teigigurafu
    '科目の範囲（kamokuno）
    Public kode1 As Integer
    Public kode2 As Integer
    '当期・前期・前々期の月別金額（千円）
    Public toudata(13) As Long
    Public zendata(13) As Long
    Public zenzendata(13) As Long
    '月の表記
    Public tukihyou(12) As String
    'グラフの上限（0以上）と下限（0以下）、千円
    Public purasumax As Long
    Public mainasumax As Long

    ''' <summary>
    ''' a = 1: this year's month c of account b into DataTeigi.toukamokuzan. a = 2: last year's
    ''' month c of account b (record b of zen1kamozan c.dum) into DataTeigi.zenkamokuzan.
    ''' </summary>
    Public Sub gurahukamokunyusen(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        Select Case a
            Case 1
                DataTeigi.toukamokuzan = DataTeigi.kamokuzan(c, b)
            Case 2
                Snyusen.kamokunyusen(51, b, c)
                DataTeigi.zenkamokuzan = DataTeigi.dummykamokuzan
        End Select
    End Sub

    ''' <summary>
    ''' The month's movement of account j with the account's sign: debit less credit for the debit
    ''' accounts of kzankeisan's rule, credit less debit for the others.
    ''' </summary>
    Private Function tukikingaku(ByVal j As Integer, ByVal zan As AccountBalanceRecord) As Long
        Select Case j
            Case 1 To 75, 110 To 195, 200 To 203, 208 To 211, 213 To 214
                tukikingaku = zan.karitukikei - zan.kasitukikei
            Case Else
                tukikingaku = zan.kasitukikei - zan.karitukikei
        End Select
    End Function

    ''' <summary>
    ''' Adds month a of accounts kode1 to kode2 into slot i of the three years.
    ''' </summary>
    Private Sub tukidatayomi(ByVal i As Integer, ByVal a As Integer)
        Dim j As Integer
        For j = kode1 To kode2
            gurahukamokunyusen(1, j, a)
            gurahukamokunyusen(2, j, a)
            toudata(i) = toudata(i) + tukikingaku(j, DataTeigi.toukamokuzan)
            zendata(i) = zendata(i) + tukikingaku(j, DataTeigi.zenkamokuzan)
            '前々期の残高
            Snyusen.kamokunyusen(52, j, a)
            zenzendata(i) = zenzendata(i) + tukikingaku(j, DataTeigi.dummykamokuzan)
        Next
    End Sub

    ''' <summary>
    ''' Fills slots 1 to 12 from the first month of the year up to the chosen month DataTeigi.tuki
    ''' (13 or 0: the whole year, with month 13 added into slot 12), rounded to thousands, and sets
    ''' purasumax and mainasumax from them.
    ''' </summary>
    Public Sub gurahudatayomi()
        Dim i, a As Integer
        Dim owari As Boolean
        For i = 0 To 13
            toudata(i) = 0
            zendata(i) = 0
            zenzendata(i) = 0
        Next
        '期の始まりの月
        If DataTeigi.kaidata.kisuu = 1 Then
            a = Val(Mid(DataTeigi.kaidata.kimatuhi, 3, 2)) + 1
        Else
            a = Val(Mid(DataTeigi.kaidata.kaisihi, 3, 2))
        End If
        If a = 13 Then a = 1
        owari = False
        For i = 1 To 12
            tukihyou(i) = Trim(Str(a))
            If Not owari Then
                Call tukidatayomi(i, a)
                If a = DataTeigi.tuki Then owari = True
            End If
            If a = 12 Then
                a = 1
            Else
                a = a + 1
            End If
        Next
        '決算修正は12番目の月へ
        If DataTeigi.tuki = 0 Or DataTeigi.tuki = 13 Then
            Call tukidatayomi(12, 13)
        End If

        purasumax = 0
        mainasumax = 0
        For i = 1 To 12
            '千円単位（四捨五入）
            toudata(i) = Int((toudata(i) + 500) / 1000)
            zendata(i) = Int((zendata(i) + 500) / 1000)
            zenzendata(i) = Int((zenzendata(i) + 500) / 1000)
            purasumax = Math.Max(purasumax, Math.Max(toudata(i), Math.Max(zendata(i), zenzendata(i))))
            mainasumax = Math.Min(mainasumax, Math.Min(toudata(i), Math.Min(zendata(i), zenzendata(i))))
        Next
    End Sub
End Module
