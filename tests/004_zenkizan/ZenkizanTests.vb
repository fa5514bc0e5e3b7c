Imports System.IO
Imports zenkizan

''' <summary>
''' Fills the previous-year balances form for account 111 by keystrokes, then reads back the month
''' balance files it writes. Row n of the form lands in month file n - 1: row 1 goes to ...0.dum and
''' row 14 to ...13.dum. Button1 selects the zen1 file set and Button2 the zen2 set.
''' </summary>
Public Class ZenkizanTests
    Inherits ShinkiKaisha

    Private Function Hyouji() As frmzenkizan
        Kaisha()
        Dim f As frmzenkizan = Global.zenkizan.My.MyProject.Forms.frmzenkizan
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Loads account 111, types the 14 rows (debit n * kin, credit kin) and clicks 書き込む.</summary>
    Private Shared Sub Kakikomi(ByVal f As frmzenkizan, ByVal kin As Long)
        f.suikamokunyu.Text = "111"
        Press(f.suikamokunyu, Keys.Enter)
        ' Enter on a known code must move the focus to the first debit box; the unknown-code test
        ' relies on the opposite.
        Assert.Same(f.Controls.Find("karinyu1", True)(0), f.ActiveControl)
        For n As Integer = 1 To 14
            Dim kari As TextBox = f.Controls.Find("karinyu" & n, True)(0)
            Dim kasi As TextBox = f.Controls.Find("kasinyu" & n, True)(0)
            ' Row n gets n * kin, so with kin 1000 row 14 holds 14000 and every credit holds 1000.
            kari.Text = n * kin
            Press(kari, Keys.Enter)
            kasi.Text = kin
            Press(kasi, Keys.Enter)
        Next
        f.Button3.PerformClick()
    End Sub

    Private Function Zan(ByVal fn As String) As DataTeigi.AccountBalanceRecord
        Dim r As New DataTeigi.AccountBalanceRecord
        FileOpen(9, "c:\kosumodum\" & fn, OpenMode.Random, , , Len(r))
        FileGet(9, r, 1)
        FileClose(9)
        Return r
    End Function

    <Fact>
    Public Sub PreviousYearsRowsAreWritten()
        Dim f As frmzenkizan = Hyouji()
        f.Button1.PerformClick()
        Kakikomi(f, 1000)
        f.Button2.PerformClick()
        Kakikomi(f, 10)
        ' Button1's rows went to the zen1 files and Button2's to the zen2 files, so the second
        ' write at kin 10 leaves the first set at 1000 and 14000.
        Assert.Equal(1000L, CLng(Zan("zen1kamozan0.dum").karitukikei))
        Assert.Equal(14000L, CLng(Zan("zen1kamozan13.dum").karitukikei))
        Assert.Equal(1000L, CLng(Zan("zen1kamozan13.dum").kasitukikei))
        Assert.Equal(10L, CLng(Zan("zen2kamozan0.dum").karitukikei))
        Assert.Equal(140L, CLng(Zan("zen2kamozan13.dum").karitukikei))
    End Sub

    <Fact>
    Public Sub AnUnknownCodeAfterAnAccountWritesNothing()
        Dim f As frmzenkizan = Hyouji()
        f.Button1.PerformClick()
        Kakikomi(f, 1000)
        f.suikamokunyu.Text = "100"
        Press(f.suikamokunyu, Keys.Enter)
        ' An unknown code keeps the focus in the code box, and the later write leaves 111's 1000
        ' in place.
        Assert.Same(f.suikamokunyu, f.ActiveControl)
        f.karinyu1.Text = "5"
        Press(f.karinyu1, Keys.Enter)
        f.Button3.PerformClick()
        Assert.Equal(1000L, CLng(Zan("zen1kamozan0.dum").karitukikei))
    End Sub

    ''' <summary>
    ''' Sub-account 1 of 111 holds last year's balance 100 * n in month file n. Writing its opening
    ''' debit keeps each file's own balance.
    ''' </summary>
    <Fact>
    Public Sub SubAccountRowsKeepEachMonthsOwnBalance()
        HojoKaisha()
        ' Month file n holds 100 * n, so the balance in each file differs from every other file's.
        Dim r As New TGhojozan With {.kakunin = 1, .kamokuno = 1, .hojono = 1}
        For n As Integer = 0 To 13
            r.kingaku = 100 * n
            FileOpen(9, "c:\kosumodum\zen1hozan" & n & ".dum", OpenMode.Random, , , Len(r))
            FilePut(9, r, 1)
            FileClose(9)
        Next
        Dim f As frmzenkizan = Global.zenkizan.My.MyProject.Forms.frmzenkizan
        f.Show()
        Application.DoEvents()
        f.Button1.PerformClick()
        f.suikamokunyu.Text = "111"
        Press(f.suikamokunyu, Keys.Enter)
        f.suihojonyu.Text = "1"
        Press(f.suihojonyu, Keys.Enter)
        f.karinyu1.Text = "700"
        Press(f.karinyu1, Keys.Enter)
        f.Button3.PerformClick()
        ' File 0 is read last, so the debit check after the loop sees row 1's 700 in month file 0.
        For Each n As Integer In {5, 0}
            FileOpen(9, "c:\kosumodum\zen1hozan" & n & ".dum", OpenMode.Random, , , Len(r))
            FileGet(9, r, 1)
            FileClose(9)
            Assert.Equal(100L * n, r.kingaku)
        Next
        Assert.Equal(700L, r.karitukikei)
    End Sub
End Class
