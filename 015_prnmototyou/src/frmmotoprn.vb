' Prints an account ledger on a CsmDocument1 page and handles the form's range inputs. wakuprn1
' runs once per page to draw the grid, title, column headings and footer, and to advance the page
' counters. hyoujidata runs once per journal entry held in siwake. It writes that entry into the
' given row, adds its amounts to karitoutal/kasitoutal, and moves the running balance maezandata.
' The focus and key handlers check account codes, sub-account numbers and months. They keep each
' end value from falling below its start value and store the results in shared fields such as
' prnkamoku1/2, hojono1/2 and tuki1/2, which the printing code later reads. Both print methods
' shift x coordinates left by 9 when the printer duplexes vertically and urainsatuflag is 2, so
' back pages line up with front pages.
Imports CsmCtl
Partial Public Class frmmotoprn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one journal-entry row at y = wakugyoukan1 + row * gyoukan. The x positions (22 date,
    ''' 37/39 account, 62 counterparty/description, 134 debit, 164 credit, 192 balance) fall inside
    ''' the columns that wakuprn1 draws between its vertical lines at 30, 60, 110, 139 and 168.
    ''' maezandata is both printed and updated here, so the order of calls across rows matters.
    ''' </summary>
    Private Sub hyoujidata(ByVal row As Single, ByVal lm As Single, ByVal tm As Single, ByVal sfont As Font, ByVal sdrawformat As StringFormat, ByVal g As System.Drawing.Graphics)
        Dim wstr1 As String
        Dim wstr2 As String
        Dim kamokucode As Integer
        Dim tstr As String = ""
        Dim wsyohizeimei As String
        Dim zandaka As Integer
        Dim aligtm As Single = 0
        With CsmDocument1
            ' The 9-unit left shift applies only to vertically duplexed back-side printing. Each x
            ' passed below subtracts it.
            If CType(.PrinterSettings.Duplex, Printing.Duplex) = Printing.Duplex.Vertical And urainsatuflag = 2 Then
                aligtm = 9
            Else
                aligtm = 0
            End If
            .setfont(sfont, 9, 0, 0, 0)
            ' A page of 38 rows uses a smaller font throughout, so each font choice below is
            ' followed by this same override.
            If gyousuu = 38 Then .setfont(sfont, 7, 0, 0, 0)
            ' When the day changes, the balance carried so far is printed on the previous row (row
            ' - 1), before this entry changes maezandata. This method reads maehi but never
            ' assigns it, and row 1 has no previous row to write into.
            If maehi <> siwake.hi And row > 1 Then
                .setsuumoji(1, sdrawformat)
                .hyoujinum(192 - aligtm, wakugyoukan1 + (row - 1) * gyoukan, maezandata, zandaka, 12, lm, tm, sfont, sdrawformat, 0, g)
            End If
            .setfont(sfont, 8, 0, 0, 0)
            If gyousuu = 38 Then .setfont(sfont, 7, 0, 0, 0)
            ' Month 13 takes its month from characters 3–4 of kaidata.kimatuhi. Val/Str/Trim
            ' removes a leading zero: "03" → 3 → " 3" → "3".
            If siwake.tuki = 13 Then
                wstr1 = Trim(Str(Val(Mid(kaidata.kimatuhi, 3, 2))))
            Else
                wstr1 = Trim(Str(siwake.tuki))
            End If
            ' Month and day are padded to two characters with a leading space, so month 4, day 5
            ' prints as " 4. 5" and the dots line up down the column.
            If Len(wstr1) = 1 Then wstr1 = " " & wstr1
            wstr2 = Trim(Str(siwake.hi))
            If Len(wstr2) = 1 Then wstr2 = " " & wstr2
            .setsuumoji(0, sdrawformat)
            tstr = wstr1 & "." & wstr2
            .hyoujitext(22 - aligtm, wakugyoukan1 + row * gyoukan, tstr, zandaka, lm, tm, sfont, sdrawformat, 0, g)
            .setfont(sfont, 9, 0, 0, 0)

            If gyousuu = 38 Then .setfont(sfont, 7, 0, 0, 0)
            ' denshurui decides which amounts print. Case 3 prints both debit and credit. Case 1
            ' prints only the debit side, and case 2 prints only the credit side. Any other value
            ' prints no account or amount, but the counterparty and description below still print.
            Select Case siwake.denshurui
                Case 3
                    tstr = shouhizeikubun(siwake.karishouhino).hyoumei
                    ' The tax-category name goes 1 unit lower than the row's other text, inside
                    ' the account column.
                    .hyoujitext(99 - aligtm, wakugyoukan1 + row * gyoukan + 1, tstr, zandaka, lm, tm, sfont, sdrawformat, 0, g)
                    .setsuumoji(1, sdrawformat)
                    .hyoujinum(37 - aligtm, wakugyoukan1 + row * gyoukan, siwake.kasicode, zandaka, 4, lm, tm, sfont, sdrawformat, 0, g)
                    .setsuumoji(1, sdrawformat)
                    tstr = kamoku(siwake.kasicodeno).hyoukamomei
                    .hyoujitext(39 - aligtm, wakugyoukan1 + row * gyoukan, tstr, zandaka, lm, tm, sfont, sdrawformat, 0, g)
                    .setsuumoji(1, sdrawformat)
                    .hyoujinum(134 - aligtm, wakugyoukan1 + row * gyoukan, siwake.karikingaku, zandaka, 12, lm, tm, sfont, sdrawformat, 0, g)
                    ' karitoutal and kasitoutal are never reset here. Each call adds the printed
                    ' amount, so they keep growing across every row printed until something else
                    ' clears them.
                    karitoutal = karitoutal + siwake.karikingaku
                    .hyoujinum(164 - aligtm, wakugyoukan1 + row * gyoukan, siwake.kasikingaku, zandaka, 12, lm, tm, sfont, sdrawformat, 0, g)
                    kasitoutal = kasitoutal + siwake.kasikingaku
                    '前期残を突き止める
                    Select Case suikamoku.kamokucode
                        ' Accounts with code ≤ 310 or within 711–869, 921–924 or 941–951 grow with
                        ' debits. All other accounts grow with credits. Example: debit 1000 and
                        ' credit 400 moves the balance by +600 for code 111, and by −600 for code
                        ' 400.
                        Case Is <= 310, 711 To 869, 921 To 924, 941 To 951
                            maezandata = maezandata - siwake.kasikingaku + siwake.karikingaku
                        Case Else
                            maezandata = maezandata + siwake.kasikingaku - siwake.karikingaku
                    End Select

                Case 1 '支払い処理
                    ' Equal debit and credit amounts with a nonzero counter code print that
                    ' counter account's code and name. Any other case prints code 888 and the
                    ' fixed 諸口 text in the account column.
                    If siwake.karikingaku = siwake.kasikingaku And siwake.kasicode <> 0 Then
                        ' On 38-row pages the tax-category text drops to size 5, then returns to 7
                        ' before the account code prints.
                        If gyousuu = 38 Then .setfont(sfont, 5, 0, 0, 0)
                        tstr = shouhizeikubun(siwake.karishouhino).hyoumei
                        .setsuumoji(0, sdrawformat)
                        wstr1 = tstr
                        .hyoujitext(99 - aligtm, wakugyoukan1 + row * gyoukan + 1, wstr1, zandaka, lm, tm, sfont, sdrawformat, 0, g)
                        .setsuumoji(1, sdrawformat)
                        If gyousuu = 38 Then .setfont(sfont, 7, 0, 0, 0)
                        .hyoujinum(37 - aligtm, wakugyoukan1 + row * gyoukan, siwake.kasicode, zandaka, 4, lm, tm, sfont, sdrawformat, 0, g)
                        wstr1 = kamoku(siwake.kasicodeno).hyoukamomei
                        .hyoujitext(39 - aligtm, wakugyoukan1 + row * gyoukan, wstr1, zandaka, lm, tm, sfont, sdrawformat, 0, g)
                    Else
                        If gyousuu = 38 Then .setfont(sfont, 7, 0, 0, 0)
                        .setsuumoji(1, sdrawformat)
                        kamokucode = 888
                        .hyoujinum(37 - aligtm, wakugyoukan1 + row * gyoukan, kamokucode, zandaka, 4, lm, tm, sfont, sdrawformat, 0, g)
                        .setsuumoji(0, sdrawformat)
                        tstr = "諸　口"
                        .hyoujitext(39 - aligtm, wakugyoukan1 + row * gyoukan, tstr, zandaka, lm, tm, sfont, sdrawformat, 0, g)
                        .setsuumoji(0, sdrawformat)
                        wsyohizeimei = shouhizeikubun(siwake.karishouhino).hyoumei
                        tstr = wsyohizeimei
                        '仮払い行を作業する
                        If gyousuu = 38 Then .setfont(sfont, 5, 0, 0, 0)
                        .hyoujitext(99 - aligtm, wakugyoukan1 + row * gyoukan + 1, tstr, zandaka, lm, tm, sfont, sdrawformat, 0, g)
                    End If
                    If gyousuu = 38 Then .setfont(sfont, 7, 0, 0, 0)
                    .setsuumoji(1, sdrawformat)
                    .hyoujinum(134 - aligtm, wakugyoukan1 + row * gyoukan, siwake.karikingaku, zandaka, 12, lm, tm, sfont, sdrawformat, 0, g)
                    karitoutal = karitoutal + siwake.karikingaku

                    ' Only the debit amount moves the balance here. The same code ranges decide
                    ' the sign as in case 3, so code 111 with debit 1000 adds 1000.
                    Select Case suikamoku.kamokucode
                        Case Is <= 310, 711 To 869, 921 To 924, 941 To 951
                            maezandata = maezandata + siwake.karikingaku
                        Case Else
                            maezandata = maezandata - siwake.karikingaku
                    End Select

                Case 2 '売り上げ処理
                    ' This mirrors case 1 on the credit side, using karicode, karicodeno and the
                    ' credit tax category kasishouhino.
                    If siwake.karikingaku = siwake.kasikingaku And siwake.karicode <> 0 Then
                        If gyousuu = 38 Then .setfont(sfont, 5, 0, 0, 0)
                        tstr = shouhizeikubun(siwake.kasishouhino).hyoumei
                        .setsuumoji(0, sdrawformat)
                        wstr1 = tstr
                        .hyoujitext(99 - aligtm, wakugyoukan1 + row * gyoukan + 1, wstr1, zandaka, lm, tm, sfont, sdrawformat, 0, g)
                        .setsuumoji(1, sdrawformat)
                        If gyousuu = 38 Then .setfont(sfont, 7, 0, 0, 0)
                        .hyoujinum(37 - aligtm, wakugyoukan1 + row * gyoukan, siwake.karicode, zandaka, 4, lm, tm, sfont, sdrawformat, 0, g)
                        wstr1 = kamoku(siwake.karicodeno).hyoukamomei
                        .hyoujitext(39 - aligtm, wakugyoukan1 + row * gyoukan, wstr1, zandaka, lm, tm, sfont, sdrawformat, 0, g)
                    Else
                        If gyousuu = 38 Then .setfont(sfont, 7, 0, 0, 0)
                        .setsuumoji(1, sdrawformat)
                        kamokucode = 888
                        .setsuumoji(1, sdrawformat)
                        .hyoujinum(37 - aligtm, wakugyoukan1 + row * gyoukan, kamokucode, zandaka, 4, lm, tm, sfont, sdrawformat, 0, g)
                        .setsuumoji(0, sdrawformat)
                        tstr = "諸　口"
                        .hyoujitext(39 - aligtm, wakugyoukan1 + row * gyoukan, tstr, zandaka, lm, tm, sfont, sdrawformat, 0, g)
                        .setsuumoji(0, sdrawformat)
                        wsyohizeimei = shouhizeikubun(siwake.kasishouhino).hyoumei
                        tstr = wsyohizeimei
                        If gyousuu = 38 Then .setfont(sfont, 5, 0, 0, 0)
                        .hyoujitext(99 - aligtm, wakugyoukan1 + row * gyoukan + 1, tstr, zandaka, lm, tm, sfont, sdrawformat, 0, g)
                    End If
                    If gyousuu = 38 Then .setfont(sfont, 7, 0, 0, 0)
                    .setsuumoji(1, sdrawformat)
                    .hyoujinum(164 - aligtm, wakugyoukan1 + row * gyoukan, siwake.kasikingaku, zandaka, 12, lm, tm, sfont, sdrawformat, 0, g)
                    kasitoutal = kasitoutal + siwake.kasikingaku
                    ' Only the credit amount moves the balance. For code 111 a credit of 1000
                    ' subtracts 1000, and for code 400 it adds 1000.
                    Select Case suikamoku.kamokucode
                        Case Is <= 310, 711 To 869, 921 To 924, 941 To 951
                            maezandata = maezandata - siwake.kasikingaku
                        Case Else
                            maezandata = maezandata + siwake.kasikingaku
                    End Select
            End Select
            ' The counterparty and description share the 60–110 column. They use the separate y
            ' bases wakugyoukan2 and wakugyoukan3, so each entry fills two lines within its row.
            If gyousuu = 38 Then .setfont(sfont, 6, 0, 0, 0)
            .setsuumoji(0, sdrawformat)
            tstr = siwake.aitesaki
            .hyoujitext(62 - aligtm, wakugyoukan2 + row * gyoukan, tstr, zandaka, lm, tm, sfont, sdrawformat, 0, g)
            tstr = siwake.tekiyou
            .hyoujitext(62 - aligtm, wakugyoukan3 + row * gyoukan, tstr, zandaka, lm, tm, sfont, sdrawformat, 0, g)
        End With
    End Sub

    ''' <summary>
    ''' Draws one page's frame and heading text, and counts the page. Each call increments pageno
    ''' and MaxPageno, so it must run exactly once per printed page.
    ''' </summary>
    Private Sub wakuprn1(ByVal row As Single, ByVal lm As Single, ByVal tm As Single, ByVal sfont As Font, ByVal sdrawformat As StringFormat, ByVal spen As Pen, ByVal sbrush As SolidBrush, ByVal g As System.Drawing.Graphics)
        Dim kamokucode As Integer
        Dim x1, y1, x2, y2 As Single
        Dim i As Integer
        Dim zandaka As Integer
        Dim tstr As String = ""
        Dim wsyohizeimei As String
        ' Here aligtm is a fixed 1-unit upward shift for every vertical position of the frame.
        ' aliglm carries the duplex left shift instead.
        Dim aligtm As Single = 1
        Dim aliglm As Single = 0
        With CsmDocument1
            If CType(.PrinterSettings.Duplex, Printing.Duplex) = Printing.Duplex.Vertical And urainsatuflag = 2 Then
                aliglm = 9
            Else
                aliglm = 0
            End If
            ' The grid is drawn only when wakuinsatuflag is 0. Titles, headings and the page
            ' number print either way.
            If wakuinsatuflag = 0 Then
                .setfont(sfont, 9, 0, 0, 0)
                .setsuumoji(0, sdrawformat)
                .setsen(spen, sbrush, 1, 0.5)
                ' y2 is the bottom of the table. For example, with gyousuu 30 and gyoukan 6 the
                ' border runs from y 26 to y 220.
                y2 = 40 + gyousuu * gyoukan
                .hyouRectangle(20 - aliglm, 26 - aligtm, 197 - aliglm, y2 - aligtm, zandaka, kamokucode, lm, tm, spen, sbrush, g)
                .setsen(spen, sbrush, 1, 0.25)
                ' A short rule at y 33 splits the heading of the 60–110 column into its
                ' counterparty and description labels.
                .hyouLine(60 - aliglm, 33 - aligtm, 110 - aliglm, 33 - aligtm, zandaka, kamokucode, lm, tm, spen, sbrush, g)
                .hyouLine(20 - aliglm, 40 - aligtm, 197 - aliglm, 40 - aligtm, zandaka, kamokucode, lm, tm, spen, sbrush, g)
                ' The vertical lines at x 30, 60, 110, 139 and 168 split the 20–197 frame into the
                ' date, account, counterparty/description, debit, credit and balance columns.
                .hyouLine(30 - aliglm, 26 - aligtm, 30 - aliglm, y2 - aligtm, zandaka, kamokucode, lm, tm, spen, sbrush, g)
                .hyouLine(60 - aliglm, 26 - aligtm, 60 - aliglm, y2 - aligtm, zandaka, kamokucode, lm, tm, spen, sbrush, g)
                .hyouLine(110 - aliglm, 26 - aligtm, 110 - aliglm, y2 - aligtm, zandaka, kamokucode, lm, tm, spen, sbrush, g)
                .hyouLine(139 - aliglm, 26 - aligtm, 139 - aliglm, y2 - aligtm, zandaka, kamokucode, lm, tm, spen, sbrush, g)
                .hyouLine(168 - aliglm, 26 - aligtm, 168 - aliglm, y2 - aligtm, zandaka, kamokucode, lm, tm, spen, sbrush, g)
                ' For each of the gyousuu rows, a full-width rule goes at the bottom of the row. A
                ' half-row rule spans only x 60–110, dividing that row's two text lines. Despite
                ' its name, x2 holds a y coordinate.
                For i = 1 To gyousuu
                    x2 = 40 + i * gyoukan
                    .setsen(spen, sbrush, 1, 0.25)
                    .hyouLine(20 - aliglm, x2 - aligtm, 197 - aliglm, x2 - aligtm, zandaka, kamokucode, lm, tm, spen, sbrush, g)
                    x2 = 40 - gyoukan / 2 + i * gyoukan
                    .setsen(spen, sbrush, 2, 0.25)
                    .hyouLine(60 - aliglm, x2 - aligtm, 110 - aliglm, x2 - aligtm, zandaka, kamokucode, lm, tm, spen, sbrush, g)
                Next
            End If
            .setfont(sfont, 16, 0, 0, 0)
            .setsuumoji(0, sdrawformat)
            ' A hojono below 1 prints the general-ledger title with the account alone. Otherwise
            ' it prints the sub-ledger title, with the sub-account number and name appended to the
            ' account.
            If suikamoku.hojono < 1 Then
                tstr = "【  総 勘 定 元 帳　 】 "
                .hyoujitext(78 - aliglm, 12, tstr, kamokucode, lm, tm, sfont, sdrawformat, 0, g)
                .setfont(sfont, 10, 0, 0, 0)
                tstr = "( " & Str(suikamoku.kamokucode) & "  " & Trim(suikamoku.kamokumei) & " )"
                .hyoujitext(95 - aliglm, 21, tstr, kamokucode, lm, tm, sfont, sdrawformat, 0, g)
            Else
                tstr = "【  補　　助　 元　 帳  】"
                .hyoujitext(78 - aliglm, 12, tstr, kamokucode, lm, tm, sfont, sdrawformat, 0, g)
                .setfont(sfont, 10, 0, 0, 0)
                tstr = "( " & Str(suikamoku.kamokucode) & "  " & Trim(suikamoku.kamokumei) & " )-" & Str(suikamoku.hojo) & "  " & Trim(suikamoku.hojomei)
                .hyoujitext(95 - aliglm, 21, tstr, kamokucode, lm, tm, sfont, sdrawformat, 0, g)
            End If
            .setfont(sfont, 9, 0, 0, 0)
            pageno = pageno + 1
            MaxPageno = MaxPageno + 1
            tstr = Str(pageno) & "頁"
            .hyoujitext(185 - aliglm, 21, tstr, kamokucode, lm, tm, sfont, sdrawformat, 0, g)
            tstr = "月日"
            .hyoujitext(22 - aliglm, 34, tstr, kamokucode, lm, tm, sfont, sdrawformat, 0, g)
            tstr = "勘定科目"
            .hyoujitext(35 - aliglm, 31, tstr, kamokucode, lm, tm, sfont, sdrawformat, 0, g)
            tstr = "相 手 先"
            .hyoujitext(75 - aliglm, 28, tstr, kamokucode, lm, tm, sfont, sdrawformat, 0, g)
            tstr = "摘    要"
            .hyoujitext(75 - aliglm, 35, tstr, kamokucode, lm, tm, sfont, sdrawformat, 0, g)
            tstr = "借  方"
            .hyoujitext(116 - aliglm, 31, tstr, kamokucode, lm, tm, sfont, sdrawformat, 0, g)
            tstr = "貸  方"
            .hyoujitext(146 - aliglm, 31, tstr, kamokucode, lm, tm, sfont, sdrawformat, 0, g)
            tstr = "残  高"
            .hyoujitext(176 - aliglm, 31, tstr, kamokucode, lm, tm, sfont, sdrawformat, 0, g)
            wsyohizeimei = Trim(kaidata.shogo)
            tstr = "商号：" & wsyohizeimei
            ' The trade name prints 2 units below the table's bottom edge, so it moves down as
            ' gyousuu grows.
            .hyoujitext(20 - aliglm, 40 + gyousuu * gyoukan + 2, tstr, kamokucode, lm, tm, sfont, sdrawformat, 0, g)

            tstr = Trim(Str(nen)) & "年"
            .hyoujitext(22 - aliglm, 28, tstr, kamokucode, lm, tm, sfont, sdrawformat, 0, g)
        End With
    End Sub

    ''' <summary>
    ''' On focus of either sub-account field, this shows the list of accounts. It loads the
    ''' sub-accounts of the account code in kamokunyu1, even when kamokunyu2 was the field chosen,
    ''' and resets hojono to 0 before refreshing the selection.
    ''' </summary>
    Private Sub hojonyu1_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles hojonyu2.GotFocus, hojonyu1.GotFocus
        Dim wstr As String
        Dim i As Integer
        Dim SENDOBJ As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim wname As String
        Dim dummy As String = ""
        wname = Trim(SENDOBJ.Name.Replace("hojonyu", ""))
        If senkamoku.hojoflag = 0 Then
        End If
        kamokuhyou.Visible = True '科目の表を表示させます。
        i = Val(kamokunyu1.Value)
        Call Snyusen.hojonyusen(1, i, 0)
        hojono = 0
        Call hyousentaku(0, 0)
        dummy = hojonyu1.Value
    End Sub

    ''' <summary>
    ''' Enter in the end sub-account field moves focus to Button5, ending the input sequence.
    ''' </summary>
    Private Sub hojonyu2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles hojonyu2.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Button5.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' The field number comes from the digits left after "hojonyu" is removed from the control
    ''' name. A number in 1..hojomax loads hyouhojo into AuxiliaryBuffer. Otherwise only the
    ''' displayed name is cleared, and the buffer keeps its previous contents, which are still
    ''' copied into prnkamoku1/2.
    ''' </summary>
    Private Sub hojonyu1_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles hojonyu2.LostFocus, hojonyu1.LostFocus
        Dim SENDOBJ As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim wname As String
        Dim dummy As String = ""
        Dim wno As Double
        Dim wstr As String
        wname = Trim(SENDOBJ.Name.Replace("hojonyu", ""))
        wno = Val(wname)
        If wno = 1 Then
            dummy = hojonyu1.Value
            If Val(dummy) >= 1 And Val(dummy) <= hojomax Then
                hojomei1.Text = hyouhojo(Val(dummy)).hyouhomei
                AuxiliaryBuffer = hyouhojo(Val(dummy))
            Else
                hojomei1.Text = ""
            End If
            prnkamoku1.hojo = AuxiliaryBuffer.sortno
            prnkamoku1.hojono = AuxiliaryBuffer.hojono
            prnkamoku1.hojomei = AuxiliaryBuffer.mei
            ' hojono1 is set to the typed number even when it lies outside 1..hojomax.
            hojono1 = Val(dummy)
            ' An empty end field, or a start larger than the end, copies the start number and its
            ' data into the end.
            If Val(hojonyu2.Value) = 0 Or Val(hojonyu1.Value) > Val(hojonyu2.Value) Then
                hojonyu2.Text = hojonyu1.Value
                prnkamoku2 = prnkamoku1
            End If
        ElseIf wno = 2 Then
            ' Before the end value is read, it is raised to the start value if it fell below it,
            ' so the range stays ordered.
            If Val(hojonyu1.Value) > Val(hojonyu2.Value) Then
                hojonyu2.Text = hojonyu1.Value
                prnkamoku2 = prnkamoku1
            End If
            dummy = hojonyu2.Value
            If Val(dummy) >= 1 And Val(dummy) <= hojomax Then
                hojomei2.Text = hyouhojo(Val(dummy)).hyouhomei
                AuxiliaryBuffer = hyouhojo(Val(dummy))
            Else
                hojomei2.Text = ""
            End If
            prnkamoku2.hojo = AuxiliaryBuffer.sortno
            prnkamoku2.hojono = AuxiliaryBuffer.hojono
            prnkamoku2.hojomei = AuxiliaryBuffer.mei
            hojono2 = Val(dummy)
        End If
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' On focus of either account field, this sets the label to match kamokuflag, shows the account
    ''' list and resets its selection to the first entry.
    ''' </summary>
    Private Sub kamokunyu1_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles kamokunyu2.GotFocus, kamokunyu1.GotFocus
        Dim SENDOBJ As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim wname As String
        Dim dummy As String = ""
        wname = Trim(SENDOBJ.Name.Replace("kamokunyu", ""))
        kamokuhyou.Visible = True '科目の表を表示させます。

        Select Case kamokuflag
            Case 1
                lblkamo.Text = "選択表示"
            Case 0
                lblkamo.Text = "全て表示"
        End Select
        Call Snyusen.kamokunyusen(1, 0, 0)
        kamokuno = 1
        Call hyousentaku(3, 0)
    End Sub

    ''' <summary>
    ''' F9 switches kamokuflag between 0 and 1 and rebuilds the list. Left and Right are passed on
    ''' to hyousentaku. Enter checks the typed code and moves focus.
    ''' </summary>
    Private Sub kamokunyu1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles kamokunyu2.KeyDown, kamokunyu1.KeyDown
        Dim SENDOBJ As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim wname As String
        Dim wno As Double
        Dim dummy As String = ""
        Dim i As Integer
        wname = Trim(SENDOBJ.Name.Replace("kamokunyu", ""))
        wno = Val(wname)
        Select Case e.KeyCode

            Case Keys.F9
                Select Case kamokuflag
                    Case 0
                        kamokuflag = 1
                        lblkamo.Text = "選択表示"
                    Case 1
                        kamokuflag = 0
                        lblkamo.Text = "全て表示"
                End Select
                Call Snyusen.kamokunyusen(1, 0, 0)
                kamokuno = 1
                Call hyousentaku(3, 0)
            Case Keys.Right, Keys.Left
                Call hyousentaku(3, e.KeyCode)
            Case Keys.Enter
                If wno = 1 Then dummy = kamokunyu1.Value
                If wno = 2 Then dummy = kamokunyu2.Value
                flag = 0
                ' A linear search over kamoku(1) to kamoku(216) finds the first entry whose code
                ' matches the typed value.
                For i = 1 To 216
                    If Val(dummy) = kamoku(i).kamokucode Then
                        senkamoku = kamoku(i)
                        flag = 1
                        Exit For
                    End If
                Next

                ' An unknown code beeps and falls back to kamoku(1), whose code is written into
                ' the field that was entered.
                If flag = 0 Then
                    Beep()
                    senkamoku = kamoku(1)
                    SENDOBJ.Text = senkamoku.kamokucode
                    flag = 1
                End If
                If flag = 1 Then
                    If wno = 1 Then
                        kamokumei1.Text = senkamoku.hyoukamomei
                        ' An empty or smaller end account is replaced by the start account, so
                        ' the range never runs backwards.
                        prnkamoku1 = senkamoku
                        ' A start code larger than the end code, or an empty end field, makes the
                        ' end field, its name and prnkamoku2 match the start account.
                        If Val(kamokunyu2.Value) = 0 Or Val(kamokunyu1.Value) > Val(kamokunyu2.Value) Then
                            prnkamoku2 = senkamoku
                            kamokunyu2.Text = kamokunyu1.Text
                            kamokumei2.Text = senkamoku.hyoukamomei
                        End If
                    ElseIf wno = 2 Then
                        kamokumei2.Text = senkamoku.hyoukamomei
                        prnkamoku2 = senkamoku
                        ' If the new end code is below the start code, the end is overwritten with
                        ' the start account.
                        If Val(kamokunyu1.Value) > Val(kamokunyu2.Value) Then
                            kamokunyu2.Text = kamokunyu1.Text
                            kamokumei2.Text = prnkamoku1.hyoukamomei
                            prnkamoku2 = prnkamoku1
                        End If
                    End If
                Else
                    Beep()
                    If wno = 1 Then
                        kamokumei1.Text = ""
                    ElseIf wno = 2 Then
                        kamokumei2.Text = ""
                    End If
                End If
                ' Focus goes to sub-account entry only when the chosen account has sub-accounts
                ' (hojoflag 1) and the form-level hojoflag is also 1. Otherwise the start field
                ' leads to the end field, and the end field leads to Button5.
                If senkamoku.hojoflag = 1 And hojoflag = 1 Then
                    hojonyu1.Focus()
                Else
                    If wno = 1 Then
                        kamokunyu2.Focus()
                    ElseIf wno = 2 Then
                        Button5.Focus()
                    End If
                End If
        End Select
    End Sub

    Private Sub kamokunyu1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kamokunyu2.LostFocus, kamokunyu1.LostFocus
        kamokuhyou.Visible = False
    End Sub

    ''' <summary>
    ''' Accepts months 1 to 13, where 13 matches the special handling in hyoujidata. An invalid
    ''' start month becomes 1, and an empty end month copies the start. An invalid end month falls
    ''' back to tuki1, so start "15" with an empty end gives 1 to 1.
    ''' </summary>
    Private Sub tukinyu1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tukinyu2.LostFocus, tukinyu1.LostFocus
        Dim SENDOBJ As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim wname As String
        Dim wno As Double
        wname = Trim(SENDOBJ.Name.Replace("tukinyu", ""))
        wno = Val(wname)
        If wno = 1 Then
            If Val(tukinyu1.Value) >= 1 And Val(tukinyu1.Value) <= 13 Then
                tuki1 = Val(tukinyu1.Value)
                ' The start month fills the end month only when the end field is empty. An end
                ' value already entered is left as it is, even if it is smaller.
                If Val(tukinyu2.Value) = 0 Then
                    tukinyu2.Text = tuki1
                    tuki2 = tuki1
                End If
            Else
                tukinyu1.Text = 1
                tuki1 = Val(tukinyu1.Value)
                If Val(tukinyu2.Value) = 0 Then
                    tukinyu2.Text = tuki1
                    tuki2 = tuki1
                End If
            End If
        ElseIf wno = 2 Then
            If Val(tukinyu2.Value) >= 1 And Val(tukinyu2.Value) <= 13 Then
                tuki2 = Val(tukinyu2.Value)
            Else
                tuki2 = tuki1
                tukinyu2.Text = tuki2
            End If
        End If
    End Sub
End Class
