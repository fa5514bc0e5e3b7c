' Prints a profit and loss statement onto a Graphics surface through CsmDocument1, walking the
' same account range twice. The first pass calls teigikesan.sonekikeisan and then counts every row
' that will appear (each nonzero account and each nonzero subtotal) to pick a row pitch that fits
' the statement. The second pass draws the header, section headings, account lines, subtotals and
' rules in order, using DataTeigi.prngyou as the shared row cursor. Each account amount is fetched
' by teigisisan.sikamokunyusen into DataTeigi.toukamokuzan, so it must be read before the next
' fetch. The final row count goes to sonekiwaku with the same drawing objects.
Partial Public Class frmhendou2
    Inherits System.Windows.Forms.Form

	Private Sub sonekiprn(ByVal a As Integer, ByVal row As Single, ByVal lm As Single, ByVal tm As Single, _
									 ByVal sfont As System.Drawing.Font, ByVal sdrawformat As System.Drawing.StringFormat, _
									 ByVal spen As System.Drawing.Pen, ByVal sbrush As System.Drawing.SolidBrush, _
									 ByVal g As System.Drawing.Graphics)

		Dim kamokucount As Integer
		Dim fkmk As System.String
		Dim linetop As Single

		' Vertical lift for rules, so each one sits 2 units above the top of the next row band.
		Dim keta As Single = 2
		'h20.10.13修正
		Dim c As CsmCtl.CsmDocument = CsmDocument1
		' Runs before any teigikesan total is read, since both the counting pass and the drawing
		' pass test those totals.
		teigikesan.sonekikeisan()
		' prngyou serves here as a row counter; it is reset at the start of drawing and then
		' reused as the row cursor.
		DataTeigi.prngyou = 0
		DataTeigi.prngyou = DataTeigi.prngyou
		' When the loop reaches 118 it jumps to 196, the body runs for 196, and Next moves on to
		' 197, so 118 to 195 are never fetched. This range must match the drawing loop, or the row
		' count and the drawn rows will differ.
		For kamokucount = 105 To 215
			If kamokucount = 118 Then
				kamokucount = 196
			End If
			' Loads one account into DataTeigi.toukamokuzan; accounts whose amount is zero are
			' neither counted nor printed.
			teigisisan.sikamokunyusen(2, kamokucount, 13)

			If DataTeigi.toukamokuzan.kingaku <> 0 Then
				DataTeigi.prngyou = DataTeigi.prngyou + 1
			End If
		Next


		' Each nonzero subtotal adds one row, matching the single heading or total row it produces
		' in the drawing pass.
		If teigikesan.uriagegoukei <> 0 Then
			DataTeigi.prngyou = DataTeigi.prngyou + 1
		End If

		If teigikesan.uriagegenka <> 0 Then
			DataTeigi.prngyou = DataTeigi.prngyou + 1
		End If
		If teigikesan.siiregoukei <> 0 Then
			DataTeigi.prngyou = DataTeigi.prngyou + 1
		End If
		' Manufacturing cost needs its own row plus the purchases total row. siiregoukei is tested
		' here before the drawing pass adds seizougenka into it, so when purchases are zero the
		' total row is not yet counted. Example: siiregoukei 0 and seizougenka 500 give 2 rows,
		' the cost line and a total of 500.
		If teigikesan.seizougenka <> 0 Then
			If teigikesan.siiregoukei <> 0 Then
				DataTeigi.prngyou = DataTeigi.prngyou + 1
			Else
				DataTeigi.prngyou = DataTeigi.prngyou + 2
			End If
		End If
		If teigikesan.uriagesourieki <> 0 Then
			DataTeigi.prngyou = DataTeigi.prngyou + 1
		End If
		If teigikesan.hankanhigoukei <> 0 Then
			DataTeigi.prngyou = DataTeigi.prngyou + 1
		End If
		If teigikesan.eigyourieki <> 0 Then
			DataTeigi.prngyou = DataTeigi.prngyou + 1
		End If

		If teigikesan.gairiekigoukei <> 0 Then
			DataTeigi.prngyou = DataTeigi.prngyou + 1
		End If
		If teigikesan.gaihiyougoukei <> 0 Then
			DataTeigi.prngyou = DataTeigi.prngyou + 1
		End If
		If teigikesan.keijyourieki <> 0 Then
			DataTeigi.prngyou = DataTeigi.prngyou + 1
		End If
		If teigikesan.tokuriekigoukei <> 0 Then
			DataTeigi.prngyou = DataTeigi.prngyou + 1
		End If

		If teigikesan.tokusonsitugoukei <> 0 Then
			DataTeigi.prngyou = DataTeigi.prngyou + 1
		End If
		If teigikesan.maetoukirieki <> 0 Then
			DataTeigi.prngyou = DataTeigi.prngyou + 1
		End If
		If teigisisan.toukirieki <> 0 Then
			DataTeigi.prngyou = DataTeigi.prngyou + 1
		End If

		teigikesan.maxprngyou = DataTeigi.prngyou

		' With no rows the pitch defaults to 10, which avoids dividing by zero.
		If teigikesan.maxprngyou = 0 Then
			teigikesan.prngyoukankaku = 10
		Else
			' Int floors the pitch so all rows fit in 200 units. Example: 25 rows give 8; 15 rows
			' give 13, which the cap below cuts to 10.
			teigikesan.prngyoukankaku = Int(200 / teigikesan.maxprngyou)
		End If
		If teigikesan.prngyoukankaku >= 10 Then
			teigikesan.prngyoukankaku = 10
		End If
		' Offset that places text inside its row band: pitch minus 3, halved. A pitch of 10 gives
		' 3, a pitch of 8 gives 2, and a pitch of 4 gives 1, which is below 2 and so becomes 0.
		teigikesan.prniti = teigikesan.prngyoukankaku - 3
		If teigikesan.prniti < 2 Then
			teigikesan.prniti = 0
		Else
			teigikesan.prniti = Int(teigikesan.prniti / 2)
		End If

		c.setfont(sfont, 10, 0, 0, 0)
		c.setsuumoji(1, sdrawformat)

		' Row 0 is the column header row; every later row increments the cursor before drawing.
		DataTeigi.prngyou = 0
		fkmk = "科  　  　　目"
		' Every text row uses y = 45 + prniti + row * pitch. Example: pitch 10 at row 3 gives 45 +
		' 3 + 30 = 78.
		c.hyoujitext(60, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
		fkmk = "金　　　    額"
		c.hyoujitext(140, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
		' The sales heading gets a row only when the sales total is nonzero; when gyousyu is "3"
		' the completed-work wording is used instead.
		If teigikesan.uriagegoukei <> 0 Then
			DataTeigi.prngyou = DataTeigi.prngyou + 1
			If DataTeigi.kaidata.gyousyu = "3" Then
				fkmk = "【 　完成工事高 　】"
				c.hyoujitext(32, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
			Else
				fkmk = "【 　売　上　高 　】"
				c.hyoujitext(32, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
			End If
		End If


		' Same range and skip as the counting loop, so rows drawn equal rows counted.
		For kamokucount = 105 To 215
			If kamokucount = 118 Then
				kamokucount = 196
			End If
			teigisisan.sikamokunyusen(2, kamokucount, 13)

			If DataTeigi.toukamokuzan.kingaku <> 0 Then
				DataTeigi.prngyou = DataTeigi.prngyou + 1
				' Account 211 is indented to x 70 and its amount goes in the outer column at 185;
				' all other accounts sit at 40 with amounts in the inner column at 150.
				Select Case kamokucount
					Case 211
						fkmk = DataTeigi.kamoku(kamokucount).kamokumei
						c.hyoujitext(70, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
					Case Else
						fkmk = DataTeigi.kamoku(kamokucount).kamokumei
						c.hyoujitext(40, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
				End Select

				Select Case kamokucount
					Case 117
						c.hyoujinum(150, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
					Case 211
						c.hyoujinum(185, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
					Case Else
						c.hyoujinum(150, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, DataTeigi.toukamokuzan.kingaku, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
				End Select
			End If

			' Subtotals are keyed to the last account code of each group and run whether or not
			' that account was nonzero. A group total is therefore drawn on the current row, the
			' last line printed for that group.
			Select Case kamokucount
				Case 109
					If teigikesan.uriagegoukei <> 0 Then
						c.hyoujinum(185, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, teigikesan.uriagegoukei, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
						' linetop is the top of the next row band without the prniti offset;
						' lifting it by keta puts the rule just above that row. Example: pitch 10
						' at row 4 gives 45 + 50 - 2 = 93.
						linetop = 45 + teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1)
						' Rules from 120 to 155 underline the inner amount column; rules running
						' to 190 come before profit rows in the outer column.
						c.hyouLine(120, linetop - keta, 155, linetop - keta, 0, 0, lm, tm, spen, sbrush, g)
					End If
					If teigikesan.uriagegenka <> 0 Then
						DataTeigi.prngyou = DataTeigi.prngyou + 1
						fkmk = "【 売　上　原　価 】"
						c.hyoujitext(32, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
					End If

				Case 116

					' Manufacturing cost gets its own row before the purchases total, which
					' matches the extra row counted in the first pass.
					If teigikesan.seizougenka <> 0 Then
						DataTeigi.prngyou = DataTeigi.prngyou + 1
						If DataTeigi.kaidata.gyousyu = "3" Then
							fkmk = "当期完成工事原価"
							c.hyoujitext(40, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
						Else
							fkmk = "当期製品製造原価"
							c.hyoujitext(40, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
						End If

						c.hyoujinum(150, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, teigikesan.seizougenka, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
					End If
					' Writes the sum back into teigikesan.siiregoukei, so the total row shows
					' purchases plus manufacturing cost and the shared field keeps the combined
					' value afterward.
					teigikesan.siiregoukei = teigikesan.siiregoukei + teigikesan.seizougenka
					If teigikesan.siiregoukei <> 0 Then
						linetop = 45 + teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1)

						c.hyouLine(120, linetop - keta, 155, linetop - keta, 0, 0, lm, tm, spen, sbrush, g)
						DataTeigi.prngyou = DataTeigi.prngyou + 1
						fkmk = "＊＊＊合計＊＊＊"
						c.hyoujitext(40, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
						c.hyoujinum(150, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, teigikesan.siiregoukei, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
					End If
				Case 117
					If teigikesan.uriagegenka <> 0 Then
						' The cost-of-sales total is drawn in the outer column on the row of the
						' last cost line.
						c.hyoujinum(185, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, teigikesan.uriagegenka, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
					End If
					If teigikesan.uriagesourieki <> 0 Then
						linetop = 45 + teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1)
						c.hyouLine(120, linetop - keta, 190, linetop - keta, 0, 0, lm, tm, spen, sbrush, g)
						DataTeigi.prngyou = DataTeigi.prngyou + 1
						fkmk = "売 上 総 利 益"
						c.hyoujitext(70, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
						c.hyoujinum(185, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, teigikesan.uriagesourieki, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
					End If
					' The SG&A heading carries its total on the same row, so no separate total row
					' is counted for it.
					If teigikesan.hankanhigoukei <> 0 Then
						DataTeigi.prngyou = DataTeigi.prngyou + 1
						fkmk = "【 販売費及び一般管理費 】 "
						c.hyoujitext(32, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
						c.hyoujinum(185, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, teigikesan.hankanhigoukei, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
					End If
					If teigikesan.eigyourieki <> 0 Then
						linetop = 45 + teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1)
						c.hyouLine(155, linetop - keta, 190, linetop - keta, 0, 0, lm, tm, spen, sbrush, g)
						DataTeigi.prngyou = DataTeigi.prngyou + 1
						fkmk = "営業利益 "
						c.hyoujitext(70, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
						c.hyoujinum(185, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, teigikesan.eigyourieki, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
					End If
					If teigikesan.gairiekigoukei <> 0 Then
						DataTeigi.prngyou = DataTeigi.prngyou + 1
						fkmk = "【 営業外収益 】 "
						c.hyoujitext(32, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
					End If
				' Closes non-operating income: its total goes on the row of the last income
				' account, then the expense heading follows.
				Case 199
					If teigikesan.gairiekigoukei <> 0 Then
						c.hyoujinum(185, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, teigikesan.gairiekigoukei, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
						linetop = 45 + teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1)
						c.hyouLine(120, linetop - keta, 155, linetop - keta, 0, 0, lm, tm, spen, sbrush, g)
					End If
					If teigikesan.gaihiyougoukei <> 0 Then
						DataTeigi.prngyou = DataTeigi.prngyou + 1
						fkmk = "【 営業外費用 】 "
						c.hyoujitext(32, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
					End If
				' Closes non-operating expenses, then prints ordinary profit and opens the
				' extraordinary gains section.
				Case 203

					If teigikesan.gaihiyougoukei <> 0 Then
						c.hyoujinum(185, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, teigikesan.gaihiyougoukei, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
						linetop = 45 + teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1)
						c.hyouLine(120, linetop - keta, 155, linetop - keta, 0, 0, lm, tm, spen, sbrush, g)
					End If
					If teigikesan.keijyourieki <> 0 Then
						linetop = 45 + teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1)
						c.hyouLine(155, linetop - keta, 190, linetop - keta, 0, 0, lm, tm, spen, sbrush, g)
						DataTeigi.prngyou = DataTeigi.prngyou + 1
						fkmk = "経常利益"
						c.hyoujitext(70, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
						c.hyoujinum(185, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, teigikesan.keijyourieki, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
					End If
					If teigikesan.tokuriekigoukei <> 0 Then
						DataTeigi.prngyou = DataTeigi.prngyou + 1
						fkmk = "【 特別利益 】 "
						c.hyoujitext(32, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
					End If

				' Closes extraordinary gains and opens the extraordinary losses section.
				Case 207
					If teigikesan.tokuriekigoukei <> 0 Then
						c.hyoujinum(185, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, teigikesan.tokuriekigoukei, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
						linetop = 45 + teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1)
						c.hyouLine(120, linetop - keta, 155, linetop - keta, 0, 0, lm, tm, spen, sbrush, g)
					End If
					If teigikesan.tokusonsitugoukei <> 0 Then
						DataTeigi.prngyou = DataTeigi.prngyou + 1
						fkmk = "【 特別損失 】 "
						c.hyoujitext(32, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
					End If

				' Closes extraordinary losses and prints pre-tax profit under a rule across the
				' outer column.
				Case 210
					If teigikesan.tokusonsitugoukei <> 0 Then
						c.hyoujinum(185, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, teigikesan.tokusonsitugoukei, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
						linetop = 45 + teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1)
						c.hyouLine(120, linetop - keta, 155, linetop - keta, 0, 0, lm, tm, spen, sbrush, g)
					End If
					If teigikesan.maetoukirieki <> 0 Then
						linetop = 45 + teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1)
						c.hyouLine(155, linetop - keta, 190, linetop - keta, 0, 0, lm, tm, spen, sbrush, g)
						DataTeigi.prngyou = DataTeigi.prngyou + 1
						fkmk = "税引前当期純利益"
						c.hyoujitext(70, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
						c.hyoujinum(185, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, teigikesan.maetoukirieki, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
					End If
				Case 211
					' Net profit is read from teigisisan rather than teigikesan, the same source
					' the counting pass tested.
					If teigisisan.toukirieki <> 0 Then
						linetop = 45 + teigikesan.prngyoukankaku * (DataTeigi.prngyou + 1)
						c.hyouLine(155, linetop - keta, 190, linetop - keta, 0, 0, lm, tm, spen, sbrush, g)
						DataTeigi.prngyou = DataTeigi.prngyou + 1
						fkmk = "当期純利益"
						c.hyoujitext(70, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, fkmk, 0, lm, tm, sfont, sdrawformat, 0, g)
						c.hyoujinum(185, 45 + teigikesan.prniti + DataTeigi.prngyou * teigikesan.prngyoukankaku, teigisisan.toukirieki, 0, 12, lm, tm, sfont, sdrawformat, 0, g)
					End If
			End Select
		Next
		' Clears only the local alias; CsmDocument1 itself is unaffected.
		c = Nothing

		' Passes the final row cursor, which equals maxprngyou only when both passes add the same
		' rows.
		Call sonekiwaku(1, DataTeigi.prngyou, lm, tm, sfont, sdrawformat, spen, sbrush, g)

	End Sub
End Class
