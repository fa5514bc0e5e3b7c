' Runs a journal-entry form that shows a 15-line pick list and handles the debit account and
' tax-class boxes on six entry rows. hyousentaku picks one of five sources and moves a shared page
' offset in DataTeigi. It writes 15 display entries into DataTeigi.dummyhyouji, and hyoujikoumoku
' copies them onto the labels. The Load handler allows only one running instance and sizes the
' form. It then runs a fixed sequence of Snyusen and kzankeisan calls and sets the starting
' offsets that hyousentaku later reads. The focus and key handlers find the row number from each
' control's name and redraw the list. They keep the chosen account in DataTeigi.senkarikamoku and
' move the cursor along the row.
Partial Public Class frmsuitou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies display slots 1 to 15 of DataTeigi.dummyhyouji onto lblkamoku1 to lblkamoku15 in
    ''' order. A slot whose iro is 1 is drawn blue, and any other value is drawn red. Every branch
    ''' of hyousentaku calls this last, so the labels always show the slots that branch has just
    ''' filled. hyousentaku only blanks the text of slots past the end of a source, so those slots
    ''' keep the colour from an earlier fill.
    ''' </summary>
    Public Sub hyoujikoumoku()
        Dim a As Integer
        ' The slots are 1-based, so dummyhyouji must hold indexes 1 to 15; index 0 is never read
        ' here.
        For a = 1 To 15
            Select Case a
                Case 1
                    lblkamoku1.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku1.ForeColor = Color.Blue
                    Else
                        lblkamoku1.ForeColor = Color.Red
                    End If
                Case 2
                    lblkamoku2.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku2.ForeColor = Color.Blue
                    Else
                        lblkamoku2.ForeColor = Color.Red
                    End If
                Case 3
                    lblkamoku3.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku3.ForeColor = Color.Blue
                    Else
                        lblkamoku3.ForeColor = Color.Red
                    End If
                Case 4
                    lblkamoku4.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku4.ForeColor = Color.Blue
                    Else
                        lblkamoku4.ForeColor = Color.Red
                    End If
                Case 5
                    lblkamoku5.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku5.ForeColor = Color.Blue
                    Else
                        lblkamoku5.ForeColor = Color.Red
                    End If
                Case 6
                    lblkamoku6.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku6.ForeColor = Color.Blue
                    Else
                        lblkamoku6.ForeColor = Color.Red
                    End If
                Case 7
                    lblkamoku7.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku7.ForeColor = Color.Blue
                    Else
                        lblkamoku7.ForeColor = Color.Red
                    End If
                Case 8
                    lblkamoku8.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku8.ForeColor = Color.Blue
                    Else
                        lblkamoku8.ForeColor = Color.Red
                    End If
                Case 9
                    lblkamoku9.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku9.ForeColor = Color.Blue
                    Else
                        lblkamoku9.ForeColor = Color.Red
                    End If
                Case 10
                    lblkamoku10.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku10.ForeColor = Color.Blue
                    Else
                        lblkamoku10.ForeColor = Color.Red
                    End If
                Case 11
                    lblkamoku11.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku11.ForeColor = Color.Blue
                    Else
                        lblkamoku11.ForeColor = Color.Red
                    End If
                Case 12
                    lblkamoku12.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku12.ForeColor = Color.Blue
                    Else
                        lblkamoku12.ForeColor = Color.Red
                    End If
                Case 13
                    lblkamoku13.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku13.ForeColor = Color.Blue
                    Else
                        lblkamoku13.ForeColor = Color.Red
                    End If
                Case 14
                    lblkamoku14.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku14.ForeColor = Color.Blue
                    Else
                        lblkamoku14.ForeColor = Color.Red
                    End If
                Case 15
                    lblkamoku15.Text = DataTeigi.dummyhyouji(a).mei
                    If DataTeigi.dummyhyouji(a).iro = 1 Then
                        lblkamoku15.ForeColor = Color.Blue
                    Else
                        lblkamoku15.ForeColor = Color.Red
                    End If
            End Select
        Next a
    End Sub

    ''' <summary>
    ''' a selects the source: 0, 1 and 2 are zero-based lists, and 3 and 4 are one-based lists. b is
    ''' the key code: 34 (Keys.PageDown) moves forward 15 entries and 33 (Keys.PageUp) moves back
    ''' 15. Any other b, normally 0, just redraws the current page. If a is outside 0 to 4, nothing
    ''' is changed.
    ''' </summary>
    Public Sub hyousentaku(a As Integer, b As Integer)
        Dim hojomei As String
        Dim i As Integer

        Select Case a
            Case 0
                lblhyoudai.Text = "補　助"
                lblkirikae.Text = ""
                Select Case b
                    Case 34
                        ' hojono is a zero-based offset, so slot i shows record hojono + i. With
                        ' hojomax 40, PageDown goes 0 to 15 to 30, and from 30 it beeps because 45
                        ' is not less than 40. With hojomax exactly 30, PageDown from 15 beeps,
                        ' because records 16 to 30 are already on that page.
                        If DataTeigi.hojono + 15 < DataTeigi.hojomax Then
                            DataTeigi.hojono = DataTeigi.hojono + 15
                        Else
                            Beep()
                        End If
                    Case 33
                        ' PageUp stops at offset 0. A smaller step than 15 is never taken, so a
                        ' page that starts below 15 cannot move back.
                        If DataTeigi.hojono - 15 >= 0 Then
                            DataTeigi.hojono = DataTeigi.hojono - 15
                        Else
                            Beep()
                        End If
                End Select
                i = 1
                Do While i <= 15
                    ' Slots past the last record get ten spaces. At hojono 30 with hojomax 40,
                    ' slots 1 to 10 show records 31 to 40 and slots 11 to 15 are blanked.
                    If DataTeigi.hojono + i > DataTeigi.hojomax Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        ' Only the first 10 characters of the name are shown.
                        hojomei = Mid(DataTeigi.hyouhojo(DataTeigi.hojono + i).mei, 1, 10)
                        DataTeigi.dummyhyouji(i).iro = 1
                        ' Str puts a leading space before a non-negative number, so record 16
                        ' shows as " 16(" followed by its senkana value, then "):" and the cut
                        ' name.
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.hojono + i) & _
                                                       "(" & _
                                                       DataTeigi.hyouhojo(DataTeigi.hojono + i).senkana & _
                                                       "):" & hojomei
                    End If
                    i = i + 1
                Loop
                hyoujikoumoku()
            Case 1
                lblhyoudai.Text = "相手先"
                lblkirikae.Text = ("F.1=登録/F.9=切替")
                Select Case b
                    Case 34
                        ' Same zero-based paging rule as the list above, applied to aitesakino and
                        ' aitesakimax.
                        If DataTeigi.aitesakino + 15 < DataTeigi.aitesakimax Then
                            DataTeigi.aitesakino = DataTeigi.aitesakino + 15
                        Else
                            Beep()
                        End If
                    Case 33
                        If DataTeigi.aitesakino - 15 >= 0 Then
                            DataTeigi.aitesakino = DataTeigi.aitesakino - 15
                        Else
                            Beep()
                        End If
                End Select
                i = 1
                Do While i <= 15
                    If DataTeigi.aitesakino + i > DataTeigi.aitesakimax Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        ' Reads one record per slot. The fields shown are taken from
                        ' DataTeigi.dummyaitesaki straight after this call, so the call must come
                        ' first for each slot.
                        Snyusen.aitesakinyusen(3, DataTeigi.aitesakino + i, 0)
                        hojomei = Mid(DataTeigi.dummyaitesaki.mei, 1, 10)
                        DataTeigi.dummyhyouji(i).iro = 1
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.aitesakino + i) & _
                                                       "(" & _
                                                       DataTeigi.dummyaitesaki.senkana & _
                                                       "):" & hojomei
                    End If
                    i = i + 1
                Loop
                hyoujikoumoku()
            Case 2
                lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = ("F.1=登録/F.9=切替")
                Select Case b
                    Case 34
                        ' Same zero-based paging rule, applied to tekiyouno and tekiyoumax.
                        If DataTeigi.tekiyouno + 15 < DataTeigi.tekiyoumax Then
                            DataTeigi.tekiyouno = DataTeigi.tekiyouno + 15
                        Else
                            Beep()
                        End If
                    Case 33
                        If DataTeigi.tekiyouno - 15 >= 0 Then
                            DataTeigi.tekiyouno = DataTeigi.tekiyouno - 15
                        Else
                            Beep()
                        End If
                End Select
                i = 1
                Do While i <= 15
                    If DataTeigi.tekiyouno + i > DataTeigi.tekiyoumax Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        ' As above, DataTeigi.DescriptionBuffer is read right after this call, so
                        ' each slot needs its own call before its text is built.
                        Snyusen.tekiyounyusen(3, DataTeigi.tekiyouno + i, 0)
                        hojomei = Mid(DataTeigi.DescriptionBuffer.mei, 1, 10)
                        DataTeigi.dummyhyouji(i).iro = 1
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.tekiyouno + i) & _
                                                       "(" & _
                                                       DataTeigi.DescriptionBuffer.senkana & _
                                                       "):" & hojomei
                    End If
                    i = i + 1
                Loop
                hyoujikoumoku()
            Case 3
                lblhyoudai.Text = "勘定科目"
                lblkirikae.Text = ("F.9=切替")
                Select Case b
                    Case 34
                        ' kamokuno is one-based, so slot i shows hyoukamoku(kamokuno + i - 1), and
                        ' the forward test uses <= instead of <. With kamokumax 40, PageDown goes
                        ' 1 to 16 to 31, and from 31 it beeps because 46 is greater than 40.
                        If DataTeigi.kamokuno + 15 <= DataTeigi.kamokumax Then
                            DataTeigi.kamokuno = DataTeigi.kamokuno + 15
                        Else
                            Beep()
                        End If
                    Case 33
                        ' The page cannot start below entry 1, so PageUp from any start under 16
                        ' beeps.
                        If DataTeigi.kamokuno - 15 >= 1 Then
                            DataTeigi.kamokuno = DataTeigi.kamokuno - 15
                        Else
                            Beep()
                        End If
                End Select
                i = 1
                Do While i <= 15
                    ' At kamokuno 31 with kamokumax 40, slots 1 to 10 show entries 31 to 40 and
                    ' slots 11 to 15 are blanked.
                    If DataTeigi.kamokuno + i - 1 > DataTeigi.kamokumax Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        ' This is the only source that sets colour per entry. An entry whose
                        ' kakunin is 1 is drawn blue, and every other entry gets iro 0 and is
                        ' drawn red.
                        If DataTeigi.hyoukamoku(DataTeigi.kamokuno + i - 1).kakunin = 1 Then
                            DataTeigi.dummyhyouji(i).iro = 1
                        Else
                            DataTeigi.dummyhyouji(i).iro = 0
                        End If
                        hojomei = DataTeigi.hyoukamoku(DataTeigi.kamokuno + i - 1).hyoukamomei
                        ' Unlike the other sources, the name is not cut to 10 characters here. The
                        ' number shown is the entry's kamokucode, not its position in the list.
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.hyoukamoku(DataTeigi.kamokuno + i - 1).kamokucode) & ":" & hojomei
                    End If
                    i = i + 1
                Loop
                hyoujikoumoku()
            Case 4
                lblhyoudai.Text = "消費税区分"
                lblkirikae.Text = ""
                Select Case b
                    Case 34
                        ' The tax-class table has a fixed 35 entries, so the page start can only
                        ' be 1, 16 or 31. From 31, PageDown beeps because 46 is greater than 35.
                        If DataTeigi.shouhino + 15 <= 35 Then
                            DataTeigi.shouhino = DataTeigi.shouhino + 15
                        Else
                            Beep()
                        End If
                    Case 33
                        If DataTeigi.shouhino - 15 >= 1 Then
                            DataTeigi.shouhino = DataTeigi.shouhino - 15
                        Else
                            Beep()
                        End If
                End Select
                i = 1
                Do While i <= 15
                    ' At page start 31, slots 1 to 5 show entries 31 to 35 and slots 6 to 15 are
                    ' blanked.
                    If DataTeigi.shouhino + i - 1 > 35 Then
                        DataTeigi.dummyhyouji(i).mei = Space(10)
                    Else
                        hojomei = DataTeigi.shouhizeikubun(DataTeigi.shouhino + i - 1).shouhimei
                        DataTeigi.dummyhyouji(i).iro = 1
                        ' The list shows the shouhimei field beside each class's own shouhino, not
                        ' its position in the table.
                        DataTeigi.dummyhyouji(i).mei = Str(DataTeigi.shouhizeikubun(DataTeigi.shouhino + i - 1).shouhino) & ":" & hojomei
                    End If
                    i = i + 1
                Loop
                hyoujikoumoku()
        End Select
    End Sub

    ''' <summary>
    ''' Runs the whole startup once. The calls after the size setup depend on each other's order, so
    ''' new loading steps must be placed with care.
    ''' </summary>
    Private Sub frmsuitou_Load1(sender As Object, e As EventArgs) Handles MyBase.Load
        ' GetProcessesByName includes this process, so UBound above 0 means at least two processes
        ' share the name. In that case this one closes and the program ends.
        Dim processName As String = Process.GetCurrentProcess.ProcessName
        Dim processes() As Process
        processes = Process.GetProcessesByName(processName)
        '複数起動チェック
        If UBound(processes) > 0 Then
            Me.Close()
            Me.Dispose()
            End
        End If
        '画面の初期設定
        Dim myClientSize As System.Drawing.Size
        ' The client size is read before maximizing and again after it. Both sizes, with a
        ' trailing 0, are passed to DataTeigi.kakudai.
        myClientSize = Me.ClientSize
        DataTeigi.maeheight = myClientSize.Height
        DataTeigi.maewidth = myClientSize.Width
        WindowState = FormWindowState.Maximized
        Dim gamenClientSize As System.Drawing.Size
        gamenClientSize = Me.ClientSize
        DataTeigi.goheight = gamenClientSize.Height
        DataTeigi.gowidth = gamenClientSize.Width
        Me.Height = DataTeigi.goheight
        Me.Width = DataTeigi.gowidth
        DataTeigi.kakudai(Me, DataTeigi.maewidth, DataTeigi.maeheight, DataTeigi.gowidth, DataTeigi.goheight, 0)
        '選択ドライブのフォルダーをチェックする
        DataTeigi.drvkakunin()
        '会社マスター･共通データ読込
        Snyusen.datanyusen(4, 0)
        ' Reads a field of DataTeigi.kaidata that datanyusen(4, 0) has just loaded, so this line
        ' must stay after that call.
        Label16.Text = DataTeigi.kaidata.maxsuisiwake
        '１行目の科目マスター読込
        DataTeigi.kamokuflag = 1
        ' Starts the account list at entry 1, which is the lowest value hyousentaku's one-based
        ' account paging allows.
        DataTeigi.kamokuno = 1
        ' The balance steps come in pairs. The debit-side read and the journal copy both run
        ' before each kzankeisan rebuild: first for accounts, then for sub-accounts.
        Snyusen.kamokunyusen(2, 0, 0)
        '科目名を１行目に
        Snyusen.kamokunyusen(1, 0, 0)
        '補助マスターの1行目読込
        Snyusen.hojonyusen(0, 0, 0)
        '借方科目残高
        Snyusen.kamokunyusen(31, 0, 0)
        '仕訳データを科目残高用に移す
        Snyusen.siwakenyusen(31, 0)
        '仕訳データより科目残高を作成する
        kzankeisan.kamokuzankousin()
        '借方補助残高
        Snyusen.hojonyusen(31, 0, 0)
        '仕訳データを補助残高用に移す
        Snyusen.siwakenyusen(54, 0)
        '仕訳データより補助科目残高を作成する
        kzankeisan.hojozankousin()
        '処理区分１行目読込
        DataTeigi.shouhino = 1
        DataTeigi.aitesakino = 0
        DataTeigi.tekiyouno = 0
        '摘要マスター読込
        Snyusen.datanyusen(5, 0)
        'ヘルプ用
        DataTeigi.hyoujiflag = 1
        ' Both flags are set to 1 after the master data has loaded.
        DataTeigi.denhyoujiflag = 1
        '仮受払振替の科目変更ファイル
        dataokikae(0, 0)
        '事業年度
        Dim wkhi, kaisihi, kimatuhi, jigyonendo As String
        ' kaisihi and kimatuhi are numbers. Str adds a leading space before a non-negative number,
        ' and Trim removes it before the text goes to DataTeigi.gennentukihi.
        wkhi = Trim(Str(DataTeigi.kaidata.kaisihi))
        kaisihi = DataTeigi.gennentukihi(wkhi)
        wkhi = Trim(Str(DataTeigi.kaidata.kimatuhi))
        kimatuhi = DataTeigi.gennentukihi(wkhi)
        ' When kata is 3 the title uses the daihyousha field; any other value uses the shogo
        ' field.
        If DataTeigi.kata = 3 Then
            jigyonendo = "・・・ 【個人名：　" & Trim(DataTeigi.kaidata.daihyousha) & " 】（事業年度：　" & kaisihi & "～" & kimatuhi & "）"
        Else
            jigyonendo = "・・・ 【会社名：　" & Trim(DataTeigi.kaidata.shogo) & " 】（事業年度：　" & kaisihi & "～" & kimatuhi & "）"
        End If
        ' Appends to the caption already set on the form, so the designer's title stays in front.
        Me.Text = Me.Text & jigyonendo
        ' The three name labels start empty until a row fills them in.
        suikamomei.Text = ""
        suishouhimei.Text = ""
        suihojomei.Text = ""
        '1:当月、0:翌年度
        DataTeigi.suitoutuki = 0
        '初期フォーカス
        tukinyu.Focus()
    End Sub

    ''' <summary>
    ''' Shared by all six debit account boxes. The row number comes from the control name:
    ''' "karikamoku4" becomes "4" and then 4 through Val, so renaming a box breaks the row lookup.
    ''' </summary>
    Private Sub karikamoku1_GotFocus1(sender As Object, e As EventArgs) Handles karikamoku6.GotFocus, karikamoku5.GotFocus, karikamoku4.GotFocus, karikamoku3.GotFocus, karikamoku2.GotFocus, karikamoku1.GotFocus
        Dim textName As TextBox = sender
        Dim kensaku As String = Trim(textName.Name.Replace("karikamoku", ""))
        Dim kensakumoji As String = ""
        rangaihelp(1, 2, Val(kensaku))
        kamokuhyou.Visible = True
        ' Only 0 and 1 change the label text; any other flag value leaves it as it was.
        Select Case DataTeigi.kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        ' b is 0, so the list is redrawn at the current kamokuno without paging, and the page from
        ' the last row stays in place.
        hyousentaku(3, 0)
        ' genzaidatano records which row has focus before okikaekamoku is called.
        DataTeigi.genzaidatano = Val(kensaku)
        okikaekamoku(1, 0, Val(kensaku))
    End Sub

    ''' <summary>
    ''' Shared by all six account boxes, with the row found from the control name as in the focus
    ''' handler.
    ''' </summary>
    Private Sub karikamoku1_KeyDown(sender As Object, e As KeyEventArgs) Handles karikamoku6.KeyDown, karikamoku5.KeyDown, karikamoku4.KeyDown, karikamoku3.KeyDown, karikamoku2.KeyDown, karikamoku1.KeyDown
        Dim textName As TextBox = sender
        Dim kensaku As String = Trim(textName.Name.Replace("karikamoku", ""))
        Dim kazoe As Integer
        Dim kensakumoji As String = ""
        ' Every key is stored, including keys that none of the cases below handle.
        DataTeigi.keykakuninflag = e.KeyCode
        Select Case e.KeyCode
            ' Left moves to the hinyu box on the same row.
            Case Keys.Left
                Select Case Val(kensaku)
                    Case 1
                        hinyu1.Focus()
                    Case 2
                        hinyu2.Focus()
                    Case 3
                        hinyu3.Focus()
                    Case 4
                        hinyu4.Focus()
                    Case 5
                        hinyu5.Focus()
                    Case 6
                        hinyu6.Focus()
                End Select
            ' F9 switches kamokuflag between 0 and 1 and reloads the accounts. It then resets
            ' kamokuno to 1, so the redraw always starts on the first page of the new list.
            Case Keys.F9
                '選択表示・全て表示
                Select Case DataTeigi.kamokuflag
                    Case 0
                        DataTeigi.kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        DataTeigi.kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                '科目読込
                Snyusen.kamokunyusen(1, 0, 0)
                '１行目から
                DataTeigi.kamokuno = 1
                '科目名表示
                hyousentaku(3, 0)
            ' The key code is passed unchanged. Keys.PageDown is 34 and Keys.PageUp is 33, which
            ' are the values hyousentaku pages on.
            Case Keys.PageDown, Keys.PageUp
                hyousentaku(3, e.KeyCode)
            ' On the keypad plus key, rows after the first call okikaekamoku(1, 1, row) first.
            ' Then the typed code is looked up in DataTeigi.kamoku entries 1 to 216.
            Case Keys.Add
                If Val(kensaku) > 1 Then
                    okikaekamoku(1, 1, Val(kensaku))
                End If
                'カーソルがある科目データを退避
                DataTeigi.flag = 0
                For kazoe = 1 To 216
                    Select Case Val(kensaku)
                        Case 1
                            kensakumoji = karikamoku1.Text
                        Case 2
                            kensakumoji = karikamoku2.Text
                        Case 3
                            kensakumoji = karikamoku3.Text
                        Case 4
                            kensakumoji = karikamoku4.Text
                        Case 5
                            kensakumoji = karikamoku5.Text
                        Case 6
                            kensakumoji = karikamoku6.Text
                    End Select
                    ' Only the first entry with a matching kamokucode is used. Text that Val
                    ' cannot read as a number gives 0, so it matches only an entry whose code is
                    ' 0.
                    If Val(kensakumoji) = DataTeigi.kamoku(kazoe).kamokucode Then
                        DataTeigi.senkarikamoku = DataTeigi.kamoku(kazoe)
                        okikaekamoku(1, 2, Val(kensaku))
                        DataTeigi.flag = 1
                        Exit For
                    End If
                Next kazoe
                '退避ができないとき
                If DataTeigi.flag = 0 Then
                    ' When no entry matches, okikaekamoku(1, 9, row) is called instead of mode 2.
                    okikaekamoku(1, 9, Val(kensaku))
                End If
                '借方消費税にカーソルセット
                Select Case Val(kensaku)
                    Case 1
                        karishou1.Focus()
                    Case 2
                        karishou2.Focus()
                    Case 3
                        karishou3.Focus()
                    Case 4
                        karishou4.Focus()
                    Case 5
                        karishou5.Focus()
                    Case 6
                        karishou6.Focus()
                End Select
            ' Enter runs the same 216-entry search. Here the row's text is read once before the
            ' loop instead of on every pass.
            Case Keys.Enter
                Select Case Val(kensaku)
                    Case 1
                        kensakumoji = karikamoku1.Text
                    Case 2
                        kensakumoji = karikamoku2.Text
                    Case 3
                        kensakumoji = karikamoku3.Text
                    Case 4
                        kensakumoji = karikamoku4.Text
                    Case 5
                        kensakumoji = karikamoku5.Text
                    Case 6
                        kensakumoji = karikamoku6.Text
                End Select
                'カーソルがある科目データを退避
                DataTeigi.flag = 0
                For kazoe = 1 To 216
                    ' Typing "512", for example, gives Val 512, which is compared with each
                    ' kamokucode. The matching entry becomes senkarikamoku, which the tax-box
                    ' handlers read next.
                    If Val(kensakumoji) = DataTeigi.kamoku(kazoe).kamokucode Then
                        DataTeigi.senkarikamoku = DataTeigi.kamoku(kazoe)
                        okikaekamoku(1, 2, Val(kensaku))
                        DataTeigi.flag = 1
                        Exit For
                    End If
                Next kazoe
                '退避ができたとき
                If DataTeigi.flag = 1 Then
                    '借方消費税にカーソルセット
                    Select Case Val(kensaku)
                        Case 1
                            karishou1.Focus()
                        Case 2
                            karishou2.Focus()
                        Case 3
                            karishou3.Focus()
                        Case 4
                            karishou4.Focus()
                        Case 5
                            karishou5.Focus()
                        Case 6
                            karishou6.Focus()
                    End Select
                End If
            Case Keys.Escape
                ' Escape sends focus to Button3 from any row.
                Button3.Focus()
        End Select
    End Sub

    Private Sub karikamoku1_LostFocus1(sender As Object, e As EventArgs) Handles karikamoku6.LostFocus, karikamoku5.LostFocus, karikamoku4.LostFocus, karikamoku3.LostFocus, karikamoku2.LostFocus, karikamoku1.LostFocus
        ' Leaving an account box does not hide the pick list. The tax box's GotFocus shows it
        ' again, and only the tax box's LostFocus hides it.
        rangaihelp(9, 0, 0)
    End Sub

    ''' <summary>
    ''' Shared by all six debit tax-class boxes. shouhino is reset to 1 each time, so the tax list
    ''' always opens on its first page.
    ''' </summary>
    Private Sub karishou1_GotFocus1(sender As Object, e As EventArgs) Handles karishou6.GotFocus, karishou5.GotFocus, karishou4.GotFocus, karishou3.GotFocus, karishou2.GotFocus, karishou1.GotFocus
        Dim shouhi As Integer
        Dim textName As TextBox = sender
        Dim kensaku As String = Trim(textName.Name.Replace("karishou", ""))
        Dim senno As String = textName.Text
        rangaihelp(1, 3, Val(kensaku))
        kamokuhyou.Visible = True
        DataTeigi.shouhino = 1
        hyousentaku(4, 0)
        ' An empty box sets kamokuhenmae to 999. The test below then fails unless the chosen
        ' account's code is 999, so the account's default tax class is filled in.
        If senno = "" Then
            DataTeigi.kamokuhenmae = 999
        End If
        ' When kamokuhenmae equals the chosen account's code, the box keeps its current value and
        ' nothing is rewritten. Otherwise, an account whose shouhino is 5 has class 5 passed to
        ' shouhikubunsentaku and written to the row by okikaeshou.
        If DataTeigi.kamokuhenmae = DataTeigi.senkarikamoku.kamokucode Then
            shouhi = Val(senno)
        Else
            shouhi = DataTeigi.senkarikamoku.shouhino
            Snyusen.shouhikubunsentaku(shouhi)
            okikaeshou(1, 1, Val(kensaku))
        End If
        ' genzaidatano is set after the row is redrawn, while the account box sets it before
        ' okikaekamoku.
        DataTeigi.genzaidatano = Val(kensaku)
    End Sub

    ''' <summary>
    ''' Shared by all six tax boxes. Enter and the keypad plus key both confirm the typed class.
    ''' </summary>
    Private Sub karishou1_KeyDown1(sender As Object, e As KeyEventArgs) Handles karishou6.KeyDown, karishou5.KeyDown, karishou4.KeyDown, karishou3.KeyDown, karishou2.KeyDown, karishou1.KeyDown
        Dim shouhi As Integer
        Dim textName As TextBox = sender
        Dim kensaku As String = Trim(textName.Name.Replace("karishou", ""))
        Dim suuji As String = ""
        Select Case e.KeyCode
            ' Left goes back to the account box on the same row.
            Case Keys.Left
                Select Case Val(kensaku)
                    Case 1
                        karikamoku1.Focus()
                    Case 2
                        karikamoku2.Focus()
                    Case 3
                        karikamoku3.Focus()
                    Case 4
                        karikamoku4.Focus()
                    Case 5
                        karikamoku5.Focus()
                    Case 6
                        karikamoku6.Focus()
                End Select
            Case Keys.PageDown, Keys.PageUp
                hyousentaku(4, e.KeyCode)
            Case Keys.Enter, Keys.Add
                Select Case Val(kensaku)
                    Case 1
                        suuji = karishou1.Text
                    Case 2
                        suuji = karishou2.Text
                    Case 3
                        suuji = karishou3.Text
                    Case 4
                        suuji = karishou4.Text
                    Case 5
                        suuji = karishou5.Text
                    Case 6
                        suuji = karishou6.Text
                End Select
                shouhi = Val(suuji)
                ' The range 1 to 35 matches the fixed table size used by hyousentaku case 4. Empty
                ' text gives Val 0, so it falls to the rejection branch.
                If shouhi >= 1 And shouhi <= 35 Then
                    DataTeigi.shouhibangou = shouhi
                    '消費税区分
                    DataTeigi.shouhimei = DataTeigi.shouhizeikubun(shouhi).hyoumei
                    ' The accepted class is copied into senkarikamoku before okikaeshou writes the
                    ' row.
                    DataTeigi.senkarikamoku.shouhino = DataTeigi.shouhibangou
                    DataTeigi.senkarikamoku.shouhimei = DataTeigi.shouhimei
                    okikaeshou(1, 1, Val(kensaku))
                    'フォーカスセット
                    If DataTeigi.senkarikamoku.hojoflag = 1 Then
                        Select Case Val(kensaku)
                            Case 1
                                karihojo1.Focus()
                            Case 2
                                karihojo2.Focus()
                            Case 3
                                karihojo3.Focus()
                            Case 4
                                karihojo4.Focus()
                            Case 5
                                karihojo5.Focus()
                            Case 6
                                karihojo6.Focus()
                        End Select
                    Else
                        okikaehojo(1, 9, Val(kensaku))
                        '補助マスターなし
                        Select Case Val(kensaku)
                            Case 1
                                aitesakiban1.Focus()
                            Case 2
                                aitesakiban2.Focus()
                            Case 3
                                aitesakiban3.Focus()
                            Case 4
                                aitesakiban4.Focus()
                            Case 5
                                aitesakiban5.Focus()
                            Case 6
                                aitesakiban6.Focus()
                        End Select
                    End If
                Else
                    '売上　消費税対象の特別１・２
                    Beep()
                    shouhi = DataTeigi.senkarikamoku.shouhino
                    Select Case DataTeigi.senkarikamoku.kamokuno
                        Case 50 To 57
                            shouhi = 3
                        Case Else
                            shouhi = DataTeigi.senkarikamoku.shouhino
                    End Select
                    Snyusen.shouhikubunsentaku(shouhi)
                    okikaeshou(1, 1, Val(kensaku))
                End If
        End Select
    End Sub

    Private Sub karishou1_LostFocus1(sender As Object, e As EventArgs) Handles karishou6.LostFocus, karishou5.LostFocus, karishou4.LostFocus, karishou3.LostFocus, karishou2.LostFocus, karishou1.LostFocus
        ' Hides the pick list that this box's GotFocus made visible.
        kamokuhyou.Visible = False
    End Sub

End Class
