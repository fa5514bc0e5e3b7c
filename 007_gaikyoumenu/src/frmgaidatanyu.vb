''' <summary>
''' A data-entry form that shows the fields of the shared gaikyoudata structure in text boxes and
''' writes them back when Button1 is clicked. On load it ends the whole program if another process
''' with the same name is already running. It then maximizes the window, passes the old and new
''' client sizes to kakudai, and labels twelve month columns starting from a month read from
''' kaidata.kaisihi. dataokikae(1) fills the controls from gaikyoudata and dataokikae(2) copies them
''' back. LostFocus handlers keep the totals in Textex21 and suukei current, and closing the form
''' shows frmgaikyoumenu again.
''' </summary>
Public Class frmgaidatanyu

    ''' <summary>
    ''' The argument picks the direction: 1 copies gaikyoudata into the controls, 2 copies the
    ''' controls into gaikyoudata, and any other value does nothing.
    ''' </summary>
    Private Sub dataokikae(ByVal a As Integer)
        '  画面用退避データ
        Select Case a
            Case 1
                Textex1.Text = CStr(gaikyoudata.keiuriage)
                Textex2.Text = CStr(gaikyoudata.daikin1)
                Textex3.Text = CStr(gaikyoudata.daikin2)
                Textex4.Text = CStr(gaikyoudata.daikin3)
                Textex5.Text = CStr(gaikyoudata.daikin4)
                Textex6.Text = CStr(gaikyoudata.daikin5)
                Textex7.Text = CStr(gaikyoudata.daikin6)
                Textex8.Text = CStr(gaikyoudata.daikin7)
                Textex9.Text = CStr(gaikyoudata.toriflag1)
                Textex10.Text = CStr(gaikyoudata.toriflag2)
                Textex11.Text = CStr(gaikyoudata.toriflag3)
                Textex12.Text = CStr(gaikyoudata.toriflag4)
                Textex13.Text = CStr(gaikyoudata.toriflag5)
                Textex14.Text = CStr(gaikyoudata.toriflag6)
                Textex15.Text = CStr(gaikyoudata.toriflag7)
                Textex16.Text = CStr(gaikyoudata.toriflag8)
                Textex17.Text = CStr(gaikyoudata.toriflag9)
                Textex18.Text = CStr(gaikyoudata.toriflag10)
                Textex19.Text = CStr(gaikyoudata.toriflag11)
                Textex20.Text = CStr(gaikyoudata.toriflag12)
                Textex22.Text = CStr(gaikyoudata.nyukingaku)
                ' The total is built from the Value of the boxes just filled, not read from
                ' gaikyoudata. Str puts a leading space before a non-negative number, so boxes
                ' holding 3 and 4 with the rest 0 give " 7".
                Textex21.Text = Str(Val(Textex9.Value) + Val(Textex10.Value) + Val(Textex11.Value) + Val(Textex12.Value) + Val(Textex13.Value) + Val(Textex14.Value) + Val(Textex15.Value) + Val(Textex16.Value) + Val(Textex17.Value) + Val(Textex18.Value) + Val(Textex19.Value) + Val(Textex20.Value))
                suu1.Text = CStr(gaikyoudata.yakusuu1)
                suu2.Text = CStr(gaikyoudata.yakusuu2)
                suu3.Text = CStr(gaikyoudata.yakusuu3)
                suu4.Text = CStr(gaikyoudata.yakusuu4)
                suu5.Text = CStr(gaikyoudata.yakusuu5)
                suu6.Text = CStr(gaikyoudata.yakusuu6)
                suu7.Text = CStr(gaikyoudata.yakusuu7)
                suu8.Text = CStr(gaikyoudata.yakusuu8)
                suu9.Text = CStr(gaikyoudata.yakusuu9)
                suu10.Text = CStr(gaikyoudata.yakusuu10)
                suu11.Text = CStr(gaikyoudata.yakusuu11)
                suu12.Text = CStr(gaikyoudata.yakusuu12)
                suu13.Text = CStr(gaikyoudata.yakusuu13)
                ' This sums suu1 to suu12, the same twelve boxes the LostFocus handler at the end
                ' totals, so the figure shown on load matches the one shown after editing.
                suukei.Text = Str(Val(suu1.Value) + Val(suu2.Value) + Val(suu3.Value) + Val(suu4.Value) + Val(suu5.Value) + Val(suu6.Value) + Val(suu7.Value) + Val(suu8.Value) + Val(suu9.Value) + Val(suu10.Value) + Val(suu11.Value) + Val(suu12.Value))
            Case 2
                ' Every field loaded in case 1 is written back here, yakusuu13 included, but the
                ' computed totals in Textex21 and suukei are not stored.
                gaikyoudata.keiuriage = Textex1.Value
                gaikyoudata.daikin1 = Textex2.Value
                gaikyoudata.daikin2 = Textex3.Value
                gaikyoudata.daikin3 = Textex4.Value
                gaikyoudata.daikin4 = Textex5.Value
                gaikyoudata.daikin5 = Textex6.Value
                gaikyoudata.daikin6 = Textex7.Value
                gaikyoudata.daikin7 = Textex8.Value
                gaikyoudata.toriflag1 = Textex9.Value
                gaikyoudata.toriflag2 = Textex10.Value
                gaikyoudata.toriflag3 = Textex11.Value
                gaikyoudata.toriflag4 = Textex12.Value
                gaikyoudata.toriflag5 = Textex13.Value
                gaikyoudata.toriflag6 = Textex14.Value
                gaikyoudata.toriflag7 = Textex15.Value
                gaikyoudata.toriflag8 = Textex16.Value
                gaikyoudata.toriflag9 = Textex17.Value
                gaikyoudata.toriflag10 = Textex18.Value
                gaikyoudata.toriflag11 = Textex19.Value
                gaikyoudata.toriflag12 = Textex20.Value
                gaikyoudata.nyukingaku = Textex22.Value
                gaikyoudata.yakusuu1 = suu1.Value
                gaikyoudata.yakusuu2 = suu2.Value
                gaikyoudata.yakusuu3 = suu3.Value
                gaikyoudata.yakusuu4 = suu4.Value
                gaikyoudata.yakusuu5 = suu5.Value
                gaikyoudata.yakusuu6 = suu6.Value
                gaikyoudata.yakusuu7 = suu7.Value
                gaikyoudata.yakusuu8 = suu8.Value
                gaikyoudata.yakusuu9 = suu9.Value
                gaikyoudata.yakusuu10 = suu10.Value
                gaikyoudata.yakusuu11 = suu11.Value
                gaikyoudata.yakusuu12 = suu12.Value
                gaikyoudata.yakusuu13 = suu13.Value
        End Select
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Values are saved before Close and Dispose, because the controls cannot be read once the
        ' form is disposed.
        Call dataokikae(2)
        Me.Close()
        Me.Dispose()
        ' Shows the menu form again, because this form is closing.
        frmgaikyoumenu.Visible = True
    End Sub

    Private Sub frmgaidatanyu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '	２重起動の禁止
        Dim myProcessName As String = System.Diagnostics.Process.GetCurrentProcess.ProcessName
        ' GetProcessesByName also returns the current process, so an upper bound above 0 means at
        ' least two processes with this name are running.
        Dim myProcesses As Process() = System.Diagnostics.Process.GetProcessesByName(myProcessName)
        If UBound(myProcesses) > 0 Then
            Me.Close()
            Me.Dispose()
            End
        End If
        '	 画面サイズ退避
        Dim s As Size = Me.ClientSize
        ' The client size before maximizing is kept in maeheight and maewidth, so kakudai can
        ' compare it with the maximized size.
        maeheight = s.Height
        maewidth = s.Width
        '   最大サイズに変化
        Me.WindowState = FormWindowState.Maximized
        '	 画面サイズ取得
        Dim ss As Size = Me.ClientSize
        ' The client size after maximizing, which becomes the target size for the resize.
        goheight = ss.Height
        gowidth = ss.Width
        '　画面倍率変化
        Me.Height = goheight
        Me.Width = gowidth
        '   文字と位置以外
        Call kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)
        Dim kaisi As Integer
        ' Characters 3 and 4 of kaisihi give the first month. If they are "04", the labels run 4,
        ' 5 and so on to 12 on Label20, then wrap so Label21 shows 1 and Label23 shows 3. Val
        ' returns 0 for non-numeric text, and then the labels run 0 to 11 with no wrap.
        kaisi = Val(Mid(kaidata.kaisihi, 3, 2))
        Label12.Text = Str(kaisi) & "月"
        kaisi = kaisi + 1
        ' Each label adds one to the month, and 13 is reset to 1 so the twelve columns go round
        ' the calendar once.
        If kaisi = 13 Then
            kaisi = 1
        End If
        Label13.Text = Str(kaisi) & "月"
        kaisi = kaisi + 1
        If kaisi = 13 Then
            kaisi = 1
        End If
        Label14.Text = Str(kaisi) & "月"
        kaisi = kaisi + 1
        If kaisi = 13 Then
            kaisi = 1
        End If
        Label15.Text = Str(kaisi) & "月"
        kaisi = kaisi + 1
        If kaisi = 13 Then
            kaisi = 1
        End If
        Label16.Text = Str(kaisi) & "月"
        kaisi = kaisi + 1
        If kaisi = 13 Then
            kaisi = 1
        End If
        Label17.Text = Str(kaisi) & "月"
        kaisi = kaisi + 1
        If kaisi = 13 Then
            kaisi = 1
        End If
        Label18.Text = Str(kaisi) & "月"
        kaisi = kaisi + 1
        If kaisi = 13 Then
            kaisi = 1
        End If
        Label19.Text = Str(kaisi) & "月"
        kaisi = kaisi + 1
        If kaisi = 13 Then
            kaisi = 1
        End If
        Label20.Text = Str(kaisi) & "月"
        kaisi = kaisi + 1
        If kaisi = 13 Then
            kaisi = 1
        End If
        Label21.Text = Str(kaisi) & "月"
        kaisi = kaisi + 1
        If kaisi = 13 Then
            kaisi = 1
        End If
        Label22.Text = Str(kaisi) & "月"
        kaisi = kaisi + 1
        If kaisi = 13 Then
            kaisi = 1
        End If
        Label23.Text = Str(kaisi) & "月"
        ' The controls are filled last, after the layout has been resized and the month labels
        ' set.
        Call dataokikae(1)
    End Sub

    ''' <summary>
    ''' This one handler is shared by Textex9 to Textex20 and repeats the sum used at load. The
    ''' total updates only when a box loses focus, not while typing, so it can lag behind the newest
    ''' entry. The local q is not read.
    ''' </summary>
    Private Sub Textex9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Textex12.LostFocus, Textex11.LostFocus, Textex10.LostFocus, Textex14.LostFocus, Textex9.LostFocus, Textex16.LostFocus, Textex15.LostFocus, Textex18.LostFocus, Textex17.LostFocus, Textex20.LostFocus, Textex19.LostFocus, Textex13.LostFocus
        Dim q As Integer = 0
        Textex21.Text = Str(Val(Textex9.Value) + Val(Textex10.Value) + Val(Textex11.Value) + Val(Textex12.Value) + Val(Textex13.Value) + Val(Textex14.Value) + Val(Textex15.Value) + Val(Textex16.Value) + Val(Textex17.Value) + Val(Textex18.Value) + Val(Textex19.Value) + Val(Textex20.Value))
    End Sub

    Private Sub suukei_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles suukei.TextChanged
    End Sub

    ''' <summary>
    ''' This handler is shared by suu1 to suu12 and recomputes suukei with the same formula used at
    ''' load.
    ''' </summary>
    Private Sub suu12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles suu9.LostFocus, suu8.LostFocus, suu7.LostFocus, suu6.LostFocus, suu5.LostFocus, suu4.LostFocus, suu3.LostFocus, suu2.LostFocus, suu12.LostFocus, suu11.LostFocus, suu10.LostFocus, suu1.LostFocus
        suukei.Text = Str(Val(suu1.Value) + Val(suu2.Value) + Val(suu3.Value) + Val(suu4.Value) + Val(suu5.Value) + Val(suu6.Value) + Val(suu7.Value) + Val(suu8.Value) + Val(suu9.Value) + Val(suu10.Value) + Val(suu11.Value) + Val(suu12.Value))
    End Sub

End Class
