' Computes running balances for the six rows on this entry form and updates its key hints and
' description fields, all through shared state in DataTeigi. hyouzankeisan starts from
' DataTeigi.maezandata and carries a balance down the rows. Each flagged row adds or subtracts its
' debit and credit amounts, depending on whether the selected account is an asset. maezankeisan
' reverses row 1's effect directly in maezandata. rangaihelp and okikaetekiyou react to the
' current row and column: one rewrites the hint labels, the other copies, looks up or clears
' account and description text.
Option Strict Off
Option Explicit On

Partial Public Class frmsuitou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Labels for the six entry rows, declared in the order 4, 5, 6, 3, 2, 1; each row has
    ''' karishoumei, karikamomei and karihojomei labels plus two numbered labels.
    ''' </summary>
    Public WithEvents karishoumei4 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents karikamomei4 As System.Windows.Forms.Label
    Public WithEvents karihojomei4 As System.Windows.Forms.Label
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents karishoumei5 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents karikamomei5 As System.Windows.Forms.Label
    Public WithEvents karihojomei5 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents karishoumei6 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents karikamomei6 As System.Windows.Forms.Label
    Public WithEvents karihojomei6 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents karishoumei3 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents karikamomei3 As System.Windows.Forms.Label
    Public WithEvents karihojomei3 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents karishoumei2 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents karikamomei2 As System.Windows.Forms.Label
    Public WithEvents karihojomei2 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents karishoumei1 As System.Windows.Forms.Label
    Public WithEvents lablsuihy8 As System.Windows.Forms.Label
    Public WithEvents karikamomei1 As System.Windows.Forms.Label
    Public WithEvents karihojomei1 As System.Windows.Forms.Label
    Public WithEvents lablsuihy9 As System.Windows.Forms.Label

    ''' <summary>
    ''' Applies row 1's debit and credit to maezandata with the opposite signs to the row 1 step in
    ''' hyouzankeisan, which backs that row out. Example with an asset code: maezandata 1000, debit
    ''' 200, credit 50 gives 850, while hyouzankeisan would show 1150. Each call changes maezandata
    ''' again, so two calls back the row out twice.
    ''' </summary>
    Private Sub maezankeisan()
        Select Case DataTeigi.suikamoku.kamokucode
            ' Codes below 311 or from 711 to 869 take the asset sign rule; every other code,
            ' including 311 to 710 and anything above 869, takes the other rule.
            Case Is < 311, 711 To 869 '資産科目の場合
                DataTeigi.maezandata = DataTeigi.maezandata - CDbl(karikingaku1.Value) + CDbl(kasikingaku1.Value)
            Case Else   '負債、費用の場合
                DataTeigi.maezandata = DataTeigi.maezandata + CDbl(karikingaku1.Value) - CDbl(kasikingaku1.Value)
        End Select
    End Sub
    ''' <summary>
    ''' Sets the hint labels sousa1 to sousa4 for the current cell. In row 1, mode 1 blanks sousa1;
    ''' any other mode shows a copy hint except in columns 9 and 10. Rows other than 1 and 9 change
    ''' nothing.
    ''' </summary>
    Private Sub rangaihelp(ByVal row As Integer, ByVal column As Integer, ByVal mode As Integer)
        Select Case row
            Case 1
                kamokuhelp.Visible = True
                Select Case column
                    Case 1
                        ' sousa1 is overwritten just below by the mode check. sousa4 is not set
                        ' for column 1 and keeps its earlier text.
                        sousa1.Text = "F4 行削除"
                        sousa2.Text = "↓↑行移動"
                        sousa3.Text = "F8 月の変更"
                        If mode = 1 Then
                            sousa1.Text = ""
                        Else
                            sousa1.Text = "+ 複写"
                        End If
                    Case 2, 3, 4, 5, 7, 9, 10
                        If mode = 1 Then
                            sousa1.Text = ""
                        Else
                            Select Case column
                                Case 9, 10
                                    sousa1.Text = ""
                                Case Else
                                    sousa1.Text = "+ 複写"
                            End Select
                        End If
                        sousa2.Text = ""
                        sousa3.Text = ""
                        sousa4.Text = "← 前の項目へ"
                    Case 6, 8
                        If mode = 1 Then
                            sousa1.Text = ""
                        Else
                            sousa1.Text = "F9 複写"
                        End If
                        sousa2.Text = ""
                        sousa3.Text = ""
                        sousa4.Text = "PgUp 前の項目へ"
                End Select

            ' Row 9 only hides the account help; the sousa labels keep their previous text.
            Case 9
                kamokuhelp.Visible = False
        End Select

    End Sub

    ''' <summary>
    ''' Fills zannyu1 to zannyu6 as a running total: row 1 starts from maezandata, and each later
    ''' row starts from the previous row's label. A row is recomputed only when its hyousiwake flag
    ''' is 1. Otherwise its label is untouched, and the next row continues from whatever that label
    ''' already holds. Example with an asset code and maezandata 1000: row 1 with debit 200 and
    ''' credit 50 gives 1150; row 2 with credit 300 then gives 850.
    ''' </summary>
    Private Sub hyouzankeisan()
        Dim tmpkarikin As String
        Dim tmpkasikin As String
        Dim tmpkin As String

        ' With Option Strict Off, the values convert to strings implicitly. Val later reads only
        ' their leading numeric part and gives 0 when there is none.
        tmpkarikin = karikingaku1.Value
        tmpkasikin = kasikingaku1.Value
        If DataTeigi.hyousiwake(1).flag = 1 Then
            Select Case DataTeigi.suikamoku.kamokucode
                Case Is < 311, 711 To 869 '資産科目の場合
                    ' Str leaves a leading space on non-negative results; later rows read the text
                    ' back through Val.
                    tmpkin = Str(DataTeigi.maezandata + Val(tmpkarikin) - Val(tmpkasikin))
                Case Else   '負債、費用の場合
                    tmpkin = Str(DataTeigi.maezandata - Val(tmpkarikin) + Val(tmpkasikin))
            End Select
            zannyu1.Text = tmpkin
        End If
        ' Reading the label rather than tmpkin means an unflagged row passes its existing
        ' displayed balance to the next row.
        tmpkin = zannyu1.Value
        tmpkarikin = karikingaku2.Value
        tmpkasikin = kasikingaku2.Value
        If DataTeigi.hyousiwake(2).flag = 1 Then
            Select Case DataTeigi.suikamoku.kamokucode
                Case Is < 311, 711 To 869 '資産科目の場合
                    tmpkin = Str(Val(tmpkin) + Val(tmpkarikin) - Val(tmpkasikin))
                Case Else   '負債、費用の場合
                    tmpkin = Str(Val(tmpkin) - Val(tmpkarikin) + Val(tmpkasikin))
            End Select
            zannyu2.Text = tmpkin
        End If
        tmpkin = zannyu2.Value
        tmpkarikin = karikingaku3.Value
        tmpkasikin = kasikingaku3.Value
        If DataTeigi.hyousiwake(3).flag = 1 Then
            Select Case DataTeigi.suikamoku.kamokucode
                Case Is < 311, 711 To 869 '資産科目の場合
                    tmpkin = Str(Val(tmpkin) + Val(tmpkarikin) - Val(tmpkasikin))
                Case Else   '負債、費用の場合
                    tmpkin = Str(Val(tmpkin) - Val(tmpkarikin) + Val(tmpkasikin))
            End Select
            zannyu3.Text = tmpkin
        End If
        tmpkin = zannyu3.Value
        tmpkarikin = karikingaku4.Value
        tmpkasikin = kasikingaku4.Value
        If DataTeigi.hyousiwake(4).flag = 1 Then
            Select Case DataTeigi.suikamoku.kamokucode
                Case Is < 311, 711 To 869 '資産科目の場合
                    tmpkin = Str(Val(tmpkin) + Val(tmpkarikin) - Val(tmpkasikin))
                Case Else   '負債、費用の場合
                    tmpkin = Str(Val(tmpkin) - Val(tmpkarikin) + Val(tmpkasikin))
            End Select
            zannyu4.Text = tmpkin
        End If
        tmpkin = zannyu4.Value
        tmpkarikin = karikingaku5.Value
        tmpkasikin = kasikingaku5.Value
        If DataTeigi.hyousiwake(5).flag = 1 Then
            Select Case DataTeigi.suikamoku.kamokucode
                Case Is < 311, 711 To 869 '資産科目の場合
                    tmpkin = Str(Val(tmpkin) + Val(tmpkarikin) - Val(tmpkasikin))
                Case Else   '負債、費用の場合
                    tmpkin = Str(Val(tmpkin) - Val(tmpkarikin) + Val(tmpkasikin))
            End Select
            zannyu5.Text = tmpkin
        End If
        tmpkin = zannyu5.Value
        tmpkarikin = karikingaku6.Value
        tmpkasikin = kasikingaku6.Value
        If DataTeigi.hyousiwake(6).flag = 1 Then
            Select Case DataTeigi.suikamoku.kamokucode
                Case Is < 311, 711 To 869 '資産科目の場合
                    tmpkin = Str(Val(tmpkin) + Val(tmpkarikin) - Val(tmpkasikin))
                Case Else   '負債、費用の場合
                    tmpkin = Str(Val(tmpkin) - Val(tmpkarikin) + Val(tmpkasikin))
            End Select
            zannyu6.Text = tmpkin
        End If

    End Sub

    ''' <summary>
    ''' Handles the current cell on line number column. Row 1 shows the account name and runs a
    ''' lookup. Row 3 copies the description from the line above, row 5 fetches a description by
    ''' number, and row 9 clears a description number. Other rows and columns do nothing.
    ''' </summary>
    Private Sub okikaetekiyou(ByVal row As Integer, ByVal column As Integer)

        Select Case row  '各行ごとの処理
            Case 1 '借方行
                Select Case column
                    Case 1  '借方科目
                        ' Mid keeps at most the first four characters of the name. The lookup uses
                        ' mode 1 with this line's debit account code.
                        lblkamo.Text = Mid(karikamomei1.Text, 1, 4)
                        tekiyounyusen(1, karikamoku1.Value, 0)

                    Case 2
                        lblkamo.Text = Mid(karikamomei2.Text, 1, 4)
                        tekiyounyusen(1, karikamoku2.Value, 0)

                    Case 3
                        lblkamo.Text = Mid(karikamomei3.Text, 1, 4)
                        tekiyounyusen(1, karikamoku3.Value, 0)

                    Case 4
                        lblkamo.Text = Mid(karikamomei4.Text, 1, 4)
                        tekiyounyusen(1, karikamoku4.Value, 0)

                    Case 5
                        lblkamo.Text = Mid(karikamomei5.Text, 1, 4)
                        tekiyounyusen(1, karikamoku5.Value, 0)

                    Case 6
                        lblkamo.Text = Mid(karikamomei6.Text, 1, 4)
                        tekiyounyusen(1, karikamoku6.Value, 0)

                End Select
            Case 3 '摘要行
                Select Case column
                    Case 2  '摘要利用
                        ' The line takes the text from the line above and clears its own number,
                        ' so the copied text is no longer tied to a numbered entry. Column 1 has
                        ' no case because no line precedes it.
                        tekiyouban2.Text = "" '※ はこれに対応
                        tekiyoumei2.Text = tekiyoumei1.Text

                    Case 3  '摘要利用
                        tekiyouban3.Text = "" '※ はこれに対応
                        tekiyoumei3.Text = tekiyoumei2.Text

                    Case 4  '摘要利用
                        tekiyouban4.Text = "" '※ はこれに対応
                        tekiyoumei4.Text = tekiyoumei3.Text

                    Case 5  '摘要利用
                        tekiyouban5.Text = "" '※ はこれに対応
                        tekiyoumei5.Text = tekiyoumei4.Text

                    Case 6  '摘要利用
                        tekiyouban6.Text = "" '※ はこれに対応
                        tekiyoumei6.Text = tekiyoumei5.Text

                End Select

            Case 5  '摘要行
                Select Case column
                    Case 1  '摘要選択
                        ' DescriptionBuffer.mei is read only after tekiyounyusen is called with
                        ' mode 3 and this line's number, so the name shown is whatever that shared
                        ' buffer holds when the call returns.
                        tekiyounyusen(3, tekiyouban1.Value, 0)
                        tekiyoumei1.Text = Trim(DataTeigi.DescriptionBuffer.mei) '摘要項目に代入

                    Case 2  '摘要選択
                        tekiyounyusen(3, tekiyouban2.Value, 0)
                        tekiyoumei2.Text = Trim(DataTeigi.DescriptionBuffer.mei)  '摘要項目に代入

                    Case 3  '摘要選択
                        tekiyounyusen(3, tekiyouban3.Value, 0)
                        tekiyoumei3.Text = Trim(DataTeigi.DescriptionBuffer.mei)  '摘要項目に代入

                    Case 4  '摘要選択
                        tekiyounyusen(3, tekiyouban4.Value, 0)
                        tekiyoumei4.Text = Trim(DataTeigi.DescriptionBuffer.mei)  '摘要項目に代入

                    Case 5  '摘要選択
                        tekiyounyusen(3, tekiyouban5.Value, 0)
                        tekiyoumei5.Text = Trim(DataTeigi.DescriptionBuffer.mei)  '摘要項目に代入

                    Case 6  '摘要選択
                        tekiyounyusen(3, tekiyouban6.Value, 0)
                        tekiyoumei6.Text = Trim(DataTeigi.DescriptionBuffer.mei)  '摘要項目に代入

                End Select

            Case 9
                Select Case column
                    Case 1  '摘要を削除
                        ' Only the number is cleared; the description text in tekiyoumei1 stays as
                        ' shown, and columns 2 to 6 do the same for their lines.
                        tekiyouban1.Text = ""

                    Case 2  '摘要を削除
                        tekiyouban2.Text = ""

                    Case 3  '摘要を削除
                        tekiyouban3.Text = ""
                    Case 4  '摘要を削除
                        tekiyouban4.Text = ""

                    Case 5  '摘要を削除
                        tekiyouban5.Text = ""

                    Case 6  '摘要を削除
                        tekiyouban6.Text = ""

                End Select

        End Select
    End Sub


End Class
