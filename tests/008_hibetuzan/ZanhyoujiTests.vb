''' <summary>
''' hibetuzan as the user runs it: account code, Enter, (sub-account, Enter,) month, Enter shows
''' frmzanhyouji; Esc closes it.
''' </summary>
Public Class ZanhyoujiTests
    Inherits WorkFolder

    ''' <summary>
    ''' A company for 2026-04 to 2027-03. 現金 (111, record 1) opens at 100,000; 普通預金 (131,
    ''' record 13) has sub-accounts opening at 500,000 (no. 1) and 50,000 (the others). In April
    ''' 20,000 goes from sub-account 1 to cash; May holds entries on the 3rd, 10th and 20th.
    ''' </summary>
    Private Sub kaisha(ByVal hojosuu As Integer)
        Dim i As Integer
        datashoki(0)
        kaidata.shogo = "テスト商事"
        kaidata.kaisihi = "260401"
        kaidata.kimatuhi = "270331"
        shokikamoku(0)
        kamoku(1).kakunin = 1
        kamoku(13).kakunin = 1
        kamoku(13).hojoflag = 1
        kamoku(145).kakunin = 1
        kamokunyusen(3, 0, 0)
        kamokuzan(0, 1).kingaku = 100000
        kamokuzan(0, 13).kingaku = 500000 + 50000 * (hojosuu - 1)
        kamokunyusen(32, 0, 0)
        kaidata.maxhojo = hojosuu
        For i = 1 To hojosuu
            datashoki(2)
            AuxiliaryBuffer.kakunin = 1
            AuxiliaryBuffer.hojono = i
            AuxiliaryBuffer.kamokuno = 13
            AuxiliaryBuffer.kamokucode = 131
            AuxiliaryBuffer.senkana = "ｱ"
            AuxiliaryBuffer.mei = "銀行" & i
            AuxiliaryBuffer.hyouhomei = "銀行" & i
            hojonyusen(2, 0, 0)
            hojozan(0, i).kamokuno = 13
            hojozan(0, i).hojono = i
            hojozan(0, i).kingaku = If(i = 1, 500000, 50000)
        Next
        hojonyusen(32, 0, 0)
        siwakeire(4, 10, 1, 0, 20000, 13, 1)
        siwakeire(5, 3, 1, 0, 30000, 13, 1)
        siwakeire(5, 3, 145, 0, 5000, 1, 0)
        siwakeire(5, 10, 13, 2, 7000, 145, 0)
        siwakeire(5, 20, 13, 1, 8000, 1, 0)
        datanyusen(3, 0)
    End Sub

    ''' <summary>Writes one entry as the entry programs do: the next denno, flag 1.</summary>
    Private Sub siwakeire(ByVal tuki As Integer, ByVal hi As Integer, ByVal kari As Integer, ByVal karihojo As Integer, ByVal kingaku As Long, ByVal kasi As Integer, ByVal kasihojo As Integer)
        datashoki(1)
        kaidata.maxsuisiwake = kaidata.maxsuisiwake + 1
        siwake.denno = kaidata.maxsuisiwake
        siwake.densort = siwake.denno
        siwake.flag = 1
        siwake.nen = 26
        siwake.tuki = tuki
        siwake.hi = hi
        siwake.karicode = kamoku(kari).kamokucode
        siwake.karicodeno = kari
        siwake.karihojono = karihojo
        siwake.karikingaku = kingaku
        siwake.kasicode = kamoku(kasi).kamokucode
        siwake.kasicodeno = kasi
        siwake.kasihojono = kasihojo
        siwake.kasikingaku = kingaku
        siwakenyusen(2, 0)
    End Sub

    ''' <summary>
    ''' Starts frmzansentaku. Its Load ends the process when another process of the same name runs,
    ''' and test runners running side by side are all xunit.console, so the test unhooks Load and
    ''' makes Load's own calls that read the data and total the balances.
    ''' </summary>
    Private Function kaishi() As frmzansentaku
        Dim f As New frmzansentaku
        GetType(Form).GetEvent("Load").RemoveEventHandler(f, [Delegate].CreateDelegate(GetType(EventHandler), f, "frmzansentaku_Load"))
        datanyusen(4, 0)
        kamokuflag = 1
        kamokuno = 1
        kamokunyusen(2, 0, 0)
        kamokunyusen(1, 0, 0)
        hojonyusen(0, 0, 0)
        kamokunyusen(31, 0, 0)
        siwakenyusen(31, 0)
        kamokuzankousin()
        hojonyusen(31, 0, 0)
        siwakenyusen(54, 0)
        hojozankousin()
        f.Show()
        f.Activate()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Types the month and presses Enter. The view is modal, so a timer reads its header and rows
    ''' ("日付|借方|貸方|残高") and closes it with Esc.
    ''' </summary>
    Private Function tukiEnter(ByVal f As frmzansentaku, ByVal tuki As String) As List(Of String)
        Dim gyou As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                Dim z = Application.OpenForms.OfType(Of frmzanhyouji)().FirstOrDefault(Function(x) x.Visible)
                If z Is Nothing Then Exit Sub
                t.Stop()
                gyou.Add(z.lblkamoku.Text & "|" & z.lblhojo.Text & "|" & z.lbltuki.Text)
                For Each r As DataGridViewRow In z.zanhyou.Rows
                    gyou.Add(String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value))))
                Next
                Press(z, Keys.Escape)
            End Sub
        t.Start()
        f.tukinyu.Text = tuki
        Press(f.tukinyu, Keys.Enter)
        t.Dispose()
        Return gyou
    End Function

    <Fact>
    Public Sub AccountShowsDailyBalancesAndEscReturnsToTheCode()
        kaisha(2)
        Dim f As frmzansentaku = kaishi()
        f.suikamokunyu.Text = "111"
        Press(f.suikamokunyu, Keys.Enter)
        Assert.Equal({"111:現　金||5月分", "前月繰越|||120,000", "5月3日|30,000|5,000|145,000",
                      "5月20日|0|8,000|137,000", "合計|30,000|13,000|137,000"}, tukiEnter(f, "5"))
        Assert.Equal(137000L, kamokuzan(5, 1).kingaku)
        Assert.Same(f.suikamokunyu, f.ActiveControl)
        ' The closed view is not reused: the next month is read afresh.
        Assert.Equal({"111:現　金||4月分", "前月繰越|||100,000", "4月10日|20,000|0|120,000",
                      "合計|20,000|0|120,000"}, tukiEnter(f, "4"))
    End Sub

    <Fact>
    Public Sub SubAccountShowsOnlyItsEntries()
        kaisha(2)
        Dim f As frmzansentaku = kaishi()
        f.suikamokunyu.Text = "131"
        Press(f.suikamokunyu, Keys.Enter)
        Assert.Same(f.suihojonyu, f.ActiveControl)
        f.suihojonyu.Text = "1"
        Press(f.suihojonyu, Keys.Enter)
        Assert.Equal({"131:普通預金|銀行1|5月分", "前月繰越|||480,000", "5月3日|0|30,000|450,000",
                      "5月20日|8,000|0|458,000", "合計|8,000|30,000|458,000"}, tukiEnter(f, "5"))
        Assert.Equal(458000L, hojozan(5, 1).kingaku)
    End Sub

    <Fact>
    Public Sub PageDownPagesTheSubAccountList()
        kaisha(20)
        Dim f As frmzansentaku = kaishi()
        f.suikamokunyu.Text = "131"
        Press(f.suikamokunyu, Keys.Enter)
        Press(f.suihojonyu, Keys.PageDown)
        Assert.Equal(" 16(ｱ):銀行16", RTrim(f.lblkamoku1.Text))
        Press(f.suihojonyu, Keys.PageUp)
        Assert.Equal(" 1(ｱ):銀行1", RTrim(f.lblkamoku1.Text))
    End Sub
End Class
