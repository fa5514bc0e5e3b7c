' Prints the general ledger and the sub-ledger page by page: one PrintPage handler serves both
' documents and carries a state number in DataTeigi.flag from one page event to the next. Each
' event picks an account or sub-account, loads a month's entries, and calls prnmotodata or
' prnhojodata to fill rows until the page fills, a month ends or the range ends. A final Select on
' the flag then calls wakuprn1 and sets HasMorePages. Months advance through dummytuki: 12 wraps
' to 1, and the closing month leads to 13 for closing adjustments. prnsaigo and prntugi decide
' whether the range is finished, and a KeyDown handler confirms the sub-account entry box.
Option Explicit On
Imports System.Drawing.Printing
Imports System.IO

Partial Public Class frmmotoprn
    Inherits System.Windows.Forms.Form

    '総勘定元帳(CsmDocument1)・補助内容印刷(CsmDocument2)
    Private Sub CsmDocument2_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles CsmDocument1.PrintPage, CsmDocument2.PrintPage
        Dim g As Graphics = e.Graphics : Dim k As Integer
        Dim F1 As New StringFormat() : Dim lm, tm, row As Single
        Dim P1 As Pen : Dim LW As Single = 0.25 : Dim gyoukan As Integer = 0
        Dim bou As Integer = 0 : Dim wa As Integer = 0
        Dim fontsize As Integer = 0 : Dim F0 As Font : Dim PS As System.Drawing.Printing.PrinterSettings
        ' The green brush and the black pen below are passed to every wakuprn1 call and are
        ' disposed at the end of the event, so they are rebuilt on each page.
        Dim s1 As String : Dim s2 As New SolidBrush(Color.Green)
        ' 1 for the general ledger (accounts), 2 for the sub-ledger (sub-accounts).
        Dim kubun As Integer = 2
        ' Both documents raise this handler, so the sender decides which row printer and which
        ' range test are used for the rest of the event.
        If sender Is CsmDocument1 Then kubun = 1

        P1 = New Pen(Color.Black, LW)
        fontsize = 10
        F0 = New Font("ＭＳ Ｐ明朝", fontsize, FontStyle.Regular)
        ' Layout margins and the font setup come from CsmDocument2 even when CsmDocument1 is
        ' printing, so both documents share one layout.
        CsmDocument2.kihonsettei(lm, tm, g)
        CsmDocument2.setfont(F0, fontsize, gyoukan, bou, wa)
        s1 = ""

        ' Sname must be set before the loop because prnmotodata builds the path of the
        ' random-access journal file from it.
        DataTeigi.DriveRoot = "c:"
        DataTeigi.Sname = DataTeigi.DriveRoot & "\kosumodum" '空の仕訳データ用

        With CsmDocument2

            ' Each pass prints rows for the current month and then either exits for this page or
            ' advances state for another pass. Each exit leaves a flag value that the Select after
            ' the loop turns into the page ending and the state for the next page.
            Do While True
                ' Flag 0 checks the account or sub-account with prnkakunin. If hanteiflag is 9 and
                ' the range is used up, flag 3 leads to the "nothing to print" message.
                If DataTeigi.flag = 0 Then
                    prnkakunin(kubun)
                    If DataTeigi.hanteiflag = 9 Then
                        If prnsaigo(kubun) Then
                            DataTeigi.flag = 3
                            Exit Do
                        End If
                    End If
                    '印刷する項目があるか
                    If DataTeigi.hanteiflag = 0 Then
                        ' hanteiflag 0 after prnkakunin means there is something to print, so the
                        ' next block loads the month's entries.
                        DataTeigi.flag = 1
                    End If
                End If
                If DataTeigi.flag = 1 Then
                    ' The debit and credit month totals are cleared only when prndatanyusen
                    ' reports success (hanteiflag 0). This keeps a reload that finds nothing from
                    ' wiping totals still waiting to be printed.
                    prndatanyusen()
                    If DataTeigi.hanteiflag = 0 Then
                        DataTeigi.karitoutal = 0 : DataTeigi.kasitoutal = 0
                    End If
                End If
                ' tukimax is the number of entries loaded for the month. With zero, no row printer
                ' runs and only the month advance below moves things on.
                If DataTeigi.tukimax >= 1 Then
                    If kubun = 1 Then
                        prnmotodata(DataTeigi.prngyou, lm, tm, F0, F1, g)
                    Else
                        prnhojodata(DataTeigi.prngyou, lm, tm, F0, F1, g)   '補助項目の印刷
                    End If
                End If

                ' Flags 10 and 2 end the page at once. Flags 5 to 9 end it only when the row count
                ' prngyou has reached the page capacity gyousuu.
                If DataTeigi.flag = 10 Then Exit Do
                If DataTeigi.flag = 2 Then Exit Do
                If DataTeigi.flag = 5 And DataTeigi.prngyou >= gyousuu Then Exit Do
                If DataTeigi.flag = 6 And DataTeigi.prngyou >= gyousuu Then Exit Do
                If DataTeigi.flag = 7 And DataTeigi.prngyou >= gyousuu Then Exit Do
                If DataTeigi.flag = 8 And DataTeigi.prngyou >= gyousuu Then Exit Do
                If DataTeigi.flag = 9 And DataTeigi.prngyou >= gyousuu Then Exit Do
                ' The page is full and the record pointer has run past the loaded count. The inner
                ' loop therefore looks for the next month that prndatakakunin accepts, stopping at
                ' the last month tuki2 or the adjustment month 13.
                If DataTeigi.prngyou >= gyousuu And DataTeigi.dummytuki <= tuki2 And DataTeigi.prndatano > DataTeigi.tukimax Then
                    Do While True
                        '全ての月を印刷するか
                        prndatakakunin()
                        If DataTeigi.hanteiflag = 0 Then
                            DataTeigi.tukimax = 0 : DataTeigi.prndatano = 0 : Exit Do
                        End If
                        ' Select Case takes the first matching Case, so the last-month test wins
                        ' over the closing-month and December tests. For a year closing in month
                        ' 3, the order runs 4 through 12, then 1, 2, 3 and 13.
                        Select Case DataTeigi.dummytuki
                            Case tuki2, 13
                                If DataTeigi.prndatano < DataTeigi.tukimax Then Exit Select
                                DataTeigi.tukimax = 0 : DataTeigi.prndatano = 0 : Exit Do
                            ' Characters 3 and 4 of kimatuhi give the closing month; after it,
                            ' dummytuki jumps to 13 instead of the next calendar month.
                            Case Val(Trim(Mid(DataTeigi.kaidata.kimatuhi, 3, 2)))
                                DataTeigi.dummytuki = 13
                            Case 12
                                DataTeigi.dummytuki = 1
                            Case Else
                                DataTeigi.dummytuki = DataTeigi.dummytuki + 1
                        End Select
                        prndatakakunin()
                        If DataTeigi.hanteiflag = 0 Then
                            DataTeigi.tukimax = 0 : DataTeigi.prndatano = 0
                            If DataTeigi.flag = 5 And DataTeigi.prngyou >= gyousuu Then Exit Do
                            '5はデータ無しの判定
                            Exit Do
                        ElseIf DataTeigi.dummytuki = tuki2 Or DataTeigi.dummytuki = 13 Then
                            ' Reaching the last month (tuki2 or 13) in this search sets flag 6,
                            ' whose page ending below stops the job.
                            DataTeigi.flag = 6 : Exit Do
                            '6は次の日付データが無し　休みの判定
                        End If
                    Loop
                End If

                ' All loaded entries of the month are printed. The month advances unless it is
                ' already tuki2 or 13, in which case the loop ends for this page.
                If DataTeigi.prndatano >= DataTeigi.tukimax Then
                    Select Case DataTeigi.dummytuki
                        Case tuki2, 13
                            If DataTeigi.prndatano < DataTeigi.tukimax Then Exit Select
                            Exit Do
                        Case Val(Trim(Mid(DataTeigi.kaidata.kimatuhi, 3, 2)))
                            DataTeigi.dummytuki = 13
                        Case 12
                            DataTeigi.dummytuki = 1
                        Case Else
                            DataTeigi.dummytuki = DataTeigi.dummytuki + 1
                    End Select
                    DataTeigi.tukimax = 0 : DataTeigi.prndatano = 0 : DataTeigi.flag = 4
                End If
                ' Any pass that does not exit continues with flag 1, so the next pass reloads
                ' entries with prndatanyusen for the month now in dummytuki.
                DataTeigi.flag = 1
            Loop

            ' Every page-ending branch that calls wakuprn1 toggles urainsatuflag between 1 and 2,
            ' so alternate pages see alternate values. With vertical duplex, prnmotodata shifts
            ' pages where it is 2 left by 9 units.
            Select Case DataTeigi.flag

                Case 10
                    wakuprn1(DataTeigi.prngyou, lm, tm, F0, F1, P1, s2, g)
                    If urainsatuflag = 1 Then
                        urainsatuflag = 2
                    Else
                        urainsatuflag = 1
                    End If
                    ' After the final total, printing stops at the last account or sub-account of
                    ' the range. Otherwise flag 0 starts the next one with entries on a new page.
                    If prnsaigo(kubun) Then
                        e.HasMorePages = False
                    Else
                        e.HasMorePages = prntugi(kubun)
                    End If
                    ' Resetting to flag 0 makes the next page run prnkakunin for the account or
                    ' sub-account that prntugi moved to.
                    DataTeigi.flag = 0 : DataTeigi.prngyou = 0
                Case 2
                    wakuprn1(DataTeigi.prngyou, lm, tm, F0, F1, P1, s2, g)
                    If urainsatuflag = 1 Then
                        urainsatuflag = 2
                    Else
                        urainsatuflag = 1
                    End If
                    e.HasMorePages = True
                    ' The carry-forward row filled the page. Flag 5 skips both the reload and a
                    ' second carry-forward row on the next page, so entries continue from the
                    ' current record.
                    DataTeigi.flag = 5 : DataTeigi.prngyou = 0
                Case 3
                    ' No HasMorePages is set, so it keeps its default of False and the job ends
                    ' with this message page.
                    s1 = "印刷する内容がありません"
                    .hyoujitext(70, 50, s1, k, lm, tm, F0, F1, 0, g)
                Case 5
                    wakuprn1(DataTeigi.prngyou, lm, tm, F0, F1, P1, s2, g)
                    If urainsatuflag = 1 Then
                        urainsatuflag = 2
                    Else
                        urainsatuflag = 1
                    End If
                    ' Flag 5 is set in prnmotodata only when the last entry of the month filled
                    ' the page. Switching to flag 7 makes the next page open with that month's
                    ' total row.
                    If DataTeigi.prngyou >= gyousuu And DataTeigi.prndatano >= DataTeigi.tukimax Then
                        DataTeigi.flag = 7
                    End If
                    DataTeigi.prngyou = 0 : e.HasMorePages = True
                Case 4
                    ' prngyou is cleared before wakuprn1 here, so this call receives zero instead
                    ' of the rows just printed.
                    DataTeigi.prngyou = 0 : DataTeigi.flag = 1
                    wakuprn1(DataTeigi.prngyou, lm, tm, F0, F1, P1, s2, g)
                    If urainsatuflag = 1 Then
                        urainsatuflag = 2
                    Else
                        urainsatuflag = 1
                    End If
                    e.HasMorePages = True
                Case 6
                    ' Flag 6 comes from the month search hitting the last month. The page is
                    ' closed and the job ends, with flag 0 left for a later run.
                    DataTeigi.prngyou = 0 : DataTeigi.flag = 0
                    wakuprn1(DataTeigi.prngyou, lm, tm, F0, F1, P1, s2, g)
                    If urainsatuflag = 1 Then
                        urainsatuflag = 2
                    Else
                        urainsatuflag = 1
                    End If
                    e.HasMorePages = False
                Case 9
                    ' Flag 9 means an entry row filled the page mid-month. Flag 2 on the next page
                    ' skips prnkakunin and prndatanyusen, so reading resumes at record prndatano +
                    ' 1.
                    DataTeigi.prngyou = 0 : DataTeigi.flag = 2
                    wakuprn1(DataTeigi.prngyou, lm, tm, F0, F1, P1, s2, g)
                    If urainsatuflag = 1 Then
                        urainsatuflag = 2
                    Else
                        urainsatuflag = 1
                    End If
                    e.HasMorePages = True
                Case 8
                    ' When the month's entries are used up, the month advances and is reloaded. A
                    ' new page follows only if the new month has entries; otherwise the job ends.
                    DataTeigi.prngyou = 0
                    If DataTeigi.prndatano >= DataTeigi.tukimax Then
                        Select Case DataTeigi.dummytuki
                            Case Val(Trim(Mid(DataTeigi.kaidata.kimatuhi, 3, 2)))
                                DataTeigi.dummytuki = 13
                            Case 12
                                DataTeigi.dummytuki = 1
                            Case Else
                                DataTeigi.dummytuki = DataTeigi.dummytuki + 1
                        End Select
                        DataTeigi.tukimax = 0 : DataTeigi.prndatano = 0
                        prndatanyusen()
                        If DataTeigi.tukimax >= 1 Then
                            ' In a single-line If, both assignments after Then belong to the
                            ' condition, so both totals are cleared only when the flag is 1.
                            If DataTeigi.flag = 1 Then DataTeigi.karitoutal = 0 : DataTeigi.kasitoutal = 0
                            DataTeigi.prngyou = 0
                            wakuprn1(DataTeigi.prngyou, lm, tm, F0, F1, P1, s2, g)
                            If urainsatuflag = 1 Then
                                urainsatuflag = 2
                            Else
                                urainsatuflag = 1
                            End If
                            e.HasMorePages = True : DataTeigi.flag = 1
                        Else
                            wakuprn1(DataTeigi.prngyou, lm, tm, F0, F1, P1, s2, g)
                            If urainsatuflag = 1 Then
                                urainsatuflag = 2
                            Else
                                urainsatuflag = 1
                            End If
                            e.HasMorePages = False
                        End If
                    End If
                ' Flag 7 with a full page means the month total row used the last line. The loop
                ' below advances dummytuki until prndatakakunin rejects a month or the last month
                ' is reached, and then restarts with flag 1 and empty counters.
                Case 7
                    wakuprn1(DataTeigi.prngyou, lm, tm, F0, F1, P1, s2, g)
                    If urainsatuflag = 1 Then
                        urainsatuflag = 2
                    Else
                        urainsatuflag = 1
                    End If
                    e.HasMorePages = True
                    Do While True
                        Select Case DataTeigi.dummytuki
                            Case Val(Trim(Mid(DataTeigi.kaidata.kimatuhi, 3, 2)))
                                DataTeigi.dummytuki = 13
                            Case 12
                                DataTeigi.dummytuki = 1
                            Case Else
                                DataTeigi.dummytuki = DataTeigi.dummytuki + 1
                        End Select
                        prndatakakunin()
                        If DataTeigi.hanteiflag = 0 Then
                            DataTeigi.tukimax = 0 : DataTeigi.prndatano = 0
                            Exit Do
                        ElseIf DataTeigi.dummytuki = tuki2 Or DataTeigi.dummytuki = 13 Then
                            Exit Do
                        End If
                    Loop
                    DataTeigi.flag = 1 : DataTeigi.tukimax = 0 : DataTeigi.prndatano = 0
                    DataTeigi.prngyou = 0
                ' Flags not handled above, such as 0 and 1, end here when the loop ran out of
                ' months, rows or range.
                Case Else
                    ' When the last month is done at the last account or sub-account, this is the
                    ' last page. Otherwise it moves on to the next one and resets pageno.
                    If DataTeigi.prndatano >= DataTeigi.tukimax And (DataTeigi.dummytuki = tuki2 Or DataTeigi.dummytuki = 13) And prnsaigo(kubun) And _
                            (DataTeigi.flag = 0 Or DataTeigi.flag = 9) Then
                        wakuprn1(DataTeigi.prngyou, lm, tm, F0, F1, P1, s2, g)
                        If urainsatuflag = 1 Then
                            urainsatuflag = 2
                        Else
                            urainsatuflag = 1
                        End If
                        e.HasMorePages = False
                    ElseIf DataTeigi.prndatano >= DataTeigi.tukimax And (DataTeigi.dummytuki = tuki2 Or DataTeigi.dummytuki = 13) And Not prnsaigo(kubun) And _
                            DataTeigi.flag <> 0 Then
                        wakuprn1(DataTeigi.prngyou, lm, tm, F0, F1, P1, s2, g)
                        If urainsatuflag = 1 Then
                            urainsatuflag = 2
                        Else
                            urainsatuflag = 1
                        End If
                        e.HasMorePages = prntugi(kubun)
                        DataTeigi.pageno = 0 : DataTeigi.prngyou = 0 : DataTeigi.flag = 0
                    ElseIf DataTeigi.prngyou >= gyousuu And DataTeigi.flag <> 0 Then
                        wakuprn1(DataTeigi.prngyou, lm, tm, F0, F1, P1, s2, g)
                        If urainsatuflag = 1 Then
                            urainsatuflag = 2
                        Else
                            urainsatuflag = 1
                        End If
                        e.HasMorePages = True
                        If DataTeigi.prndatano >= DataTeigi.tukimax Then
                            Select Case DataTeigi.dummytuki
                                Case Val(Trim(Mid(DataTeigi.kaidata.kimatuhi, 3, 2)))
                                    DataTeigi.dummytuki = 13
                                Case 12
                                    DataTeigi.dummytuki = 1
                                Case Else
                                    DataTeigi.dummytuki = DataTeigi.dummytuki + 1
                            End Select
                            DataTeigi.tukimax = 0 : DataTeigi.prndatano = 0
                            prndatanyusen()
                            If DataTeigi.tukimax >= 1 Then
                                If DataTeigi.flag = 1 Then DataTeigi.karitoutal = 0 : DataTeigi.kasitoutal = 0
                                DataTeigi.prngyou = 0
                                If urainsatuflag = 1 Then
                                    urainsatuflag = 2
                                Else
                                    urainsatuflag = 1
                                End If
                                e.HasMorePages = True : DataTeigi.flag = 1
                            Else
                                DataTeigi.prngyou = 0 : DataTeigi.flag = 0
                            End If
                        Else
                            DataTeigi.prngyou = 0 : DataTeigi.flag = 0
                            wakuprn1(DataTeigi.prngyou, lm, tm, F0, F1, P1, s2, g)
                            If urainsatuflag = 1 Then
                                urainsatuflag = 2
                            Else
                                urainsatuflag = 1
                            End If
                            e.HasMorePages = False
                        End If
                    Else
                        wakuprn1(DataTeigi.prngyou, lm, tm, F0, F1, P1, s2, g)
                        If urainsatuflag = 1 Then
                            urainsatuflag = 2
                        Else
                            urainsatuflag = 1
                        End If
                        e.HasMorePages = False
                    End If
            End Select

        End With
        ' Only objects created in this handler are disposed; e.Graphics is left alone.
        F1.Dispose()
        P1.Dispose()
        s2.Dispose()
        F0.Dispose()
        ' e.Graphics is the print controller's: disposing it here makes Mono's cairo end of page fail.
    End Sub


    ' Whether the account (kubun 1) or sub-account (kubun 2) being printed is the last of the range.
    Private Function prnsaigo(ByVal kubun As Integer) As Boolean
        ' Both tests use >=, so a number past the end of the range also counts as the last. For
        ' example, if the range ends at account number 500, account 500 returns True.
        If kubun = 1 Then Return DataTeigi.hyoukamokuno >= prnkamoku2.kamokuno
        Return DataTeigi.hojorenban >= hojono2
    End Function

    ' Moves to the next account or sub-account with entries, so a range that ends on ones
    ' without entries prints no empty page; True when there is one.
    Private Function prntugi(ByVal kubun As Integer) As Boolean
        ' The counter is advanced before prnkakunin, so the check applies to the next account or
        ' sub-account. The hanteiflag it leaves becomes the HasMorePages result.
        If kubun = 1 Then DataTeigi.hyoukamokuno = DataTeigi.hyoukamokuno + 1 Else DataTeigi.hojorenban = DataTeigi.hojorenban + 1
        prnkakunin(kubun)
        Return DataTeigi.hanteiflag = 0
    End Function

    '補助科目を選択  Downキー　Upキー　Enterキー
    Private Sub hojonyu1_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles hojonyu1.KeyDown
        Dim t1 As TextBox = CType(sender, TextBox)
        ' The digits left after removing "hojonyu" from the sender's name select which box's Value
        ' to read. For hojonyu1 this gives "1".
        Dim y1 As String = Trim(t1.Name.Replace("hojonyu", ""))
        Dim s1 As String = ""
        Select Case e.KeyCode
            Case Keys.Down, Keys.Up
                ' Up and Down are passed to hyousentaku with 0 as its first argument.
                hyousentaku(0, e.KeyCode)
            Case Keys.Enter
                Select Case Val(y1)
                    Case 1
                        s1 = hojonyu1.Value
                    Case 2
                        s1 = hojonyu2.Value
                End Select
                ' Only values from 1 to hojomax are accepted. Text that Val reads as 0, or a
                ' number above hojomax, is ignored without a message.
                If Val(s1) >= 1 And Val(s1) <= DataTeigi.hojomax Then
                    hojonyusen(3, Val(s1), 0)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Prints ledger rows for the current month from the journal file, using the row counter
    ''' DataTeigi.prngyou rather than the row argument. It exits with a flag that tells PrintPage
    ''' how the page ended: 2 or 9 for a full page, 5 when the last entry filled it, 7 when the
    ''' month total is next or filled it, and 10 when the last month's total is done.
    ''' </summary>
    Private Sub prnmotodata(ByVal row As Single, ByVal lm As Single, ByVal tm As Single, ByVal sfont As Font, _
                            ByVal sdrawformat As System.Drawing.StringFormat, ByVal g As System.Drawing.Graphics)
        Dim s1 As String : Dim s2, s3 As String : Dim insatuno As Integer : Dim dd As TGsiwake
        Dim uuu As Single = 0
        DataTeigi.DriveRoot = "c:"
        DataTeigi.Sname = DataTeigi.DriveRoot & "\kosumodum" '空の仕訳データ用
        With CsmDocument1
            ' On back pages of a vertical duplex job (urainsatuflag 2), every x position below is
            ' reduced by 9 so the columns sit 9 units further left.
            If DirectCast(CsmDocument1, PrintDocument).PrinterSettings.Duplex = Printing.Duplex.Vertical And urainsatuflag = 2 Then
                uuu = 9 'ウラ面の時
            Else
                uuu = 0
            End If
            Try
                '仕訳元帳データを印刷
                If DataTeigi.tukimax >= 1 Then
                    insatuflag = 1
                    s3 = DataTeigi.Sname & "\tukidata.dum"
                    ' The file is opened in random mode with the record length of the journal
                    ' record, so FileGet can fetch entry n directly by its record number.
                    FileOpen(7, s3, OpenMode.Random, , , Len(DataTeigi.siwake))
                    If DataTeigi.prngyou = 0 Then
                        ' The year is chosen only at the top of a page. Month 13 and months before
                        ' the start month take the year from the first two characters of kimatuhi;
                        ' months from the start month on take it from kaisihi. For a year starting
                        ' in month 4, month 6 uses the start year and month 2 uses the closing
                        ' year.
                        Select Case DataTeigi.dummytuki
                            Case 13
                                DataTeigi.nen = Val(Mid(DataTeigi.kaidata.kimatuhi, 1, 2))
                            Case Is >= Val(Trim(Mid(DataTeigi.kaidata.kaisihi, 3, 2)))
                                DataTeigi.nen = Val(Mid(DataTeigi.kaidata.kaisihi, 1, 2))
                            Case Else
                                DataTeigi.nen = Val(Mid(DataTeigi.kaidata.kimatuhi, 1, 2))
                        End Select
                    End If
                    Do While True
                        ' A month's first row is the carry-forward row. Flag 5 suppresses it
                        ' because that flag means the month is continuing from the previous page.
                        If DataTeigi.prndatano = 0 And DataTeigi.flag <> 5 Then
                            '繰越行を印刷
                            .setfont(sfont, 8, 0, 0, 0)
                            ' A 38-row page uses smaller font sizes throughout, so gyousuu decides
                            ' the font size as well as the page capacity.
                            If gyousuu = 38 Then .setfont(sfont, 5, 0, 0, 0)
                            If DataTeigi.dummytuki = 13 Then
                                s3 = Trim(Str(Val(Mid(DataTeigi.kaidata.kimatuhi, 3, 2))))
                            Else
                                s3 = Trim(Str(DataTeigi.dummytuki))
                            End If
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                            ' The month is padded to two characters and given day 1. Month 4
                            ' becomes " 4. 1", month 11 becomes "11. 1", and month 13 prints the
                            ' closing month instead.
                            If Len(s3) = 1 Then s3 = " " & s3 & ". 1" Else s3 = s3 & ". 1"
                            s2 = s3 '月数　日数
                            If gyousuu = 38 Then .setfont(sfont, 7, 0, 0, 0)
                            .hyoujitext(22 - uuu, (wakugyoukan1 + (DataTeigi.prngyou * gyoukan)), s2, insatuno, lm, tm, sfont, sdrawformat, 0, g)
                            .setfont(sfont, 9, 0, 0, 0)
                            If gyousuu = 38 Then .setfont(sfont, 5, 0, 0, 0)
                            s2 = "前月繰越" '前月残
                            .hyoujitext(62 - uuu, (wakugyoukan3 + (DataTeigi.prngyou * gyoukan)), s2, insatuno, lm, tm, sfont, sdrawformat, 0, g)
                            .setsuumoji(1, sdrawformat)
                            If gyousuu = 38 Then .setfont(sfont, 7, 0, 0, 0)
                            .hyoujinum(192 - uuu, (wakugyoukan1 + (DataTeigi.prngyou * gyoukan)), DataTeigi.maezandata, insatuno, 12, lm, tm, sfont, sdrawformat, 0, g)
                            DataTeigi.flag = 0
                            ' If the carry-forward row used the last line, flag 2 ends the page
                            ' before any entry is read.
                            If DataTeigi.prngyou >= gyousuu Then
                                DataTeigi.flag = 2
                                Exit Do
                            End If
                        End If
                        ' Flag 7 means the month's entries are exhausted. The balance goes on the
                        ' last entry row, and the month total goes on a new row below it.
                        If DataTeigi.flag = 7 Then  '月が変わったらとき
                            .setfont(sfont, 9, 0, 0, 0)
                            If gyousuu = 38 Then .setfont(sfont, 7, 0, 0, 0)
                            .setsuumoji(1, sdrawformat)
                            If DataTeigi.prngyou <> 0 Then
                                '前月残を印刷
                                .hyoujinum(192 - uuu, (wakugyoukan1 + (DataTeigi.prngyou * gyoukan)), DataTeigi.maezandata, insatuno, 12, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                            DataTeigi.prngyou = DataTeigi.prngyou + 1
                            .setsuumoji(0, sdrawformat)
                            ' Month 13 is labelled as the closing-adjustment total rather than a
                            ' numbered month.
                            If DataTeigi.dummytuki = 13 Then
                                s2 = "＜ 決算修正・月計 ＞"
                                .hyoujitext(70 - uuu, (wakugyoukan1 + (DataTeigi.prngyou * gyoukan)), s2, insatuno, lm, tm, sfont, sdrawformat, 0, g)
                                .setsuumoji(1, sdrawformat)
                            Else
                                s2 = "＜ " & Str(DataTeigi.dummytuki) & "　月 計 ＞" '月数　日数
                                .hyoujitext(70 - uuu, (wakugyoukan3 + (DataTeigi.prngyou * gyoukan)), s2, insatuno, lm, tm, sfont, sdrawformat, 0, g)
                            End If
                            .setsuumoji(1, sdrawformat)
                            '貸借残を印刷
                            If gyousuu = 38 Then .setfont(sfont, 7, 0, 0, 0)
                            .hyoujinum(134 - uuu, (wakugyoukan1 + (DataTeigi.prngyou * gyoukan)), DataTeigi.karitoutal, insatuno, 12, lm, tm, sfont, sdrawformat, 0, g)
                            .hyoujinum(164 - uuu, (wakugyoukan1 + (DataTeigi.prngyou * gyoukan)), DataTeigi.kasitoutal, insatuno, 12, lm, tm, sfont, sdrawformat, 0, g)
                            ' A total for the last month, tuki2 or 13, with no entries left ends the
                            ' sub-account. Flag 10 lets PrintPage finish or move on to the next
                            ' sub-account.
                            If DataTeigi.prndatano >= DataTeigi.tukimax And (DataTeigi.dummytuki = tuki2 Or DataTeigi.dummytuki = 13) Then
                                DataTeigi.flag = 10
                                '決算修正で抜ける　終わり
                                Exit Do
                            End If
                        End If
                        ' Flag 1 here means printing goes on. When the record pointer has reached
                        ' the loaded count, the month ends on this page with flag 1 if there is
                        ' room, or with flag 7 if the total row filled it.
                        DataTeigi.flag = 1
                        If DataTeigi.prndatano >= DataTeigi.tukimax Then
                            DataTeigi.flag = 1
                            If DataTeigi.prndatano > DataTeigi.tukimax Then
                                If DataTeigi.prngyou < gyousuu Then GoTo operationb0
                                DataTeigi.flag = 2
                                Exit Do
                            ElseIf DataTeigi.prndatano = DataTeigi.tukimax Then
                                If DataTeigi.prngyou < gyousuu Then
                                    Exit Do
                                Else
                                    DataTeigi.flag = 7
                                    Exit Do
                                End If
                            End If
                        End If
operationb0:
                        '仕訳データをファイルから読み込む
                        DataTeigi.prndatano = DataTeigi.prndatano + 1 : maehi = DataTeigi.siwake.hi
                        FileGet(7, DataTeigi.siwake, DataTeigi.prndatano)
                        DataTeigi.prngyou = DataTeigi.prngyou + 1
                        hyoujidata(DataTeigi.prngyou, lm, tm, sfont, sdrawformat, g)
                        If gyousuu = 38 Then .setfont(sfont, 7, 0, 0, 0)
                        ' The last entry of the month sets flag 7. With room left, the jump to the
                        ' loop end lets the next pass print the month total. On a full page, the
                        ' balance is printed on this row and flag 5 carries the total to the next
                        ' page.
                        If DataTeigi.prndatano >= DataTeigi.tukimax Then
                            .setsuumoji(1, sdrawformat)
                            DataTeigi.flag = 7
                            If DataTeigi.prngyou >= gyousuu Then
                                '次の月の繰越行を印刷
                                .hyoujinum(192 - uuu, (wakugyoukan1 + (DataTeigi.prngyou * gyoukan)), DataTeigi.maezandata, insatuno, 12, lm, tm, sfont, sdrawformat, 0, g)
                                DataTeigi.flag = 5
                                '5はデータ無しの判定
                                Exit Do
                            Else
                                GoTo operationb1
                            End If
                        ElseIf DataTeigi.prngyou >= gyousuu Then
                            .hyoujinum(192 - uuu, (wakugyoukan1 + (DataTeigi.prngyou * gyoukan)), DataTeigi.maezandata, insatuno, 12, lm, tm, sfont, sdrawformat, 0, g)
                            DataTeigi.flag = 9
                            Exit Do
                        End If
operationb1:
                    Loop
                    ' FileClose is reached only through Exit Do. The Catch handles IOException
                    ' alone and shows its message; Finally closes the file after it too.
                    FileClose(7)
                End If
            Catch ex As IOException
                MessageBox.Show(ex.Message, "エラー")
            Finally
                ' The file is opened again on every call, so closing it here keeps handle 7 free
                ' for the next page or after an IOException.
                FileClose(7)
            End Try
        End With
    End Sub

End Class
