' Draws a notes page onto a supplied Graphics through CsmDocument1, taking its data from kaidata
' (period dates and trade name) and from the tyuukidata array (per-item print flags, chosen text
' and amounts). The page has a title, the period line and the trade name, then numbered sections.
' Each section appears only when its tyuukidata entries have insatukakunin set, except the revenue
' and expense section, which is always printed. The shared field prngyou counts printed lines and
' sets each line's vertical row as 50 + prngyou * 5, so the sections stack in the order they are
' called.
Imports CsmCtl

Partial Public Class frmhendou2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only lm, tm, sfont, sdrawformat and g are passed on to the drawing calls. a, row, spen and
    ''' sbrush are not read here.
    ''' </summary>
    Private Sub tyuukiprn(ByVal a As Integer, ByVal row As Single, ByVal lm As Single,
                             ByVal tm As Single, ByVal sfont As Font, ByVal sdrawformat As StringFormat, ByVal spen As Pen,
              ByVal sbrush As SolidBrush, ByVal g As Graphics)

        With CsmDocument1
            .setfont(sfont, 14, 1, 0, 0)
            .setsuumoji(0, sdrawformat)
            Dim t As String
            Dim itemIndex As Integer
            Dim itemText As String
            Dim sh1 As String
            Dim sh2 As String
            Dim sh3 As String


            ' Title line, drawn after switching to the 14-size font; the font goes back to size 10
            ' for the period line.
            t = " 個 別 注 記 表 "
            .hyoujitext(80, 25, t, 0, lm, tm, sfont, sdrawformat, 0, g)

            .setfont(sfont, 10, 0, 0, 0)
            .setsuumoji(0, sdrawformat)
            Dim sk1 As String
            Dim sk2 As String
            Dim sk3 As String
            Dim ks1 As String
            Dim ks2 As String
            Dim ks3 As String
            Dim sgengou As String
            Dim kgengou As String
            ' The period start is cut into three two-character pieces for year, month and day. The
            ' year piece is left-trimmed and padded to two characters, so a year piece of " 5"
            ' becomes "05". The month and day pieces are used as cut.
            sk1 = Mid(kaidata.kaisihi, 1, 2)
            sk2 = Mid(kaidata.kaisihi, 3, 2)
            sk3 = Mid(kaidata.kaisihi, 5, 2)
            sk1 = LTrim(sk1)

            sgengou = "令和"

            If Len(sk1) = 1 Then
                sk1 = "0" & sk1
            End If

            ' The period end is sliced and padded the same way as the start.
            ks1 = Mid(kaidata.kimatuhi, 1, 2)
            ks2 = Mid(kaidata.kimatuhi, 3, 2)
            ks3 = Mid(kaidata.kimatuhi, 5, 2)
            ks1 = LTrim(ks1)

            kgengou = "令和"

            If Len(ks1) = 1 Then
                ks1 = "0" & ks1
            End If
            t = "自. " & sgengou & sk1 & "年" & sk2 & "月" & sk3 & "日　  至. " & kgengou & ks1 & "年" & ks2 & "月" & ks3 & "日"
            .hyoujitext(70, 35, t, 0, lm, tm, sfont, sdrawformat, 0, g)

            .setfont(sfont, 10, 1, 0, 0)
            .setsuumoji(0, sdrawformat)
            t = Trim(kaidata.shogo)
            .hyoujitext(30, 45, t, 0, lm, tm, sfont, sdrawformat, 0, g)

            ' prngyou is a field, not a local, and is reset to zero here. Each printed line first
            ' increments it, so the first body line lands on row 55, the next on 60, and so on. a1
            ' numbers the top-level sections.
            .setfont(sfont, 10, 0, 0, 0)
            .setsuumoji(0, sdrawformat)
            Dim a1 As Integer
            a1 = 0
            prngyou = 0

            ' The valuation heading is printed if any of entries 1 to 3 is flagged, and its
            ' sub-lines are printed per entry. Str adds a leading space for positive numbers, so
            ' section 1 renders as "（ 1）".
            If tyuukidata(1).insatukakunin = True Or tyuukidata(2).insatukakunin = True Or tyuukidata(3).insatukakunin = True Then
                a1 = a1 + 1
                prngyou = prngyou + 1
                t = "（" & Str(a1) & "）資産の評価基準及び評価方法"
                .hyoujitext(40, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If

            If tyuukidata(1).insatukakunin = True Or tyuukidata(2).insatukakunin = True Then
                prngyou = prngyou + 1
                t = "・有価証券の評価基準及び評価方法"
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If

            If tyuukidata(1).insatukakunin = True Then
                prngyou = prngyou + 1
                t = "・時価のあるもの・・" & tyuukidata(1).sentakumoji
                .hyoujitext(50, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If

            If tyuukidata(2).insatukakunin = True Then
                prngyou = prngyou + 1

                t = "・時価のないもの・・" & tyuukidata(2).sentakumoji
                .hyoujitext(50, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If

            If tyuukidata(3).insatukakunin = True Then
                prngyou = prngyou + 1

                t = "・棚卸資産の評価基準及び評価方法・・" & tyuukidata(3).sentakumoji
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)

            End If
            ' The depreciation heading covers entries 4 and 5. Each one flagged adds its own
            ' indented line after the heading.
            If tyuukidata(4).insatukakunin = True Or tyuukidata(5).insatukakunin = True Then
                a1 = a1 + 1
                prngyou = prngyou + 1
                t = "（" & Str(a1) & "）固定資産の減価償却の方法"
                .hyoujitext(40, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)

            End If
            If tyuukidata(4).insatukakunin = True Then
                prngyou = prngyou + 1
                t = "有形固定資産・・" & tyuukidata(4).sentakumoji
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If
            If tyuukidata(5).insatukakunin = True Then
                prngyou = prngyou + 1

                t = "無形固定資産・・" & tyuukidata(5).sentakumoji
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If
            ' Entry 6 is wrapped when the combined label and choice text is longer than 40
            ' characters. The first 40 characters go on one line. The rest goes on the next line,
            ' indented by 40 plus three times the label length.
            If tyuukidata(6).insatukakunin = True Then
                prngyou = prngyou + 1
                Dim a2 As Integer
                Dim sentaku As String
                Dim merehathara As String
                Dim merehaharausira As String
                sentaku = tyuukidata(6).sentakumoji
                itemText = "貸倒れ引当金・・" & Trim(sentaku)

                a2 = Len(itemText)
                If a2 > 40 Then

                    merehathara = Mid("貸倒れ引当金・・" & tyuukidata(6).sentakumoji, 1, 40)
                    merehaharausira = Mid("貸倒れ引当金・・" & tyuukidata(6).sentakumoji, 41, a2)
                    t = merehathara
                    .hyoujitext(40, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                    prngyou = prngyou + 1

                    ' The label "貸倒れ引当金・・" is 8 characters, so the continuation starts at 40 + 8 *
                    ' 3 = 64. For a 50-character text, this gives 40 characters on the first line
                    ' and 10 on the second.
                    itemIndex = Len("貸倒れ引当金・・")

                    t = merehaharausira
                    .hyoujitext(40 + (itemIndex * 3), 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                Else
                    t = "貸倒れ引当金・・" & tyuukidata(6).sentakumoji
                    .hyoujitext(40, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)

                End If

            End If


            ' This section has no flag and always takes the next number. Its three fixed sentence
            ' lines follow it at indent 45.
            a1 = a1 + 1
            prngyou = prngyou + 1
            t = "（" & Str(a1) & "）収益・費用の計上基準"
            .hyoujitext(40, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)

            prngyou = prngyou + 1
            t = "収益および費用の計上に関しては、企業の経営成績を明らかにするため"
            .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)

            prngyou = prngyou + 1
            t = "すべての収益と費用を損益計算書に計上することとし、収益については"
            .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)

            prngyou = prngyou + 1
            t = "実現主義により、費用については発生主義により認識することとしています。"
            .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)

            ' Entry 7 uses the same 40-character wrap as entry 6, but here the section number is
            ' part of the wrapped text.
            If tyuukidata(7).insatukakunin = True Then
                a1 = a1 + 1
                prngyou = prngyou + 1
                Dim itemLen As Integer
                Dim sentaku As String
                Dim merehathara As String
                Dim merehaharausira As String
                sentaku = tyuukidata(7).sentakumoji
                itemText = "（" & Str(a1) & "）リース取引の処理方法・・" & Trim(sentaku)

                itemLen = Len(itemText)
                If itemLen > 40 Then

                    merehathara = Mid("（" & Str(a1) & "）リース取引の処理方法・・" & tyuukidata(7).sentakumoji, 1, 40)
                    merehaharausira = Mid("（" & Str(a1) & "）リース取引の処理方法・・" & tyuukidata(7).sentakumoji, 41, itemLen)
                    t = merehathara
                    .hyoujitext(40, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                    prngyou = prngyou + 1

                    ' For a one-digit a1, the prefix is "（", two characters from Str, "）", ten
                    ' label characters and "・・", which is 16 characters in all. The continuation
                    ' therefore starts at 40 + 16 * 3 = 88.
                    itemIndex = Len("（" & Str(a1) & "）リース取引の処理方法・・")

                    t = merehaharausira
                    .hyoujitext(40 + (itemIndex * 3), 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                Else
                    t = "（" & Str(a1) & "）リース取引の処理方法・・" & tyuukidata(7).sentakumoji
                    .hyoujitext(40, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)

                End If

            End If
            ' setsuumoji switches from 0 to 1 here for the rest of the page, including the amount
            ' lines that follow.
            .setfont(sfont, 10, 0, 0, 0)
            .setsuumoji(1, sdrawformat)

            ' The heading covers entries 9, 10, 11, 14 and 15. Their lines follow in the order 10,
            ' 9, 14, 15, 11, not in index order.
            If tyuukidata(9).insatukakunin = True Or tyuukidata(14).insatukakunin = True Or tyuukidata(10).insatukakunin = True Or tyuukidata(15).insatukakunin = True Or tyuukidata(11).insatukakunin = True Then
                a1 = a1 + 1
                prngyou = prngyou + 1
                t = "（" & Str(a1) & "）" & "その他"
                .hyoujitext(40, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)

            End If

            If tyuukidata(10).insatukakunin = True Then
                prngyou = prngyou + 1
                t = "有形固定資産の減価償却累計額・・"
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                ' Each amount line draws the label at 45, the kingaku value through hyoujinum at
                ' 120, and the unit "円" at 121.
                .hyoujinum(120, 50 + prngyou * 5, tyuukidata(10).kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                t = "円"
                .hyoujitext(121, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If

            If tyuukidata(9).insatukakunin = True Then
                prngyou = prngyou + 1
                t = "受取手形の裏書額・・"
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)

                .hyoujinum(120, 50 + prngyou * 5, tyuukidata(9).kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                t = "円"
                .hyoujitext(121, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If
            If tyuukidata(14).insatukakunin = True Then
                prngyou = prngyou + 1
                t = "受取手形の割引額・・"
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                .hyoujinum(120, 50 + prngyou * 5, tyuukidata(14).kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                t = "円"
                .hyoujitext(121, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If
            If tyuukidata(15).insatukakunin = True Then
                prngyou = prngyou + 1
                t = "役員貸付金・・"
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                .hyoujinum(120, 50 + prngyou * 5, tyuukidata(15).kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                t = "円"
                .hyoujitext(121, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If

            If tyuukidata(11).insatukakunin = True Then
                prngyou = prngyou + 1
                t = "役員等借入金・・"
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                .hyoujinum(120, 50 + prngyou * 5, tyuukidata(11).kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
                t = "円"
                .hyoujitext(121, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If


            ' The consumption tax section is numbered after the amount section, so its number
            ' depends on how many earlier sections printed.
            If tyuukidata(8).insatukakunin = True Then
                a1 = a1 + 1
                prngyou = prngyou + 1
                t = "（" & Str(a1) & "）消費税の会計処理・・" & tyuukidata(8).sentakumoji
                .hyoujitext(40, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)

            End If

            If tyuukidata(16).insatukakunin = True Then
                a1 = a1 + 1
                prngyou = prngyou + 1
                t = "（" & Str(a1) & "）事業年度の末日における発行済株式の種類及び総数"
                .hyoujitext(40, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)

                prngyou = prngyou + 1
                ' Trim removes the leading space that Str puts on positive numbers, so the share
                ' count sits directly against the label.
                t = "普通株式" & "　" & Trim(Str(tyuukidata(16).kingaku)) & "株"
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)

            End If

            If tyuukidata(17).insatukakunin = True Then

                a1 = a1 + 1
                prngyou = prngyou + 1
                t = "（" & Str(a1) & "）事業年度の末日後に行う剰余金の配当に関する事項"
                .hyoujitext(40, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                ' The meeting date is stored in kingaku as a number. A five-digit value is padded
                ' to six before slicing, so 50625 becomes "050625" and then 05, 06, 25.
                itemText = Trim(Str(tyuukidata(17).kingaku))

                If Len(itemText) = 5 Then
                    itemText = "0" & itemText
                End If

                sh1 = Mid(itemText, 1, 2)
                sh2 = Mid(itemText, 3, 2)
                sh3 = Mid(itemText, 5, 2)

                prngyou = prngyou + 1
                t = "令和" & sh1 & "年" & sh2 & "月" & sh3 & "日開催の定時株主総会において、次のとおり決議しております。"
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                prngyou = prngyou + 1
                t = "・普通株式の配当に関する事項"
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                prngyou = prngyou + 1
                ' The total dividend is (entry 12 + entry 13) times the share count in entry 16;
                ' for example, (10 + 2) * 1000 = 12000. This uses entry 13's kingaku whether or
                ' not its flag is set, while the commemorative and combined lines below print only
                ' when it is set.
                t = "①　配当金の総額・・" & Trim(Str((tyuukidata(12).kingaku + tyuukidata(13).kingaku) * tyuukidata(16).kingaku)) & "円"
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                prngyou = prngyou + 1
                t = "②　配当金の原資・・利益剰余金"
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                prngyou = prngyou + 1
                t = "③　１株当りの普通配当金額・・" & Trim(Str(tyuukidata(12).kingaku)) & "円"
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                If tyuukidata(13).insatukakunin = True Then
                    prngyou = prngyou + 1
                    t = " 　　１株当りの記念配当金額・・" & Trim(Str(tyuukidata(13).kingaku)) & "円"
                    .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                    prngyou = prngyou + 1
                    t = " 　　１株当りの合計配当金額・・" & Trim(Str(tyuukidata(12).kingaku + tyuukidata(13).kingaku)) & "円"
                    .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
                End If
                ' The base date comes from the period end, converted with Str and padded to six
                ' digits like the meeting date.
                itemText = Trim(Str(kaidata.kimatuhi))
                If Len(itemText) = 5 Then
                    itemText = "0" & itemText
                End If


                sh1 = Mid(itemText, 1, 2)
                If Len(sh1) = 1 Then
                    sh1 = "0" & sh1
                End If

                sh2 = Mid(itemText, 3, 2)
                sh3 = Mid(itemText, 5, 2)
                prngyou = prngyou + 1
                t = "④　基　準　日・・・・・" & "令和" & sh1 & "年" & sh2 & "月" & sh3 & "日"
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If

            ' Entry 18 adds the line marked ⑤ without taking a new section number. Because it is
            ' checked separately from entry 17, it prints even when the dividend section above did
            ' not.
            If tyuukidata(18).insatukakunin = True Then
                itemText = Trim(Str(tyuukidata(18).kingaku))
                If Len(itemText) = 5 Then
                    itemText = "0" & itemText
                End If

                sh1 = Mid(itemText, 1, 2)

                sh2 = Mid(itemText, 3, 2)
                sh3 = Mid(itemText, 5, 2)
                prngyou = prngyou + 1
                t = "⑤　効力発生日・・・・" & "令和" & sh1 & "年" & sh2 & "月" & sh3 & "日"
                .hyoujitext(45, 50 + prngyou * 5, t, 0, lm, tm, sfont, sdrawformat, 0, g)
            End If


        End With
    End Sub

End Class
