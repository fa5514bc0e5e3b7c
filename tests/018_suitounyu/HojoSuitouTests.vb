Imports suitounyu

''' <summary>
''' Tests cash entry against a sub-account of 111, using the company that HojoKaisha sets up.
''' </summary>
Public Class HojoSuitouTests
    Inherits ShinkiKaisha

    ''' <summary>Month, account 111, tax class 1 and its sub-account 1 in the header.</summary>
    Private Shared Sub Tuki(ByVal f As Form, ByVal m As String)
        K(f, "tukinyu").Focus()
        Application.DoEvents()
        Nyuryoku(f, "tukinyu", m)
        Nyuryoku(f, "suikamokunyu", "111")
        Nyuryoku(f, "suishounyu", "1")
        ' The boxes are filled in this order (month, account, tax class, sub-account), and the
        ' sub-account comes last.
        Nyuryoku(f, "suihojonyu", "1")
    End Sub

    ''' <summary>Types row n from its day box to the Enter in its 出金 box, as a user does.</summary>
    Private Shared Sub Gyou(ByVal f As Form, ByVal n As Integer, ByVal hi As String, ByVal kamoku As String, ByVal nyukin As String, ByVal shukin As String)
        ' An empty string types a blank into its column, so the other of 入金 and 出金 stays empty.
        Dim d As New Dictionary(Of String, String) From {{"hinyu", hi}, {"karikamoku", kamoku}, {"karikingaku", nyukin}, {"kasikingaku", shukin}}
        Dim name As String = ""
        Do Until name = "kasikingaku"
            Dim c As Control = Focused(f)
            ' The row number is removed from the box name, so that "hinyu2" matches the key
            ' "hinyu".
            name = c.Name.Replace(n.ToString(), "")
            If d.ContainsKey(name) Then c.Text = d(name)
            Press(c, Keys.Enter)
        Loop
    End Sub

    <Fact>
    Public Sub SubAccountOpensTheNextMonthAtItsCloseAfterAMonthChange()
        HojoKaisha()
        Dim f As New frmsuitou
        f.Show()
        f.Activate()
        Application.DoEvents()
        Tuki(f, "4")
        Gyou(f, 1, "10", "612", "10000", "")
        Gyou(f, 2, "12", "852", "", "4000")
        ' In row 2, 10000 in minus 4000 out leaves a running balance of 6000.
        Assert.Equal("6000", CType(K(f, "zannyu2"), CsmCtl.textex).Value)
        CType(K(f, "Button2"), Button).PerformClick()
        Application.DoEvents()
        Tuki(f, "5")
        ' May opens the sub-account at April's closing balance of 6000.
        Assert.Equal("6000", CType(K(f, "tukishozan"), CsmCtl.textex).Value)
    End Sub
End Class
