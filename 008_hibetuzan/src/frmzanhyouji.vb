Public Class frmzanhyouji

    ''' <summary>
    ''' Shows the daily balances of suikamoku (its sub-account when hojono is 1 or more) for the
    ''' month tuki that frmzansentaku chose: a 前月繰越 row, one row per day with entries and a 合計
    ''' row whose balance is maezandata after siwakenyusen(3, 0).
    ''' </summary>
    Private Sub frmzanhyouji_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sizea As Size
        Dim zan As Long
        Dim karikei As Long
        Dim kasikei As Long
        Dim karigoukei As Long
        Dim kasigoukei As Long
        Dim hi As Integer
        Dim i As Integer
        ' frmzansentaku shows the same instance each time and Load runs on every showing, so the
        ' controls are scaled on the first showing only.
        Static kakudaizumi As Boolean

        sizea = Me.ClientSize
        maeheight = sizea.Height
        maewidth = sizea.Width
        Me.WindowState = FormWindowState.Maximized

        sizea = Me.ClientSize
        goheight = sizea.Height
        gowidth = sizea.Width

        Me.Height = goheight
        Me.Width = gowidth
        If Not kakudaizumi Then Call DataTeigi.kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)
        kakudaizumi = True

        lblkamoku.Text = Trim(Str(suikamoku.kamokucode)) & ":" & Trim(suikamoku.hyoukamomei)
        ' The opening balance: the sub-account's when one is chosen, else the whole account's.
        If suikamoku.hojono >= 1 Then
            lblhojo.Text = Trim(suikamoku.hojomei)
            Call hojonyusen(4, suikamoku.hojono, tuki)
        Else
            lblhojo.Text = ""
            Call kamokunyusen(4, suikamoku.kamokuno, tuki)
        End If
        If tuki = 13 Then
            lbltuki.Text = "決算"
        Else
            lbltuki.Text = Trim(Str(tuki)) & "月分"
        End If

        zan = maezandata
        zanhyou.Rows.Clear()
        zanhyou.Rows.Add("前月繰越", "", "", Format(zan, "#,##0"))

        ' Selects the month's entries in day order into tukidata.dum and carries maezandata to
        ' the month end.
        Call siwakenyusen(3, 0)

        hi = 0
        For i = 1 To tukimax
            Call siwakenyusen(1, i)
            If siwake.hi <> hi And hi <> 0 Then
                zan = zanhyouji_gyou(hi, karikei, kasikei, zan)
                karikei = 0
                kasikei = 0
            End If
            hi = siwake.hi
            ' The same sides as Snyusen.JournalEntries.vb: an amount counts when the account code is
            ' on that side.
            If siwake.karicode = suikamoku.kamokucode Then
                karikei = karikei + siwake.karikingaku
                karigoukei = karigoukei + siwake.karikingaku
            End If
            If siwake.kasicode = suikamoku.kamokucode Then
                kasikei = kasikei + siwake.kasikingaku
                kasigoukei = kasigoukei + siwake.kasikingaku
            End If
        Next i
        If hi <> 0 Then
            zan = zanhyouji_gyou(hi, karikei, kasikei, zan)
        End If

        zanhyou.Rows.Add("合計", Format(karigoukei, "#,##0"), Format(kasigoukei, "#,##0"), Format(zan, "#,##0"))
    End Sub

    ''' <summary>
    ''' Adds the row of day hi and returns the balance after it. Codes up to 300, 711 to 869 and
    ''' 921 to 926 grow with a debit; all others grow with a credit.
    ''' </summary>
    Private Function zanhyouji_gyou(ByVal hi As Integer, ByVal karikei As Long, ByVal kasikei As Long, ByVal zan As Long) As Long
        Dim hiduke As String
        Select Case suikamoku.kamokucode
            Case Is <= 300, 711 To 869, 921 To 926
                zan = zan + karikei - kasikei
            Case Else
                zan = zan - karikei + kasikei
        End Select
        If tuki = 13 Then
            hiduke = "決算" & Trim(Str(hi)) & "日"
        Else
            hiduke = Trim(Str(tuki)) & "月" & Trim(Str(hi)) & "日"
        End If
        zanhyou.Rows.Add(hiduke, Format(karikei, "#,##0"), Format(kasikei, "#,##0"), Format(zan, "#,##0"))
        Return zan
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub frmzanhyouji_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
