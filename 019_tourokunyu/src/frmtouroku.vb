''' <summary>
''' Edits account (科目) records and registers or removes auxiliary (補助) entries, with a 15-slot list
''' panel shown beside the input fields. hyousentaku fills the shared array dummyhyouji, slots 1 to
''' 15, from one of five lists and pages through it 15 at a time; hyoujikoumoku then copies those
''' slots to fifteen labels. Input events build up shared state held outside this class: kamokuhenno
''' and dummykamoku for account edits, henhojo and AuxiliaryBuffer for auxiliary edits. The save
''' buttons write that state back into kamoku and call kamokunyusen, hojonyusen and datanyusen. Load
''' must run first, since it loads the data and sets the paging counters the list relies on.
''' </summary>
Public Class frmtouroku

    'サブルーチン：項目表示
    Sub hyoujikoumoku()

        Dim a As Integer
        a = 1
        ' Slot index a picks the label with the same number, so each dummyhyouji slot always lands
        ' on one fixed label; adding a label needs a new Case and a higher loop bound.
        Do
            Select Case a
                Case 1
                    lblkamoku1.Text = dummyhyouji(a).mei
                    ' An iro of 1 shows blue and any other value shows red. Slots that hyousentaku
                    ' blanks with Space(10) keep whatever iro they held before, so a blank slot's
                    ' colour comes from an earlier redraw.
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku1.ForeColor = Color.Blue
                    Else
                        lblkamoku1.ForeColor = Color.Red
                    End If

                Case 2
                    lblkamoku2.Text = dummyhyouji(a).mei
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku2.ForeColor = Color.Blue
                    Else
                        lblkamoku2.ForeColor = Color.Red
                    End If

                Case 3
                    lblkamoku3.Text = dummyhyouji(a).mei
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku3.ForeColor = Color.Blue
                    Else
                        lblkamoku3.ForeColor = Color.Red
                    End If

                Case 4
                    lblkamoku4.Text = dummyhyouji(a).mei
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku4.ForeColor = Color.Blue
                    Else
                        lblkamoku4.ForeColor = Color.Red
                    End If

                Case 5
                    lblkamoku5.Text = dummyhyouji(a).mei
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku5.ForeColor = Color.Blue
                    Else
                        lblkamoku5.ForeColor = Color.Red
                    End If

                Case 6
                    lblkamoku6.Text = dummyhyouji(a).mei
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku6.ForeColor = Color.Blue
                    Else
                        lblkamoku6.ForeColor = Color.Red
                    End If

                Case 7
                    lblkamoku7.Text = dummyhyouji(a).mei
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku7.ForeColor = Color.Blue
                    Else
                        lblkamoku7.ForeColor = Color.Red
                    End If

                Case 8
                    lblkamoku8.Text = dummyhyouji(a).mei
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku8.ForeColor = Color.Blue
                    Else
                        lblkamoku8.ForeColor = Color.Red
                    End If

                Case 9
                    lblkamoku9.Text = dummyhyouji(a).mei
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku9.ForeColor = Color.Blue
                    Else
                        lblkamoku9.ForeColor = Color.Red
                    End If

                Case 10
                    lblkamoku10.Text = dummyhyouji(a).mei
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku10.ForeColor = Color.Blue
                    Else
                        lblkamoku10.ForeColor = Color.Red
                    End If

                Case 11
                    lblkamoku11.Text = dummyhyouji(a).mei
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku11.ForeColor = Color.Blue
                    Else
                        lblkamoku11.ForeColor = Color.Red
                    End If

                Case 12
                    lblkamoku12.Text = dummyhyouji(a).mei
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku12.ForeColor = Color.Blue
                    Else
                        lblkamoku12.ForeColor = Color.Red
                    End If
                Case 13
                    lblkamoku13.Text = dummyhyouji(a).mei
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku13.ForeColor = Color.Blue
                    Else
                        lblkamoku13.ForeColor = Color.Red
                    End If

                Case 14
                    lblkamoku14.Text = dummyhyouji(a).mei
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku14.ForeColor = Color.Blue
                    Else
                        lblkamoku14.ForeColor = Color.Red
                    End If

                Case 15
                    lblkamoku15.Text = dummyhyouji(a).mei
                    If dummyhyouji(a).iro = 1 Then
                        lblkamoku15.ForeColor = Color.Blue
                    Else
                        lblkamoku15.ForeColor = Color.Red
                    End If
            End Select
            a = a + 1
        Loop Until a > 15
    End Sub

    ''' <summary>
    ''' Each case sets the heading labels and moves that list's start counter by 15 on PageUp or
    ''' PageDown, beeping instead if the move would leave range. It then rebuilds all 15 slots from
    ''' the counter and redraws them. Passing 0 as keycode only redraws the current page.
    ''' </summary>
    Sub hyousentaku(ByVal soutikimei As Integer, ByVal keycode As Integer)
        'ソフト内ファンクションキー振り分け
        '第１引数
        'ファンクションキー(0:補助　1:相手先　2:摘要　3:科目　4:消費税）
        '第２引数
        'キーコード

        Dim mei As String
        Dim i As Integer

        Dim waku As String()

        Select Case soutikimei
                '補助
            Case 0
                lblhyoudai.Text = "補　助"
                lblkirikae.Text = ""
                Select Case keycode
                    Case Keys.PageDown
                        ' The 補助 counter is a 0-based offset, and slots show entries hojono+1 to
                        ' hojono+15. With hojomax=20 and hojono=0, PageDown gives 15 and shows
                        ' 16..30, with 21..30 blank; a second PageDown fails because 30<20 is
                        ' false. With hojomax=15, 15<15 is false, so no empty page is ever
                        ' reached.
                        If hojono + 15 < hojomax Then
                            hojono = hojono + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        If hojono - 15 >= 0 Then
                            hojono = hojono - 15
                        Else
                            Beep()
                        End If
                End Select

                i = 1
                Do
                    ' Slots past the last entry become ten spaces. Otherwise the text is
                    ' "number(kana):name", with the name cut to 10 characters; Str puts a leading
                    ' space before a non-negative number, so hojono=0, i=3 gives " 3(...):...".
                    If hojono + i > hojomax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        mei = Mid(hyouhojo(hojono + i).mei, 1, 10)
                        dummyhyouji(i).iro = 1
                        waku = {Str(hojono + i), "(", hyouhojo(hojono + i).senkana, "):", mei}
                        dummyhyouji(i).mei = String.Concat(waku)
                    End If
                    i = i + 1
                Loop Until i > 15
                hyoujikoumoku()

                '相手先
            Case 1

                lblhyoudai.Text = "相手先"
                lblkirikae.Text = "F.1=登録/F.9=切替"

                Select Case keycode
                    Case Keys.PageDown
                        If aitesakino + 15 < aitesakimax Then
                            aitesakino = aitesakino + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        If aitesakino - 15 >= 0 Then
                            aitesakino = aitesakino - 15
                        Else
                            Beep()
                        End If
                End Select

                i = 1
                Do
                    '１５件ボタンにセット
                    If aitesakino + i > aitesakimax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' The slot is built from dummyaitesaki right after this call, with one
                        ' call for each visible entry number aitesakino+i.
                        Call aitesakinyusen(3, aitesakino + i, 0)
                        mei = Mid(dummyaitesaki.mei, 1, 10)
                        dummyhyouji(i).iro = 1
                        waku = {Str(aitesakino + i), "(", dummyaitesaki.senkana, "):", mei}
                        dummyhyouji(i).mei = String.Concat(waku)
                    End If
                    i = i + 1
                Loop Until i > 15
                hyoujikoumoku()
                '摘要
            Case 2
                lblhyoudai.Text = "摘　　要"
                lblkirikae.Text = "F.1=登録/F.9=切替"
                Select Case keycode
                    Case Keys.PageDown
                        If tekiyouno + 15 < tekiyoumax Then
                            tekiyouno = tekiyouno + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        If tekiyouno - 15 >= 0 Then
                            tekiyouno = tekiyouno - 15
                        Else
                            Beep()
                        End If
                End Select
                i = 1
                Do
                    '１５件ボタンにセット
                    If tekiyouno + i > tekiyoumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        ' As with 相手先, the slot text is read from DescriptionBuffer straight after
                        ' this call for entry tekiyouno+i.
                        Call tekiyounyusen(3, tekiyouno + i, 0)
                        mei = Mid(DescriptionBuffer.mei, 1, 10)
                        dummyhyouji(i).iro = 1
                        waku = {Str(tekiyouno + i), "(", DescriptionBuffer.senkana, "):", mei}
                        dummyhyouji(i).mei = String.Concat(waku)
                    End If
                    i = i + 1
                Loop Until i > 15
                hyoujikoumoku()
                '科目
            Case 3
                lblhyoudai.Text = "勘定科目"
                lblkirikae.Text = "F.9=切替"
                Select Case keycode
                    Case Keys.PageDown
                        ' The account counter is 1-based and names the first entry shown, so slots
                        ' cover kamokuno to kamokuno+14. PageDown is allowed while the new start
                        ' is at most kamokumax, so the last page may hold a single entry. With
                        ' kamokumax=40, starts go 1, 16, 31; a further press gives 46, which
                        ' beeps.
                        If kamokuno + 15 <= kamokumax Then
                            kamokuno = kamokuno + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        If kamokuno - 15 >= 1 Then
                            kamokuno = kamokuno - 15
                        Else
                            Beep()
                        End If
                End Select
                i = 1
                Do
                    '１５件ボタンにセット
                    If kamokuno + i - 1 > kamokumax Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        '科目の表示・非表示を振り分け
                        If hyoukamoku(kamokuno + i - 1).kakunin = 1 Then
                            dummyhyouji(i).iro = 1
                        Else
                            dummyhyouji(i).iro = 0
                        End If
                        mei = hyoukamoku(kamokuno + i - 1).hyoukamomei
                        dummyhyouji(i).mei = Str(hyoukamoku(kamokuno + i - 1).kamokucode) & ":" & mei
                    End If
                    i = i + 1
                Loop Until i > 15
                hyoujikoumoku()
                '消費税
            Case 4
                lblhyoudai.Text = "消費税区分"
                lblkirikae.Text = ""
                Select Case keycode
                    Case Keys.PageDown
                        ' The 消費税 list is fixed at entries 1 to 29, so only starts 1 and 16 are
                        ' reachable. On the second page, slot 14 shows entry 29 and slot 15 (entry
                        ' 30) is blank.
                        If shouhino + 15 <= 29 Then
                            shouhino = shouhino + 15
                        Else
                            Beep()
                        End If
                    Case Keys.PageUp
                        If shouhino - 15 >= 1 Then
                            shouhino = shouhino - 15
                        Else
                            Beep()
                        End If
                End Select
                i = 1
                Do
                    '１５件ボタンにセット
                    If shouhino + i - 1 > 29 Then
                        dummyhyouji(i).mei = Space(10)
                    Else
                        mei = shouhizeikubun(shouhino + i - 1).shouhimei
                        dummyhyouji(i).iro = 1
                        dummyhyouji(i).mei = Str(shouhizeikubun(shouhino + i - 1).shouhino) & ":" & mei
                    End If
                    i = i + 1
                Loop Until i > 15
                hyoujikoumoku()
        End Select

    End Sub

    ''' <summary>
    ''' The order is a single-instance check, then maximising and scaling, then data loading,
    ''' counter resets, and the title text.
    ''' </summary>
    Private Sub frmtouroku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '起動確認
        Dim procname As String = Process.GetCurrentProcess.ProcessName
        Dim ps() As Process = Process.GetProcessesByName(procname)

        ' The name lookup includes the current process, so an upper bound above 0 means another
        ' process with the same name exists. This one then closes and End stops it.
        If UBound(ps) > 0 Then
            '既に起動していれば終了
            Me.Close()
            Me.Dispose()
            End
        End If

        '画面拡大
        maeheight = Me.ClientSize.Height        '拡大前の高さ
        maewidth = Me.ClientSize.Width          '拡大前の幅
        ' The client size is read before and after maximising, so kakudai receives both the
        ' original and the maximised dimensions.
        Me.WindowState = FormWindowState.Maximized
        goheight = Me.ClientSize.Height         '拡大後の高さ
        gowidth = Me.ClientSize.Width           '拡大後の幅

        '拡大率計算
        Me.Height = goheight                    '拡大後の大きさを設定
        Me.Width = gowidth
        Call kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)
        Call drvkakunin()
        Call datanyusen(4, 0)
        ' The F9 handlers change kamokuflag and then call kamokunyusen(1,0,0), so the flag is set
        ' here ahead of that same call.
        kamokuflag = 1
        '科目
        kamokuno = 1
        Call kamokunyusen(2, 0, 0)
        '補助
        Call kamokunyusen(1, 0, 0)
        Call hojonyusen(0, 0, 0)
        ' shouhino and kamokuno start at 1 and aitesakino and tekiyouno at 0, matching the 1-based
        ' and 0-based index arithmetic in hyousentaku.
        shouhino = 1
        aitesakino = 0
        tekiyouno = 0
        Call datanyusen(5, 0)
        '表示フラグ
        hyoujiflag = 0
        denhyoujiflag = 1

        '会計期間
        Dim a As String
        Dim hajimehi As String
        Dim owarihi As String
        ' Str gives a leading space for positive numbers, so Trim removes it before gennentukihi
        ' formats the period ends.
        a = Trim(Str(kaidata.kaisihi))
        hajimehi = gennentukihi(a)
        a = Trim(Str(kaidata.kimatuhi))
        owarihi = gennentukihi(a)

        Dim telop As String
        If kata = 3 Then
            '個人用はメニュー名を個人名に
            telop = "・・・ 【個人名：　" & Trim(kaidata.daihyousha) & " 】（事業年度：　" & hajimehi & "～" & owarihi & "）"
        Else
            telop = "・・・ 【会社名：　" & Trim(kaidata.shogo) & " 】（事業年度：　" & hajimehi & "～" & owarihi & "）"
        End If
        ' The company or individual text is appended to the form's existing caption, not put in
        ' its place.
        Me.Text = Me.Text & telop
    End Sub

    '科目データ入力フォーカス
    Private Sub kamocodenyu_GotFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kamocodenyu.GotFocus
        '科目コード入力
        '表示ボタン初期化

        kamokuhyou.Visible = True
        ' Every time focus enters the code box, the list is shown and redrawn from the current
        ' kamokuno with no paging, and the three account fields are cleared. Leaving for a name
        ' field and coming back therefore drops typed text.
        Select Case kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        Call hyousentaku(3, 0)
        kamocodenyu.Text = ""
        kamomeinyu.Text = ""
        hyoumeinyu.Text = ""

    End Sub

    '科目コード入力キーダウン
    Private Sub kamocodenyu_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles kamocodenyu.KeyDown

        Dim i As Integer

        ' F9 switches kamokuflag between 0 and 1, reloads through kamokunyusen(1,0,0), and redraws
        ' from entry 1. A flag holding any other value is left as it is.
        Select Case e.KeyCode
            Case Keys.F9
                '科目切替
                Select Case kamokuflag
                    Case 0
                        kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                Call kamokunyusen(1, 0, 0)
                kamokuno = 1
                Call hyousentaku(3, 0)
            Case Keys.PageUp, Keys.PageDown
                Call hyousentaku(3, e.KeyCode)
            Case Keys.Enter
                ' Enter scans kamoku(1) to kamoku(216) for the typed code and stops at the first
                ' match. If a match is found at i=5, kamokuhenno becomes 5, which the change
                ' button later writes back to. The module-level flag records whether the search
                ' succeeded.
                flag = 0
                i = 1
                Do
                    If kamocodenyu.Value = kamoku(i).kamokucode Then
                        kamokuhenno = i
                        dummykamoku = kamoku(i)
                        flag = 1
                        Exit Do
                    End If
                    i = i + 1
                Loop Until i > 216
                '有り
                If flag = 0 Then
                    Beep()
                Else
                    '名称を飛ばす
                    kamomeinyu.Text = dummykamoku.kamokumei
                    hyoumeinyu.Text = dummykamoku.hyoukamomei
                    '０は９を表示
                    If dummykamoku.shouhino = 0 Then
                        dummykamoku.shouhino = 9
                    End If
                    shouhiku.Text = dummykamoku.shouhino
                    kamomeinyu.Focus()
                End If
        End Select
    End Sub

    '変更ボタン
    Private Sub cmdkamohen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdkamohen1.Click

        ' The edited fields are written into the slot kamokuhenno from the last successful Enter
        ' lookup. Only Button3 calls kamokunyusen with 3, just before ending the program.
        dummykamoku.kamokumei = kamomeinyu.Text
        dummykamoku.hyoukamomei = hyoumeinyu.Text
        dummykamoku.shouhino = shouhiku.Value
        kamoku(kamokuhenno) = dummykamoku
        kamokuhyou.Visible = False

        '科目名出力
        Call kamokunyusen(1, 0, 0)
        kamokuhyou.Visible = False
        pickamohen.Visible = False

        Button1.Focus()
    End Sub

    '取消ボタン
    Private Sub cmdkamohen2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdkamohen2.Click
        ' Cancelling hides the panels and leaves kamoku untouched.
        kamokuhyou.Visible = False
        pickamohen.Visible = False
        Button1.Focus()
    End Sub

    '補助科目コード入力フォーカス
    Private Sub hojokamokunyu_GotFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hojokamokunyu.GotFocus
        '科目コード入力
        '表示ボタン初期化
        kamokuhyou.Visible = True
        ' The same list setup as the account code box runs, and then the auxiliary fields are
        ' reset; the kana field starts as "ｱ".
        Select Case kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        Call hyousentaku(3, 0)
        '補助科目コード入力
        hojokamokunyu.Text = 0
        '補助番号初期化
        hojononyu.Value = 0
        hyouhomeinyu.Text = ""
        hojokananyu.Text = "ｱ"
        hojomeinyu.Text = ""
        hyouhomeinyu.Text = ""

    End Sub

    '補助コード入力キーダウン
    Private Sub hojokamokunyu_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles hojokamokunyu.KeyDown

        Dim i As Integer
        ' F9 and the paging keys act as in the account code box. Enter finds the account by code,
        ' records its kamokuno and kamokucode in henhojo, and moves focus to hojononyu, whose
        ' GotFocus loads that account's auxiliary list.
        Select Case e.KeyCode
            Case Keys.F9
                '科目切替
                Select Case kamokuflag
                    Case 0
                        kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                Call kamokunyusen(1, 0, 0)
                kamokuno = 1
                Call hyousentaku(3, 0)
            Case Keys.PageUp, Keys.PageDown
                Call hyousentaku(3, e.KeyCode)
            Case Keys.Enter
                flag = 0
                i = 1
                Do
                    If hojokamokunyu.Value = kamoku(i).kamokucode Then
                        hojolbl.Text = kamoku(i).kamokumei
                        henhojo.kamokuno = kamoku(i).kamokuno
                        henhojo.kamokucode = kamoku(i).kamokucode
                        flag = 1
                        Exit Do
                    End If
                    i = i + 1
                Loop Until i > 216
                '有り
                If flag = 0 Then
                    Beep()
                Else
                    '補助番号へ移動
                    hojononyu.Focus()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' hojonyusen(1, code, 0) is given the account code chosen on Enter. The page then resets to 0
    ''' and the field is set to hojomax+1, one past the last entry, so a new entry is the default
    ''' each time focus arrives.
    ''' </summary>
    Private Sub hojononyu_GotFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hojononyu.GotFocus
        '所望科目によって補助の切替
        Call hojonyusen(1, henhojo.kamokucode, 0)
        hojono = 0
        Call hyousentaku(0, 0)
        hojononyu.Value = hojomax + 1
        '入力フラグ設定
        hojononyu.Tag = 1
    End Sub

    '補助番号入力フォーカス喪失　補助変数に値設定
    Private Sub hojononyu_LostFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hojononyu.LostFocus
        'ＭＡＸ以上ならＭＡＸ＋１
        If hojononyu.Value >= hojomax + 1 Then
            henhojo.kakunin = 0
            hojononyu.Value = hojomax + 1
        Else
            AuxiliaryBuffer = hyouhojo(CInt(Val(hojononyu.Value)))
            henhojo = AuxiliaryBuffer
            hojokananyu.Text = henhojo.senkana
            hojomeinyu.Text = henhojo.mei
            hyouhomeinyu.Text = henhojo.hyouhomei
            hojokananyu.Text = henhojo.senkana
        End If
        henhojo.hojo = hojononyu.Value
    End Sub


    ''' <summary>
    ''' Edits reach henhojo only through these LostFocus handlers, which copy each field as it is
    ''' left.
    ''' </summary>
    Private Sub hojokananyu_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hojokananyu.LostFocus
        '先頭カナ
        henhojo.senkana = hojokananyu.Text
    End Sub

    Private Sub hojomeinyu_LostFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hojomeinyu.LostFocus
        henhojo.mei = hojomeinyu.Text
    End Sub
    ''' <summary>
    ''' Only a new entry (kakunin 0) draws a number: kaidata.maxhojo goes up by one, for example
    ''' from 42 to 43, and becomes its hojono. Loaded entries keep their number.
    ''' </summary>
    Private Sub hojobtn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hojobtn1.Click
        '番号確認
        If henhojo.kakunin = 0 Then
            kaidata.maxhojo = kaidata.maxhojo + 1
            henhojo.kakunin = 1
            henhojo.hojono = kaidata.maxhojo
        End If

        ' AuxiliaryBuffer is filled before hojonyusen(2,0,0), the same order Button4 uses. The
        ' account's hojoflag is looked up by the kamokuno value stored in the entry, not by the
        ' position found in the Enter search.
        AuxiliaryBuffer = henhojo
        kamoku(AuxiliaryBuffer.kamokuno).hojoflag = 1
        ' datanyusen(3,0) runs after maxhojo may have changed. hojonyusen(0,0,0) is then called
        ' again, as it is during Load.
        Call datanyusen(3, 0)
        Call hojonyusen(2, 0, 0)
        Call hojonyusen(0, 0, 0)
        pichojohen.Visible = False
        kamokuhyou.Visible = False
        Button2.Focus()

    End Sub

    ''' <summary>
    ''' Cancelling leaves henhojo as it is; the next Enter lookup or number entry overwrites it.
    ''' </summary>
    Private Sub hojobtn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hojobtn2.Click
        pichojohen.Visible = False
        kamokuhyou.Visible = False
        Button2.Focus()
    End Sub


    '科目登録ボタン
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Focusing kamocodenyu fires its GotFocus, which shows the list and clears the account
        ' fields.
        pichojohen.Visible = False
        pickamohen.Visible = True

        kamocodenyu.Focus()
    End Sub

    '補助科目登録ボタン
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Focusing hojokamokunyu fires its GotFocus, which resets the auxiliary fields.
        pickamohen.Visible = False
        pichojohen.Visible = True

        hojokamokunyu.Focus()
    End Sub

    ''' <summary>
    ''' The account table is written with mode 3, and End then stops the program straight away.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        '科目保存
        Call kamokunyusen(3, 0, 0)

        End
    End Sub

    Private Sub hyouhomeinyu_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hyouhomeinyu.LostFocus
        henhojo.hyouhomei = hyouhomeinyu.Text
    End Sub

    ''' <summary>
    ''' Only an entry marked 1, whether loaded or saved, is marked 9 and written through
    ''' hojonyusen(2,0,0). A new unsaved entry only closes the panels. The account's hojoflag is not
    ''' changed here.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        '補助削除
        If henhojo.kakunin = 1 Then
            '空白
            henhojo.kakunin = 9
            AuxiliaryBuffer = henhojo
            Call hojonyusen(2, 0, 0)
        End If
        pichojohen.Visible = False
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Only the in-memory kamoku entry changes; no kamokunyusen, hojonyusen or datanyusen call
    ''' follows.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Uses AuxiliaryBuffer.kamokuno. That value is set only by loading an existing entry or by
        ' saving, not by the code lookup alone.
        kamoku(AuxiliaryBuffer.kamokuno).hojoflag = 0
        pichojohen.Visible = False
        kamokuhyou.Visible = False

    End Sub

    Private Sub hojokamokunyu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hojokamokunyu.Leave
    End Sub

End Class
