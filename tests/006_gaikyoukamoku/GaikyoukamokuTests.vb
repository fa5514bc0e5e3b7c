Imports gaikyoumenu
Imports gaikyoukamoku

''' <summary>
''' 概況科目の登録 as the overview menu starts it: page 1 is the start form, 次画面 and 前画面 go
''' through pages 2 to 4. 登録・終了 saves and ends the process (End), so the test makes its file
''' step itself.
''' </summary>
Public Class GaikyoukamokuTests
    Inherits WorkFolder

    ''' <summary>A company whose accounts all show, with the overview mapping of the first run.</summary>
    Private Sub Company()
        datashoki(0)
        kaidata.kaisihi = "260401"
        kaidata.kimatuhi = "270331"
        datanyusen(3, 0)
        shokikamoku(0)
        For i As Integer = 1 To 216
            kamoku(i).kakunin = 1
            kamoku(i).hyoukamomei = kamoku(i).kamokumei
        Next
        kamokunyusen(3, 0, 0)
        gaikyoudatasyoki(1)
        gaikyounyusen(3, 0)
    End Sub

    ''' <summary>All 18 rows of code boxes stand inside their panel, beside their labels.</summary>
    <Fact>
    Public Sub EveryRowOfCodeBoxesCanBeReached()
        Company()
        Dim p1 As frmgaikamoku1 = gaikyoukamoku.My.MyProject.Forms.frmgaikamoku1
        p1.Show()
        Application.DoEvents()
        For Each c As Control In p1.FlowLayoutPanel3.Controls
            Assert.True(p1.FlowLayoutPanel3.ClientRectangle.Contains(c.Bounds), c.Name)
        Next
    End Sub

    <Fact>
    Public Sub CodeOnPageTwoLandsInItsSlotAndIsSaved()
        Company()
        Dim p1 As frmgaikamoku1 = gaikyoukamoku.My.MyProject.Forms.frmgaikamoku1
        p1.Show()
        Application.DoEvents()
        Assert.Equal("売上高", Trim(p1.karasekamokumei1.Text))
        Assert.False(p1.Button1.Visible)

        p1.Button2.PerformClick()
        Assert.False(p1.Visible)
        Dim p2 As frmgaikamoku2 = Application.OpenForms.OfType(Of frmgaikamoku2)().Single()
        Assert.Equal("役員報酬", p2.FlowLayoutPanel2.Controls(0).Text)
        Assert.Equal("831", p2.karakamokunyu1.Text)
        Assert.Equal("役員報酬", Trim(p2.karasekamokumei1.Text))
        p2.karakamokunyu2.Text = "741"
        Press(p2.karakamokunyu2, Keys.Enter)
        p2.madekamokunyu2.Text = "745"
        Press(p2.madekamokunyu2, Keys.Enter)
        Assert.Equal(741, gaikamoku1(29).kamokucode)
        Assert.Equal(745, gaikamoku2(29).kamokucode)
        Assert.Equal("外注加工費", Trim(p2.karasekamokumei2.Text))
        Assert.Equal("減価償却費", Trim(p2.madesekamokumei2.Text))

        ' 次画面 to pages 3 and 4, 前画面 back to 2: the code stays on its page.
        p2.Button2.PerformClick()
        Dim p3 As frmgaikamoku3 = Application.OpenForms.OfType(Of frmgaikamoku3)().Single()
        Assert.Equal("現　金", Trim(p3.karasekamokumei1.Text))
        p3.Button2.PerformClick()
        Dim p4 As frmgaikamoku4 = Application.OpenForms.OfType(Of frmgaikamoku4)().Single()
        Assert.Equal(4, gaikoumokuno)
        Assert.Equal("支払手形", Trim(p4.karasekamokumei1.Text))
        p4.Button1.PerformClick()
        Application.OpenForms.OfType(Of frmgaikamoku3)().Single().Button1.PerformClick()
        p2 = Application.OpenForms.OfType(Of frmgaikamoku2)().Single()
        Assert.Equal("741", p2.karakamokunyu2.Text)
        p2.Button1.PerformClick()
        Assert.True(p1.Visible)
        Assert.Equal(1, gaikoumokuno)

        ' 登録・終了 writes gaikyukamoku.dum before End.
        gaikyounyusen(3, 0)
        gaikamoku1(29).kamokucode = 0
        gaikyounyusen(2, 0)
        Assert.Equal(741, gaikamoku1(29).kamokucode)
    End Sub

    ''' <summary>
    ''' Page 2 has 6 items (18 slots) and page 4 has 4 (12 slots); the boxes past them stand blank
    ''' and Enter walks into them. Enter there touches no other page's slot.
    ''' </summary>
    <Fact>
    Public Sub BoxesPastThePageItemsTakeNoCode()
        Company()
        Dim p1 As frmgaikamoku1 = gaikyoukamoku.My.MyProject.Forms.frmgaikamoku1
        p1.Show()
        Application.DoEvents()
        Dim kara46 As Integer = gaikamoku1(46).kamokucode
        Dim made46 As Integer = gaikamoku2(46).kamokucode
        Assert.NotEqual(0, kara46)

        p1.Button2.PerformClick()
        Dim p2 As frmgaikamoku2 = Application.OpenForms.OfType(Of frmgaikamoku2)().Single()
        Assert.Equal("", p2.karakamokunyu19.Text)
        Press(p2.karakamokunyu19, Keys.Enter)
        p2.madekamokunyu19.Text = "741"
        Press(p2.madekamokunyu19, Keys.Enter)
        Assert.Equal(kara46, gaikamoku1(46).kamokucode)
        Assert.Equal(made46, gaikamoku2(46).kamokucode)
        Assert.Equal("", Trim(p2.madesekamokumei19.Text))

        p2.Button2.PerformClick()
        Application.OpenForms.OfType(Of frmgaikamoku3)().Single().Button2.PerformClick()
        Dim p4 As frmgaikamoku4 = Application.OpenForms.OfType(Of frmgaikamoku4)().Single()
        p4.karakamokunyu13.Text = "741"
        Press(p4.karakamokunyu13, Keys.Enter)
        Press(p4.madekamokunyu13, Keys.Enter)
        Assert.Equal("", Trim(p4.karasekamokumei13.Text))
    End Sub
End Class
