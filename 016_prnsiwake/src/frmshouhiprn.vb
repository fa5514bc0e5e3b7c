''' <summary>
''' Prints a two-section consumption-tax listing per account for a month range and one of six
''' categories picked with Button1 to Button6. Before printing, BeginPrint runs shouhidatakeisan
''' with pflag 1 and then syuukei for each month, which sums journal records from a random-access
''' file into per-account range totals. PrintPage does the same with pflag 2 when it reaches the
''' second section. PrintPage runs once per page and keeps its place in shared state (prnsentaku,
''' kamokuno, prngyou, flag), so each call resumes where the last page stopped. suutiprn prints one
''' account row and adds it to shouhisyuukei, goukeiprn prints those sums, wakuprn draws the title
''' and headings, and the last page shows the first section's tax total minus the second's.
''' </summary>
Public Class frmshouhiprn
    ''' <summary>
    ''' Selected category 1 to 6, set to 1 on load and to the digit of the clicked button's name. It
    ''' picks the rate in syuukei, the three codes in shouhidatakeisan and the title text in
    ''' wakuprn. A value outside 1 to 6 leaves ritu at 0 and the sedata fields unchanged.
    ''' </summary>
    Public sentakuno As Integer
    ''' <summary>
    ''' dummytuki1 holds the month that both month loops pass to shouhidatakeisan.
    ''' </summary>
    Public dummytuki0, dummytuki1, dummytuki2 As Integer
    ''' <summary>
    ''' Entry codes that shouhidatakeisan compares with karishouhino and kasishouhino; a record
    ''' whose code equals sedataN adds to shodataN of its account.
    ''' </summary>
    Public sedata1, sedata2, sedata3 As Integer
    Public shotoutal1, shotoutal2, shotoutal3, shotoutal4, shotoutal5 As Long
    ''' <summary>
    ''' Ends the application if another copy is already running, scales the controls to the
    ''' maximized window, then fills the labels with the company name from kaidata.shogo and the
    ''' period built from kaisihi and kimatuhi.
    ''' </summary>
    Private Sub frmshouhiprn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '二重起動チェック
        Dim myProcV As String
        Dim myProcHandle() As System.Diagnostics.Process

        '自分のプロセス名を取得する
        myProcV = System.Diagnostics.Process.GetCurrentProcess().ProcessName
        '同じプロセス名を探す
        myProcHandle = System.Diagnostics.Process.GetProcessesByName(myProcV)
        'myProcHandleの配列にないなら起動されていないと判断する
        If UBound(myProcHandle) > 0 Then
            'すでに起動していると判断する
            Me.Close()
            Me.Dispose()
            End
        End If


        ' The client size is read before and after maximizing, so kakudai receives both the old
        ' size and the new one.
        maeheight = Me.ClientSize.Height
        maewidth = Me.ClientSize.Width
        Me.WindowState = FormWindowState.Maximized

        goheight = Me.ClientSize.Height
        gowidth = Me.ClientSize.Width

        '画面の大きさ調節

        Me.Height = goheight
        Me.Width = gowidth

        kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)
        '　変数の結果の移し替え（科目テーブルから）
        drvkakunin()

        Call datanyusen(4, 0)

        Call datanyusen(5, 0)
        Call kamokunyusen(2, 0, 0)
        hyoushogo.Text = "商号： " + Trim(kaidata.shogo)

        ' Str puts a leading space before a positive number, so Trim removes it before the string
        ' goes to gennentukihi.
        Dim tmpdate1 As String = Trim(Str(kaidata.kaisihi))
        Dim hyojidate1 As String = gennentukihi(tmpdate1)
        Dim tmpdate2 As String = Trim(Str(kaidata.kimatuhi))
        Dim hyojidate2 As String = gennentukihi(tmpdate2)
        hyoujinendo.Text = "自：" + hyojidate1 + "-至：" + hyojidate2
        ' Defaults to the first category, so a print started without pressing Button1 to Button6
        ' still has a rate, codes and a title.
        sentakuno = 1

    End Sub


    '   各ボタンのフォーカス
    Private Sub Button1_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.GotFocus, Button2.GotFocus, Button3.GotFocus, Button4.GotFocus, Button5.GotFocus, Button6.GotFocus
        'GotFocusをハンドルしたBUTTONの取得と値の抜き出し
        Dim fcus As Button = CType(sender, Button)
        ' The button number comes from its name: Button4 gives "4" and Val gives 4. That picks the
        ' Case that paints this button light green and the other five white, so one button at a
        ' time shows as current.
        Dim fcusname As String = Trim(fcus.Name.Replace("Button", ""))
        Dim fcusnum As Double = Val(fcusname)

        Select Case fcusnum
            Case 1
                Button1.BackColor = Color.LightGreen
                Button2.BackColor = Color.White
                Button3.BackColor = Color.White
                Button4.BackColor = Color.White
                Button5.BackColor = Color.White
                Button6.BackColor = Color.White
            Case 2
                Button2.BackColor = Color.LightGreen
                Button1.BackColor = Color.White
                Button3.BackColor = Color.White
                Button4.BackColor = Color.White
                Button5.BackColor = Color.White
                Button6.BackColor = Color.White
            Case 3
                Button3.BackColor = Color.LightGreen
                Button2.BackColor = Color.White
                Button1.BackColor = Color.White
                Button4.BackColor = Color.White
                Button5.BackColor = Color.White
                Button6.BackColor = Color.White
            Case 4
                Button4.BackColor = Color.LightGreen
                Button2.BackColor = Color.White
                Button3.BackColor = Color.White
                Button1.BackColor = Color.White
                Button5.BackColor = Color.White
                Button6.BackColor = Color.White
            Case 5
                Button4.BackColor = Color.White
                Button2.BackColor = Color.White
                Button3.BackColor = Color.White
                Button1.BackColor = Color.White
                Button5.BackColor = Color.LightGreen
                Button6.BackColor = Color.White
            Case 6
                Button4.BackColor = Color.White
                Button2.BackColor = Color.White
                Button3.BackColor = Color.White
                Button1.BackColor = Color.White
                Button5.BackColor = Color.White
                Button6.BackColor = Color.LightGreen
        End Select

    End Sub

    ''' <summary>
    ''' Records the chosen category from the button's name (Button3 sets sentakuno to 3), shows the
    ''' end month in Label5 and moves focus to Button7, whose Click starts printing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click
        Dim fcus As Button = CType(sender, Button)
        Dim fcusname As String = Trim(fcus.Name.Replace("Button", ""))
        Label5.Text = Str(prnmoto.tuki2)

        sentakuno = Val(fcusname)
        'Button7にフォーカスを持っていきたい
        Button7.Focus()

    End Sub
    ''' <summary>
    ''' Splits each account's month amounts into a tax-exclusive part and a tax part at the chosen
    ''' category's rate, writing zeinukikingaku and shouhigaku of shokamoku. It reads only the month
    ''' values that shouhidatakeisan has just filled, so it must run after that call and before the
    ''' caller adds its results into the range totals. pflag 1 negates the stored amounts before
    ''' splitting. pflag 2 uses them as stored and, for categories 5 and 6, keeps 80% of the tax
    ''' part.
    ''' </summary>
    Public Sub syuukei(ByVal pflag As Integer)
        ''合計金額の決定
        Dim sho1, sho2, sho3 As Long
        Dim sho4, ritu As Double
        ' ritu is a tax-inclusive percentage, 108 or 110, or 0 for category 4, where no split is
        ' made. With no matching case it stays 0.
        Select Case sentakuno
            Case 1
                ritu = 108
            Case 2
                ritu = 108
            Case 3
                ritu = 110
            Case 4
                ritu = 0
            Case 5
                ritu = 108
            Case 6
                ritu = 110
        End Select

        Select Case pflag
            Case 1
                '-------------------------------------------------------------------
                '非課税仮受（のみ）
                For i As Integer = 1 To 216
                    ' Accounts with no amount in this slot are skipped, so their two result fields
                    ' keep the zeros set by shouhidatakeisan or whatever an earlier loop here
                    ' wrote.
                    If shokamoku(i).shodata1 = 0 Then Continue For
                    sho1 = -(shokamoku(i).toutal) - (-(shokamoku(i).shodata1))
                    ' The amount is negated before the split. E.g. shodata1 -10800 at ritu 108
                    ' gives sho1 10800 and sho4 10800 / 108 * 100 = 10000, which goes through
                    ' hasuusyori; the tax part is 10800 minus the value returned.
                    sho1 = -(shokamoku(i).shodata1)
                    sho2 = sho1
                    ' At ritu 0 the whole amount counts as tax-exclusive and the tax part is 0.
                    ' E.g. 5000 gives zeinukikingaku 5000 and shouhigaku 5000 - 5000 = 0.
                    If ritu = 0 Then
                        sho1 = sho2
                    Else
                        sho4 = sho1 / ritu * 100
                        sho1 = hasuusyori(sho4, 1)
                    End If
                    shokamoku(i).zeinukikingaku = sho1
                    sho1 = -(shokamoku(i).shodata1) - sho1
                    shokamoku(i).shouhigaku = sho1
                Next

                '-------------------------------------------------------------------

                '-------------------------------------------------------------------
                For i As Integer = 1 To 216
                    If shokamoku(i).shodata2 = 0 Then Continue For
                    sho1 = -(shokamoku(i).shodata2)
                    sho2 = sho1
                    If ritu = 0 Then
                        sho1 = sho2
                    Else
                        sho4 = sho1 / ritu * 100
                        sho1 = hasuusyori(sho4, 1)
                    End If
                    shokamoku(i).zeinukikingaku = sho1
                    sho1 = -(shokamoku(i).shodata2) - sho1
                    shokamoku(i).shouhigaku = sho1
                Next

                '-------------------------------------------------------------------

                '消費税合計
                flag = 0
                For i As Integer = 1 To 216

                    If shokamoku(i).shodata3 = 0 Then Continue For
                    sho1 = -(shokamoku(i).shodata3)

                    sho2 = sho1
                    If ritu = 0 Then
                        sho1 = sho2
                    Else
                        sho4 = sho1 / ritu * 100
                        sho1 = hasuusyori(sho4, 1)
                    End If
                    shokamoku(i).zeinukikingaku = sho1
                    sho1 = -(shokamoku(i).shodata3) - sho1

                    shokamoku(i).shouhigaku = sho1
                Next

            ' Same split without the negation. For categories 5 and 6 only 80% of the tax part is
            ' stored: 10800 at 108 gives sho4 10000, and if hasuusyori returns 10000, a tax part
            ' of 800 is stored as 640.
            Case 2
                flag = 0
                For i As Integer = 1 To 216
                    If shokamoku(i).shodata1 = 0 Then Continue For
                    sho1 = shokamoku(i).shodata1
                    sho2 = sho1
                    If ritu = 0 Then
                        sho1 = sho2
                    Else
                        sho4 = shokamoku(i).shodata1 / ritu * 100
                        sho1 = hasuusyori(sho4, 1)
                    End If
                    shokamoku(i).zeinukikingaku = sho1

                    sho1 = shokamoku(i).shodata1 - sho1
                    If sentakuno >= 5 Then
                        shokamoku(i).shouhigaku = sho1 * 0.8
                    Else
                        shokamoku(i).shouhigaku = sho1
                    End If
                Next

                For i As Integer = 1 To 216
                    If shokamoku(i).shodata2 = 0 Then Continue For
                    sho1 = shokamoku(i).shodata2
                    sho2 = sho1
                    If ritu = 0 Then
                        sho1 = sho2
                    Else
                        sho4 = shokamoku(i).shodata2 / ritu * 100
                        sho1 = hasuusyori(sho4, 1)
                    End If
                    shokamoku(i).zeinukikingaku = sho1


                    sho1 = shokamoku(i).shodata2 - sho1
                    If sentakuno >= 5 Then
                        shokamoku(i).shouhigaku = sho1 * 0.8
                    Else
                        shokamoku(i).shouhigaku = sho1
                    End If
                Next

                For i As Integer = 1 To 216
                    If shokamoku(i).shodata3 = 0 Then Continue For
                    sho1 = shokamoku(i).shodata3
                    sho2 = sho1
                    If ritu = 0 Then
                        sho1 = sho2
                    Else

                        sho4 = shokamoku(i).shodata3 / ritu * 100
                        sho1 = hasuusyori(sho4, 1)
                    End If
                    shokamoku(i).zeinukikingaku = sho1


                    sho1 = shokamoku(i).shodata3 - sho1
                    If sentakuno >= 5 Then
                        shokamoku(i).shouhigaku = sho1 * 0.8
                    Else
                        shokamoku(i).shouhigaku = sho1
                    End If
                Next
        End Select

    End Sub

    ''' <summary>
    ''' Rebuilds shokamoku for one month from the journal file and adds it into goukeishokamoku.
    ''' pflag selects which code set the chosen category maps to. Debit amounts raise toutal and
    ''' credit amounts lower it for every counted record. shodata1 to shodata3 take the same signed
    ''' amounts, but only for records whose entry code equals sedata1 to sedata3. shouhigaku and
    ''' zeinukikingaku are left at 0 here; syuukei fills them afterwards.
    ''' </summary>
    Sub shouhidatakeisan(ByVal pflag As Integer, ByVal ptuki As Integer)

        'データを作る

        '----------------------------------------------------------
        '       指定条件による科目金額の集計
        '       仕入対象　仕入合計（－）　仮払消費税　（＋）
        '       売上対象　売上総合計（＋）　仮受消費税　（－）
        '----------------------------------------------------------

        '       変数に現在設定されている環境の取得

        DriveRoot = "c:"  '  HDドライブ
        ' The journal folder sits on drive C whatever DriveRoot held before, since it is
        ' reassigned just above.
        Sname = DriveRoot + "\" + "kosumodum"

        '   各税適用科目
        If pflag = 1 Then
            ' Category 4 uses one code and 99 fills the second and third slots, so shodata2 and
            ' shodata3 collect only records that carry code 99.
            Select Case sentakuno
                Case 1
                    sedata1 = 1
                    sedata2 = 2
                    sedata3 = 3
                Case 2
                    sedata1 = 4
                    sedata2 = 5
                    sedata3 = 6
                Case 3
                    sedata1 = 7
                    sedata2 = 8
                    sedata3 = 9
                Case 4
                    sedata1 = 10
                    sedata2 = 99
                    sedata3 = 99
                Case 5
                    sedata1 = 24
                    sedata2 = 25
                    sedata3 = 26
                Case 6
                    sedata1 = 30
                    sedata2 = 31
                    sedata3 = 32

            End Select
        Else
            ' pflag 2 uses the other code set; e.g. category 3 matches 17, 18 and 19 instead of 7,
            ' 8 and 9.
            Select Case sentakuno
                Case 1
                    sedata1 = 11
                    sedata2 = 12
                    sedata3 = 13
                Case 2
                    sedata1 = 14
                    sedata2 = 15
                    sedata3 = 16
                Case 3
                    sedata1 = 17
                    sedata2 = 18
                    sedata3 = 19
                Case 4
                    sedata1 = 20
                    sedata2 = 99
                    sedata3 = 99
                Case 5
                    sedata1 = 27
                    sedata2 = 28
                    sedata3 = 29
                Case 6
                    sedata1 = 33
                    sedata2 = 34
                    sedata3 = 35

            End Select
        End If
        '初期化

        For i As Integer = 1 To 216
            ' The month table is cleared for all 216 accounts because the reading loop only adds
            ' into it.
            shokamoku(i).kakunin = 0
            shokamoku(i).toutal = 0
            shokamoku(i).shodata1 = 0
            shokamoku(i).shodata2 = 0
            shokamoku(i).shodata3 = 0
            shokamoku(i).shouhigaku = 0
            shokamoku(i).zeinukikingaku = 0
        Next

        '仕訳ファイルが存在するか　

        Dim fname As String

        ' With no journal records the file is not opened, and this month adds nothing to the range
        ' totals.
        If kaidata.maxsuisiwake >= 1 Then
            fname = Sname + "\" + "suisiwake.dum"
            ' Random mode with the record length of siwake lets FileGet read record number
            ' inputnum directly; records are numbered from 1.
            FileOpen(1, fname, OpenMode.Random, , , Len(siwake))

            Dim inputnum As Integer
            For inputnum = 1 To kaidata.maxsuisiwake
                Call datashoki(1)
                FileGet(1, siwake, inputnum)
                '集計ルーチン
                If siwake.karicodeno = 90 Or siwake.karicodeno = 47 Or siwake.kasicodeno = 90 Or siwake.kasicodeno = 47 Then
                    Continue For
                End If
                ' Only records of the requested month count, and records with flag 9 are left out.
                If ptuki = siwake.tuki And siwake.flag <> 9 Then
                    ' The account code doubles as the index into shokamoku; a side whose code is 0
                    ' or below is not counted.
                    If siwake.karicodeno >= 1 Then
                        shokamoku(siwake.karicodeno).toutal = shokamoku(siwake.karicodeno).toutal + siwake.karikingaku
                    End If
                    If siwake.kasicodeno >= 1 Then
                        shokamoku(siwake.kasicodeno).toutal = shokamoku(siwake.kasicodeno).toutal - siwake.kasikingaku
                    End If

                    ' A matching debit side adds its amount and a matching credit side subtracts
                    ' it, mirroring toutal, and kakunin = 1 marks the account as used. E.g. debit
                    ' 10800 and credit 3240 on the same account and code give shodata1 7560.
                    If siwake.karicodeno <> 0 And siwake.karishouhino = sedata1 Then
                        shokamoku(siwake.karicodeno).shodata1 = shokamoku(siwake.karicodeno).shodata1 + siwake.karikingaku
                        shokamoku(siwake.karicodeno).kakunin = 1
                    End If

                    If siwake.kasicodeno <> 0 And siwake.kasishouhino = sedata1 Then
                        shokamoku(siwake.kasicodeno).shodata1 = shokamoku(siwake.kasicodeno).shodata1 - siwake.kasikingaku
                        shokamoku(siwake.kasicodeno).kakunin = 1
                    End If

                    ' The slot tests are independent. When two sedata values are equal (99 in
                    ' category 4), one record adds to both slots.
                    If siwake.karicodeno <> 0 And siwake.karishouhino = sedata2 Then
                        shokamoku(siwake.karicodeno).shodata2 = shokamoku(siwake.karicodeno).shodata2 + siwake.karikingaku
                        shokamoku(siwake.karicodeno).kakunin = 1
                    End If
                    If siwake.kasicodeno <> 0 And siwake.kasishouhino = sedata2 Then
                        shokamoku(siwake.kasicodeno).shodata2 = shokamoku(siwake.kasicodeno).shodata2 - siwake.kasikingaku
                        shokamoku(siwake.kasicodeno).kakunin = 1
                    End If
                    If siwake.karicodeno <> 0 And siwake.karishouhino = sedata3 Then
                        shokamoku(siwake.karicodeno).shodata3 = shokamoku(siwake.karicodeno).shodata3 + siwake.karikingaku
                        shokamoku(siwake.karicodeno).kakunin = 1
                    End If

                    If siwake.kasicodeno <> 0 And siwake.kasishouhino = sedata3 Then
                        shokamoku(siwake.kasicodeno).shodata3 = shokamoku(siwake.kasicodeno).shodata3 - siwake.kasikingaku
                        shokamoku(siwake.kasicodeno).kakunin = 1
                    End If
                End If
            Next

            FileClose(1)
        End If

        ' Adds this month into the range totals. Only kakunin, toutal and shodata1 to shodata3 are
        ' carried here; the callers add shouhigaku and zeinukikingaku after syuukei has run.
        For J1 As Integer = 1 To 216

            ' kakunin in the totals only moves from 0 to 1, so an account used in any month of the
            ' range stays marked.
            If goukeishokamoku(J1).kakunin = 0 And shokamoku(J1).kakunin = 1 Then
                goukeishokamoku(J1).kakunin = shokamoku(J1).kakunin
            End If
            goukeishokamoku(J1).toutal = goukeishokamoku(J1).toutal + shokamoku(J1).toutal
            goukeishokamoku(J1).shodata1 = goukeishokamoku(J1).shodata1 + shokamoku(J1).shodata1
            goukeishokamoku(J1).shodata2 = goukeishokamoku(J1).shodata2 + shokamoku(J1).shodata2
            goukeishokamoku(J1).shodata3 = goukeishokamoku(J1).shodata3 + shokamoku(J1).shodata3
            ' shoprnflag becomes 1 when any account in any month had a matching code; BeginPrint
            ' resets it to 0 at the start of each run.
            If shokamoku(J1).kakunin = 1 Then
                shoprnflag = 1
            End If
        Next
    End Sub
    ''' <summary>
    ''' pflag 1 draws the page title, the company name and the category line; pflag 2 draws the
    ''' column headings.
    ''' </summary>
    Private Sub wakuprn(ByVal pflag As Integer, ByVal row As Single, ByVal lm As Single, ByVal tm As Single, ByVal sfont As Font, ByVal sdrawformat As Drawing.StringFormat, ByVal spen As Drawing.Pen, ByVal sbrush As Drawing.SolidBrush, ByVal g As Graphics)
        Dim h1 As String = ""
        Dim h2 As String = ""
        With CsmDocument1
            Select Case pflag
                Case 1
                    .setfont(sfont, 14, 1, 0, 0)
                    .setsuumoji(1, sdrawformat)
                    ' Month 13 always takes the year from the first two digits of kimatuhi.
                    ' Otherwise kaisihi gives the year when tuki1 is at or after the start month
                    ' (its digits 3 and 4), and kimatuhi gives it when tuki1 is earlier. E.g.
                    ' start month 04 with tuki1 2 takes the kimatuhi year.
                    Select Case prnmoto.tuki1
                        Case 13
                            nen = Val(Mid(kaidata.kimatuhi, 1, 2))
                        Case Is >= Val(Mid(kaidata.kaisihi, 3, 2))
                            nen = Val(Mid(kaidata.kaisihi, 1, 2))
                        Case Else
                            nen = Val(Mid(kaidata.kimatuhi, 1, 2))
                    End Select
                    ' And binds tighter than Or, so 30 is subtracted for year 31 from month 5 on,
                    ' or for year 32 and above. Year 31 at month 6 becomes 1 and gets the second
                    ' label; year 31 at month 3 stays 31 and gets the first.
                    If nen >= 31 And prnmoto.tuki1 >= 5 Or nen >= 32 Then
                        nen = Val(LTrim(Str(nen - 30)))
                    End If

                    Select Case sentakuno
                        Case 1
                            h2 = "軽減８％課税取引"
                        Case 2
                            h2 = "８％課税取引"
                        Case 3
                            h2 = "１０％課税取引"
                        Case 4
                            h2 = "非課税・免税取引"
                        Case 5
                            h2 = "8%免税事業者取引"
                        Case 6
                            h2 = "10%免税事業者取引"
                    End Select
                    ' A single month puts one month in the title and a range puts both ends. The x
                    ' position moves left for the longer range title, and again for categories 5
                    ' and 6, whose names are longer.
                    If prnmoto.tuki1 = prnmoto.tuki2 Then
                        If nen >= 30 Then
                            h1 = "平成 " + Str(nen) + " 年 " + Str(prnmoto.tuki1) + " 月 " + h2 + "・一覧表"
                        Else
                            h1 = "令和 " + Str(nen) + " 年 " + Str(prnmoto.tuki1) + " 月 " + h2 + "・一覧表"
                        End If
                        If sentakuno >= 5 Then
                            .hyoujitext(60, 20, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
                        Else
                            .hyoujitext(70, 20, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
                        End If
                    Else
                        If nen >= 30 Then
                            h1 = "平成 " + Str(nen) + " 年 " + Str(prnmoto.tuki1) + " 月から" + Str(prnmoto.tuki2) + " 月まで  " + h2 + "・一覧表"
                        Else
                            h1 = "令和 " + Str(nen) + " 年 " + Str(prnmoto.tuki1) + " 月から" + Str(prnmoto.tuki2) + " 月まで  " + h2 + "・一覧表"
                        End If
                        If sentakuno >= 5 Then
                            .hyoujitext(50, 20, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
                        Else
                            .hyoujitext(60, 20, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
                        End If
                    End If

                    .setfont(sfont, 12, 0, 0, 0)
                    h1 = Trim(kaidata.shogo)

                    .hyoujitext(140, 35, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
                    ' Categories 5 and 6 add a note matching the 80% factor that syuukei applies
                    ' to their tax part.
                    If sentakuno >= 5 Then
                        .hyoujitext(60, 27, "・・・(　" + h2 + "ー仕入れ80%評価　)・・・", 1, lm, tm, sfont, sdrawformat, 0, g)
                    Else
                        .hyoujitext(90, 27, "・・・(　" + h2 + "　)・・・", 1, lm, tm, sfont, sdrawformat, 0, g)
                    End If
                Case 2
                    ' Headings go on row shouhyouiti, the row PrintPage marks as the top of the
                    ' current section, using the same 34 + row * 10 spacing as the data rows.
                    h1 = "コード   　科目名　          科目金額　      　課税除外金額    税込み金額         　税抜き金額　          　消費税額"
                    .hyoujitext(18, 34 + shouhyouiti * 10, h1, 1, lm, tm, sfont, sdrawformat, 0, g)

            End Select
        End With
    End Sub
    ''' <summary>
    ''' Prints the account numbered kamokuno as one row at prngyou + 1 and adds its five printed
    ''' values into shouhisyuukei.data1 to data5. An account with a zero in the slot picked by row
    ''' prints nothing and leaves prngyou alone. flag = 1 records that at least one row was printed.
    ''' pflag 1 prints the stored amounts negated; pflag 2 prints them as stored.
    ''' </summary>
    Private Sub suutiprn(ByVal pflag As Integer, ByVal row As Single, ByVal lm As Single, ByVal tm As Single, ByVal sfont As Font, ByVal sdrawformat As Drawing.StringFormat, ByVal spen As Drawing.Pen, ByVal sbrush As Drawing.SolidBrush, ByVal g As Graphics)
        Dim h1 As String = ""
        Dim h2 As String = ""
        Dim disp As Long
        With CsmDocument1
            Select Case pflag
                Case 1
                    Select Case row
                        Case 1
                            ' PrintPage passes row 1 in both sections, so this branch and its
                            ' pflag 2 counterpart are the ones that run.
                            If goukeishokamoku(kamokuno).shodata1 = 0 Then Exit Select
                            flag = 1
                            prngyou += 1
                            .hyoujinum(25, 34 + prngyou * 10, kamoku(kamokuno).kamokucode, 1, 12, lm, tm, sfont, sdrawformat, 0, g)

                            h1 = Trim(kamoku(kamokuno).kamokumei)

                            .hyoujitext(28, 34 + prngyou * 10, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
                            ' Columns are toutal, toutal minus the slot amount, the slot amount,
                            ' then syuukei's tax-exclusive and tax results. E.g. toutal -50000 and
                            ' shodata1 -10800 print 50000, 39200 and 10800.
                            disp = -(goukeishokamoku(kamokuno).toutal)
                            .hyoujinum(75, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data1 = shouhisyuukei.data1 + disp

                            disp = -(goukeishokamoku(kamokuno).toutal) - (-(goukeishokamoku(kamokuno).shodata1))
                            .hyoujinum(100, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data2 = shouhisyuukei.data2 + disp


                            disp = -(goukeishokamoku(kamokuno).shodata1)
                            .hyoujinum(130, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data3 = shouhisyuukei.data3 + disp

                            ' These two come from the per-month splits that the month loops added
                            ' into the totals, not from toutal.
                            disp = goukeishokamoku(kamokuno).zeinukikingaku
                            .hyoujinum(160, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data4 = shouhisyuukei.data4 + disp

                            disp = goukeishokamoku(kamokuno).shouhigaku
                            .hyoujinum(190, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data5 = shouhisyuukei.data5 + disp

                        Case 2
                            If goukeishokamoku(kamokuno).shodata2 = 0 Then Exit Select
                            flag = 1
                            prngyou += 1
                            .hyoujinum(25, 34 + prngyou * 10, kamoku(kamokuno).kamokucode, 1, 12, lm, tm, sfont, sdrawformat, 0, g)

                            h1 = Trim(kamoku(kamokuno).kamokumei)

                            .hyoujitext(28, 34 + prngyou * 10, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
                            disp = -(goukeishokamoku(kamokuno).toutal)
                            .hyoujinum(75, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data1 = shouhisyuukei.data1 + disp

                            disp = -(goukeishokamoku(kamokuno).toutal) - (-(goukeishokamoku(kamokuno).shodata1))
                            .hyoujinum(100, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data2 = shouhisyuukei.data2 + disp

                            disp = -(goukeishokamoku(kamokuno).shodata1)
                            .hyoujinum(130, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data3 = shouhisyuukei.data3 + disp
                            disp = goukeishokamoku(kamokuno).zeinukikingaku
                            .hyoujinum(160, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data4 = shouhisyuukei.data4 + disp
                            disp = goukeishokamoku(kamokuno).shouhigaku
                            .hyoujinum(190, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data5 = shouhisyuukei.data5 + disp
                        Case 3
                            If goukeishokamoku(kamokuno).shodata3 = 0 Then Exit Select
                            flag = 1
                            prngyou += 1
                            .hyoujinum(25, 34 + prngyou * 10, kamoku(kamokuno).kamokucode, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            h1 = Trim(kamoku(kamokuno).kamokumei)
                            .hyoujitext(28, 34 + prngyou * 10, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
                            disp = -(goukeishokamoku(kamokuno).toutal)
                            .hyoujinum(75, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data1 = shouhisyuukei.data1 + disp

                            disp = -(goukeishokamoku(kamokuno).toutal) - (-(goukeishokamoku(kamokuno).shodata1))
                            .hyoujinum(100, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data2 = shouhisyuukei.data2 + disp


                            disp = -(goukeishokamoku(kamokuno).shodata1)
                            .hyoujinum(130, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data3 = shouhisyuukei.data3 + disp

                            disp = goukeishokamoku(kamokuno).zeinukikingaku
                            .hyoujinum(160, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data4 = shouhisyuukei.data4 + disp

                            disp = goukeishokamoku(kamokuno).shouhigaku
                            .hyoujinum(190, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data5 = shouhisyuukei.data5 + disp
                    End Select
                Case 2
                    Select Case row
                        Case 1
                            If goukeishokamoku(kamokuno).shodata1 = 0 Then Exit Select
                            flag = 1
                            prngyou += 1
                            .hyoujinum(25, 34 + prngyou * 10, kamoku(kamokuno).kamokucode, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            h1 = Trim(kamoku(kamokuno).kamokumei)
                            .hyoujitext(28, 34 + prngyou * 10, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
                            ' pflag 2 shows the same columns without the sign change: toutal 30000
                            ' and shodata1 11000 print 30000, 19000 and 11000.
                            disp = goukeishokamoku(kamokuno).toutal
                            .hyoujinum(75, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data1 = shouhisyuukei.data1 + disp

                            disp = goukeishokamoku(kamokuno).toutal - (goukeishokamoku(kamokuno).shodata1)
                            .hyoujinum(100, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data2 = shouhisyuukei.data2 + disp

                            disp = goukeishokamoku(kamokuno).shodata1
                            .hyoujinum(130, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data3 = shouhisyuukei.data3 + disp

                            disp = goukeishokamoku(kamokuno).zeinukikingaku
                            .hyoujinum(160, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data4 = shouhisyuukei.data4 + disp

                            disp = goukeishokamoku(kamokuno).shouhigaku
                            .hyoujinum(190, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data5 = shouhisyuukei.data5 + disp

                        Case 2
                            If goukeishokamoku(kamokuno).shodata2 = 0 Then Exit Select
                            flag = 1
                            prngyou += 1
                            .hyoujinum(25, 34 + prngyou * 10, kamoku(kamokuno).kamokucode, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            h1 = Trim(kamoku(kamokuno).kamokumei)
                            .hyoujitext(28, 34 + prngyou * 10, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
                            disp = goukeishokamoku(kamokuno).toutal
                            .hyoujinum(75, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data1 = shouhisyuukei.data1 + disp

                            disp = goukeishokamoku(kamokuno).toutal - (goukeishokamoku(kamokuno).shodata1)
                            .hyoujinum(100, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data2 = shouhisyuukei.data2 + disp


                            disp = goukeishokamoku(kamokuno).shodata1
                            .hyoujinum(130, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data3 = shouhisyuukei.data3 + disp

                            disp = goukeishokamoku(kamokuno).zeinukikingaku
                            .hyoujinum(160, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data4 = shouhisyuukei.data4 + disp

                            disp = goukeishokamoku(kamokuno).shouhigaku
                            .hyoujinum(190, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data5 = shouhisyuukei.data5 + disp
                        Case 3
                            If goukeishokamoku(kamokuno).shodata3 = 0 Then Exit Select
                            flag = 1
                            prngyou += 1
                            .hyoujinum(25, 34 + prngyou * 10, kamoku(kamokuno).kamokucode, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            h1 = Trim(kamoku(kamokuno).kamokumei)
                            .hyoujitext(28, 34 + prngyou * 10, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
                            disp = goukeishokamoku(kamokuno).toutal
                            .hyoujinum(75, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data1 = shouhisyuukei.data1 + disp

                            disp = goukeishokamoku(kamokuno).toutal - (goukeishokamoku(kamokuno).shodata1)
                            .hyoujinum(100, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data2 = shouhisyuukei.data2 + disp


                            disp = -(goukeishokamoku(kamokuno).shodata1)
                            .hyoujinum(130, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data3 = shouhisyuukei.data3 + disp

                            disp = goukeishokamoku(kamokuno).zeinukikingaku
                            .hyoujinum(160, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data4 = shouhisyuukei.data4 + disp

                            disp = goukeishokamoku(kamokuno).shouhigaku
                            .hyoujinum(190, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                            shouhisyuukei.data5 = shouhisyuukei.data5 + disp
                    End Select
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Prints the column sums gathered by suutiprn on the next row, at the same x positions as the
    ''' account rows. It reads only prngyou and shouhisyuukei and advances prngyou by one.
    ''' </summary>
    Private Sub goukeiprn(ByVal pflag As Integer, ByVal row As Single, ByVal lm As Single, ByVal tm As Single, ByVal sfont As Font, ByVal sdrawformat As Drawing.StringFormat, ByVal spen As Drawing.Pen, ByVal sbrush As Drawing.SolidBrush, ByVal g As Graphics)
        Dim h1 As String = ""
        Dim h2 As String = ""
        Dim disp As Long
        With CsmDocument1
            prngyou += 1
            h1 = "合　計"
            .hyoujitext(18, 34 + prngyou * 10, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
            disp = shouhisyuukei.data1
            .hyoujinum(75, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
            disp = shouhisyuukei.data2
            .hyoujinum(100, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
            disp = shouhisyuukei.data3
            .hyoujinum(130, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
            disp = shouhisyuukei.data4
            .hyoujinum(160, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
            disp = shouhisyuukei.data5
            .hyoujinum(190, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
        End With
    End Sub
    ''' <summary>
    ''' Runs once per page; kamokuno, prngyou, flag and prnsiwa.prnsentaku carry the position
    ''' between calls. Section 1 prints the totals that BeginPrint built. On the page where section
    ''' 1 ends, it builds the section 2 totals and prints section 2 on that same page. Each section
    ''' moves to a new page when prngyou reaches 23 before account 216, and its column sums carry
    ''' across pages.
    ''' </summary>
    Private Sub CsmDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles CsmDocument1.PrintPage
        Dim g As Graphics = e.Graphics
        '変数の設定
        Dim rit As Double
        Dim fontsize As Integer
        Dim fontstyle As Integer
        Dim fontcolor As Integer
        Dim sdrawformat As New StringFormat
        Dim sfont As Font
        Dim sdrawpen As Drawing.Pen
        Dim sdrawbrush As System.Drawing.SolidBrush
        Dim linepoint As Single = 0.25
        Dim lm, tm As Single
        Dim disp As Long
        ' A new pen, brush, font and format are made on every call and disposed before each
        ' return.
        sdrawpen = New Pen(Color.Black, linepoint)
        sdrawbrush = New System.Drawing.SolidBrush(Color.Green)
        fontsize = 10
        sfont = New Font("ＭＳ Ｐ明朝", fontsize, System.Drawing.FontStyle.Regular)
        fontstyle = 0
        fontcolor = 0
        Dim i As Integer
        i = 0

        '    印刷開始
        CsmDocument1.kihonsettei(lm, tm, g)
        CsmDocument1.setfont(sfont, fontsize, fontstyle, fontcolor, i)
        Dim h1 As String = ""
        Dim h2 As String = ""
        Dim ituki As Integer = prnmoto.tuki1
        '消費税率(現在セットなし)
        Select Case sentakuno
            Case 1
                rit = 108
            Case 2
                rit = 108
            Case 3
                rit = 110
            Case 4
                rit = 0
            Case 5
                rit = 108
            Case 6
                rit = 110
        End Select
        With CsmDocument1
            .setfont(sfont, 10, 0, 0, 0)
            .setsuumoji(1, sdrawformat)

            '1頁目
            If prnsiwa.prnsentaku = 1 Then

                ' Runs on every section 1 page. shouhyouiti keeps the first row of this page's
                ' listing, which wakuprn(2) uses for the headings.
                prngyou += 1  '仮払消費額の頭の改行
                shouhyouiti = prngyou
                ' kamokuno is 0 only on the first page of the section, so the sums and flag reset
                ' there and carry over on later pages.
                If kamokuno = 0 Then
                    prnsiwa.shouhisyuukei.data1 = 0
                    prnsiwa.shouhisyuukei.data2 = 0
                    prnsiwa.shouhisyuukei.data3 = 0
                    prnsiwa.shouhisyuukei.data4 = 0
                    prnsiwa.shouhisyuukei.data5 = 0
                    flag = 0
                End If
                '仮払
                Do
                    ' The counter is advanced before printing, so accounts 1 to 216 are visited
                    ' and a new page resumes at the account after the last one tried.
                    kamokuno += 1
                    suutiprn(1, 1, lm, tm, sfont, sdrawformat, sdrawpen, sdrawbrush, g)
                    ' Row 23 is the last row of a page. Reaching it before account 216 draws the
                    ' title and headings, sets prngyou to 1 and asks for another page.
                    If kamokuno < 216 And prngyou = 23 Then
                        Call wakuprn(1, 0, lm, tm, sfont, sdrawformat, sdrawpen, sdrawbrush, g)
                        If prngyou >= 2 Then
                            Call wakuprn(2, 0, lm, tm, sfont, sdrawformat, sdrawpen, sdrawbrush, g)
                        End If
                        prngyou = 1
                        e.HasMorePages = True
                        Exit Do
                    Else
                        ' When the page is not full, the title and headings are drawn after each
                        ' account, at the same positions.
                        Call wakuprn(1, 0, lm, tm, sfont, sdrawformat, sdrawpen, sdrawbrush, g)
                        If prngyou >= 1 Then
                            Call wakuprn(2, 0, lm, tm, sfont, sdrawformat, sdrawpen, sdrawbrush, g)
                        End If
                        ' Label5 on the form shows the row reached.
                        Label5.Text = Str(prngyou)
                        e.HasMorePages = False
                    End If
                    If kamokuno = 216 Then
                        Exit Do
                    End If
                Loop
                ' A full page ends this call; the next call continues section 1 at the next account.
                If e.HasMorePages Then
                    ' This early return skips the Dispose calls at the end of the method, so it
                    ' disposes here.
                    sdrawformat.Dispose()
                    sfont.Dispose()
                    sdrawpen.Dispose()
                    sdrawbrush.Dispose()
                    Exit Sub
                End If
                If kamokuno = 216 Then
                    kamokuno = 0
                End If
                ' A zero sum in the slot-amount column prints the no-entries message one row below
                ' the last row.
                If prnsiwa.shouhisyuukei.data3 = 0 Then
                    h1 = "売上税額・・該当なし"
                    .hyoujitext(100, 34 + (prngyou + 1) * 10, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
                End If
                ' flag is 1 only when suutiprn printed a row in this section, so the total row
                ' appears only then.
                If flag = 1 Then
                    Call goukeiprn(1, prngyou, lm, tm, sfont, sdrawformat, sdrawpen, sdrawbrush, g)
                    ' The section 1 tax total is kept in sasihikisyouhizei for the subtraction at
                    ' the end of section 2.
                    prnsiwa.sasihikisyouhizei = prnsiwa.shouhisyuukei.data5
                End If
                '   合計値を０に
                For J As Integer = 1 To 216
                    prnsiwa.goukeishokamoku(J).kakunin = 0
                    prnsiwa.goukeishokamoku(J).toutal = 0
                    prnsiwa.goukeishokamoku(J).shodata1 = 0
                    prnsiwa.goukeishokamoku(J).shodata2 = 0
                    prnsiwa.goukeishokamoku(J).shodata3 = 0
                    prnsiwa.goukeishokamoku(J).shouhigaku = 0
                    prnsiwa.goukeishokamoku(J).zeinukikingaku = 0
                Next
                prnsiwa.shouhisyuukei.data1 = 0
                prnsiwa.shouhisyuukei.data2 = 0
                prnsiwa.shouhisyuukei.data3 = 0
                prnsiwa.shouhisyuukei.data4 = 0
                prnsiwa.shouhisyuukei.data5 = 0

                ' From here on, this call and every later one are in section 2, starting again at
                ' account 1.
                prnsiwa.prnsentaku = 2
                prndatano = 0
                insatuban = 0
                kamokuno = 0

                ' Leaves a two-row gap after section 1 before section 2 starts.
                prngyou += 2  '仮払消費額の頭の改行
                shouhyouiti = prngyou

                ' Section 2 totals are built from tuki1 with pflag 2. Unlike section 1, they are
                ' built inside PrintPage, once, on the page where section 1 ends.
                Do
                    dummytuki1 = ituki
                    Call shouhidatakeisan(2, dummytuki1)
                    ' 仮払・仮受集計　("仮払=1,仮受=2）
                    Call syuukei(2)
                    ' Adds syuukei's month results into the range totals, the part that
                    ' shouhidatakeisan does not carry.
                    For J1 As Integer = 1 To 216
                        prnsiwa.goukeishokamoku(J1).shouhigaku = prnsiwa.goukeishokamoku(J1).shouhigaku + prnsiwa.shokamoku(J1).shouhigaku
                        prnsiwa.goukeishokamoku(J1).zeinukikingaku = prnsiwa.goukeishokamoku(J1).zeinukikingaku + prnsiwa.shokamoku(J1).zeinukikingaku
                    Next
                    ' Months run from tuki1 to tuki2 in fiscal order: after the closing month
                    ' (digits 3 and 4 of kimatuhi) comes 13, and after 12 comes 1. The loop exits
                    ' when ituki equals tuki2 or reaches 13. Case order matters. tuki2 is tested first, so
                    ' a range ending at the closing month stops there. The closing-month test
                    ' comes before 12, so a closing month of 12 goes on to 13. E.g. tuki1 10,
                    ' tuki2 13 and closing month 3 visit 10, 11, 12, 1, 2, 3, 13.
                    Select Case ituki
                        Case prnmoto.tuki2, 13
                            Exit Do
                        Case Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                            ituki = 13
                        Case 12
                            ituki = 1
                        Case Else
                            ituki = ituki + 1
                    End Select
                Loop
                '     仮受消費額
                prnsiwa.shouhisyuukei.data1 = 0
                prnsiwa.shouhisyuukei.data2 = 0
                prnsiwa.shouhisyuukei.data3 = 0
                prnsiwa.shouhisyuukei.data4 = 0
                prnsiwa.shouhisyuukei.data5 = 0
                flag = 0

            End If
            '売上税
            If prnsiwa.prnsentaku = 2 Then

                ' Runs on every section 2 page, including the one where section 1 ended.
                prngyou += 1  '仮受消費額の頭の改行
                shouhyouiti = prngyou
                ' Stops after account 216 or on a full page. Here flag = 1 marks the end of the
                ' list, not that a row was printed.
                Do
                    kamokuno += 1
                    suutiprn(2, 1, lm, tm, sfont, sdrawformat, sdrawpen, sdrawbrush, g)
                    If kamokuno = 216 Then
                        flag = 1
                        Exit Do
                    ElseIf kamokuno < 216 And prngyou = 23 Then
                        Exit Do
                    End If
                Loop
                ' On a full page, headings are drawn only if at least one row follows shouhyouiti;
                ' the next call resumes at the following account.
                If kamokuno < 216 And prngyou = 23 Then
                    If prngyou >= (shouhyouiti + 1) Then
                        Call wakuprn(2, 0, lm, tm, sfont, sdrawformat, sdrawpen, sdrawbrush, g)
                    End If
                    prngyou = 1
                    e.HasMorePages = True
                Else
                    ' The result is section 1's tax total minus section 2's, e.g. 8000 - 3000 =
                    ' 5000.
                    prnsiwa.sasihikisyouhizei = prnsiwa.sasihikisyouhizei - prnsiwa.shouhisyuukei.data5
                    If flag = 1 Then
                        Call wakuprn(2, 0, lm, tm, sfont, sdrawformat, sdrawpen, sdrawbrush, g)
                    End If
                    ' data4 is a Long used as a Boolean, so the total row prints when the
                    ' difference or the tax-exclusive sum is nonzero.
                    If prnsiwa.sasihikisyouhizei <> 0 Or prnsiwa.shouhisyuukei.data4 Then
                        Call goukeiprn(1, prngyou, lm, tm, sfont, sdrawformat, sdrawpen, sdrawbrush, g)
                    End If
                    If prnsiwa.shouhisyuukei.data3 = 0 Then
                        h1 = "仕入税額・・該当なし"
                        .hyoujitext(100, 34 + (prngyou + 1) * 10, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
                    End If

                    ' The difference row goes two rows lower and is left out when it is 0.
                    If prnsiwa.sasihikisyouhizei <> 0 Then
                        '  受信消費税等・・
                        prngyou += 2
                        h1 = "差引消費税額"
                        .hyoujitext(100, 34 + prngyou * 10, h1, 1, lm, tm, sfont, sdrawformat, 0, g)
                        disp = prnsiwa.sasihikisyouhizei
                        .hyoujinum(190, 34 + prngyou * 10, disp, 1, 12, lm, tm, sfont, sdrawformat, 0, g)
                    End If
                    e.HasMorePages = False
                End If
            End If

        End With
        ' Disposed on every return except the early one in section 1, which disposes its own.
        sdrawformat.Dispose()
        sfont.Dispose()
        sdrawpen.Dispose()
        sdrawbrush.Dispose()
    End Sub

    ''' <summary>
    ''' Stores the typed month in prnmoto.tuki1 or tuki2, picking the target from the digit in the
    ''' control's name. Only 1 to 13 is accepted; anything else leaves the previous month in place.
    ''' </summary>
    Private Sub tukinyu1_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles tukinyu1.LostFocus, tukinyu2.LostFocus
        Dim fcus As TextBox = CType(sender, TextBox)
        Dim fcusname As String = Trim(fcus.Name.Replace("tukinyu", ""))

        If Val(fcus.Text) >= 1 And Val(fcus.Text) <= 13 Then

            Select Case Val(fcusname)
                Case 1
                    prnmoto.tuki1 = Val(fcus.Text)
                    ' While the end month is still 0, it is set to the start month so a single
                    ' month prints; e.g. typing 4 gives tuki1 = tuki2 = 4.
                    If Val(tukinyu2.Value) = 0 Then
                        tukinyu2.Text = prnmoto.tuki1
                        prnmoto.tuki2 = prnmoto.tuki1
                    End If
                Case 2
                    prnmoto.tuki2 = Val(fcus.Text)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Builds the section-1 totals for the whole month range at the start of every print and
    ''' preview (the preview's own print button lays the pages out again). It also resets the page
    ''' state so PrintPage starts at section 1, account 1, row 0.
    ''' </summary>
    Private Sub CsmDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles CsmDocument1.BeginPrint
        ' PrintPage begins in section 1.
        prnsiwa.prnsentaku = 1

        ' shouhidatakeisan adds into these totals, so they must be cleared before the month loop.
        For jj As Integer = 1 To 216
            prnsiwa.goukeishokamoku(jj).kakunin = 0
            prnsiwa.goukeishokamoku(jj).toutal = 0
            prnsiwa.goukeishokamoku(jj).shodata1 = 0
            prnsiwa.goukeishokamoku(jj).shodata2 = 0
            prnsiwa.goukeishokamoku(jj).shodata3 = 0
            prnsiwa.goukeishokamoku(jj).shouhigaku = 0
            prnsiwa.goukeishokamoku(jj).zeinukikingaku = 0
        Next
        prnsiwa.shouhisyuukei.data1 = 0
        prnsiwa.shouhisyuukei.data2 = 0
        prnsiwa.shouhisyuukei.data3 = 0
        prnsiwa.shouhisyuukei.data4 = 0
        prnsiwa.shouhisyuukei.data5 = 0
        Dim ituki As Integer
        ituki = prnmoto.tuki1
        ' The difference, row counter, page number and shoprnflag start fresh for each print run.
        prnsiwa.sasihikisyouhizei = 0
        prngyou = 0
        pageno = 1
        shoprnflag = 0
        ' Walks the months from tuki1 in fiscal order, as the section 2 loop in PrintPage does,
        ' building the section 1 totals month by month.
        Do
            dummytuki1 = ituki

            ' 金額集計
            Call shouhidatakeisan(1, dummytuki1)
            ' 仮払・仮受集計　("仮払=1,仮受=2）
            Call syuukei(1)
            ' Carries syuukei's per-month split into the range totals, so taxes are split month by
            ' month and then summed.
            For J1 As Integer = 1 To 216
                prnsiwa.goukeishokamoku(J1).shouhigaku = prnsiwa.goukeishokamoku(J1).shouhigaku + prnsiwa.shokamoku(J1).shouhigaku
                prnsiwa.goukeishokamoku(J1).zeinukikingaku = prnsiwa.goukeishokamoku(J1).zeinukikingaku + prnsiwa.shokamoku(J1).zeinukikingaku
            Next
            Select Case ituki
                Case prnmoto.tuki2, 13
                    Exit Do
                Case Val(Trim(Mid(kaidata.kimatuhi, 3, 2)))
                    ituki = 13
                Case 12
                    ituki = 1
                Case Else
                    ituki = ituki + 1
            End Select
        Loop

        prndatano = 0

        ' kamokuno 0 tells PrintPage that the first page of section 1 comes next, so it resets the
        ' column sums and flag.
        kamokuno = 0
    End Sub

    ''' <summary>
    ''' Prints in portrait on the printer chosen in the dialog. A fresh PrinterSettings each time
    ''' opens the dialog on the default printer, and only the printer name and copy count are copied
    ''' to the document.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        CsmDocument1.DefaultPageSettings.Landscape = False
        PrintDialog1.PrinterSettings = New System.Drawing.Printing.PrinterSettings()

        Dim dlgresult As DialogResult = PrintDialog1.ShowDialog()
        If (dlgresult = DialogResult.OK) Then
            CsmDocument1.PrinterSettings.PrinterName = PrintDialog1.PrinterSettings.PrinterName
            CsmDocument1.PrinterSettings.Copies = PrintDialog1.PrinterSettings.Copies
            ' Print raises BeginPrint, which builds the section 1 totals, then PrintPage once per
            ' page.
            CsmDocument1.Print()

        End If
    End Sub

    ''' <summary>
    ''' Hides this form instead of closing it, so its fields keep their values while frmsiwakeprn is
    ''' shown.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.Visible = False
        frmsiwakeprn.Show()
    End Sub


    ''' <summary>
    ''' The preview dialog runs PrintPage itself; BeginPrint sets the state up before it does.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Portrait, as for Button7.
        CsmDocument1.DefaultPageSettings.Landscape = False
        PrintPreviewDialog1.Document = CsmDocument1

        PrintPreviewDialog1.ShowDialog()

    End Sub

End Class
