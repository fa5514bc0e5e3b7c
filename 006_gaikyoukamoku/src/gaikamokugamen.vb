Imports System.Reflection
''' <summary>
''' What the four pages of the mapping share. Pages 1 to 3 have the controls of page 4 and no
''' designer code of their own, so they take page 4's. Pages 2 and 4 show a page and take a code
''' with the routines below (pages 1 and 3 keep their own copies of the same steps).
''' </summary>
Module gaikamokugamen

    ''' <summary>
    ''' The first item of each page less one (page 1 items 1-9, page 2 10-15, page 3 16-24, page 4
    ''' 25-28). Each item owns three code slots, so page n's slots start after hajime(n) * 3.
    ''' </summary>
    Private hajime() As Integer = {0, 0, 9, 15, 24, 28}

    ''' <summary>
    ''' Builds a frmgaikamoku4 page and hands each of its WithEvents controls to the same-named field
    ''' of saki; the setter unhooks page 4's handlers and hooks saki's Handles clauses. saki then
    ''' holds the page with the title given.
    ''' </summary>
    Sub gamensakusei(ByVal saki As Form, ByVal title As String)
        Dim moto As New frmgaikamoku4
        Dim fl As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly
        For Each p As PropertyInfo In GetType(frmgaikamoku4).GetProperties(fl)
            If GetType(Control).IsAssignableFrom(p.PropertyType) Then
                Dim c As Object = p.GetValue(moto, Nothing)
                p.SetValue(moto, Nothing, Nothing)
                saki.GetType().GetProperty(p.Name, fl).SetValue(saki, c, Nothing)
            End If
        Next
        saki.SuspendLayout()
        saki.AutoScaleDimensions = moto.AutoScaleDimensions
        saki.AutoScaleMode = moto.AutoScaleMode
        saki.ClientSize = moto.ClientSize
        saki.Controls.AddRange(moto.Controls.Cast(Of Control)().ToArray())
        saki.Text = title
        saki.ResumeLayout(False)
        moto.Dispose()
    End Sub

    ''' <summary>
    ''' dataokikae of pages 2 and 4: a = 0 fills the item names, 1 and 2 put s into the b-th name
    ''' label of Tag 1 (gaikamoku1) or Tag 2 (gaikamoku2) in kamo, 3 shows page b: its item names in
    ''' koumoku and the codes and names of its slots in kamo, the rest blank.
    ''' </summary>
    Sub gaikamokuokikae(ByVal koumoku As Control, ByVal kamo As Control, ByVal gaikoumoku() As String, ByVal a As Integer, ByVal b As Integer, ByVal s As String)
        Dim no(2) As Integer
        Select Case a
            Case 0
                '全ての科目名の設定
                Array.Copy(Split(",売上（収入）高,上記のうち兼業,期首棚卸高,原材料費,労務費,外注費,期末棚卸高,減価償却費,地代家賃・租税公課,役員報酬,従業員給料,交際費,減価償却費,地代家賃・租税公課,支払利息割引料,現金預金,受取手形,売掛金,棚卸資産（未成工事）,貸付金,建物,機械装置,車両・船舶,土地,支払手形,買掛金,個人借入金,その他借入金", ","), gaikoumoku, 29)
            Case 1, 2
                For Each p As Control In kamo.Controls
                    If TypeOf p Is Label AndAlso Val(p.Tag) = a Then
                        no(a) = no(a) + 1
                        If no(a) = b Then p.Text = s
                    End If
                Next
            Case 3
                Dim kosuu As Integer = hajime(b + 1) - hajime(b)
                Dim nl(2) As Integer
                '科目データ
                For Each p As Control In koumoku.Controls
                    If TypeOf p Is Label Then
                        no(0) = no(0) + 1
                        p.Text = If(no(0) <= kosuu, gaikoumoku(hajime(b) + no(0)), "")
                    End If
                Next
                '登記簿科目を表示（コードの欄と科目名の欄はそれぞれに数える）
                For Each p As Control In kamo.Controls
                    Dim t As Integer = Val(p.Tag)
                    If t <> 1 And t <> 2 Then
                        If TypeOf p Is TextBox Then p.Text = ""
                    ElseIf TypeOf p Is TextBox Then
                        no(t) = no(t) + 1
                        p.Text = If(no(t) > kosuu * 3, "", CStr(If(t = 1, gaikamoku1, gaikamoku2)(hajime(b) * 3 + no(t)).kamokucode))
                    ElseIf TypeOf p Is Label Then
                        nl(t) = nl(t) + 1
                        p.Text = If(nl(t) > kosuu * 3, "", If(t = 1, gaikamoku1, gaikamoku2)(hajime(b) * 3 + nl(t)).hyoukamomei)
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Enter in a code box of page gaikoumokuno (pages 2 and 4): a code found in kamoku puts that
    ''' account into the box's slot (Tag 1 boxes gaikamoku1, Tag 2 boxes gaikamoku2) and its name
    ''' into the box's label in kamo, an empty box clears both, and an unknown code changes nothing.
    ''' A box past the page's items (pages 2 and 4 leave them blank) has no slot and takes nothing.
    ''' </summary>
    Sub gaikamokunyu(ByVal txt As TextBox, ByVal kamo As Control)
        Dim t As Integer = Val(txt.Tag)
        Dim bango As Integer = Val(txt.Name.Replace("karakamokunyu", "").Replace("madekamokunyu", ""))
        Dim slot() As AccountRecord = If(t = 1, gaikamoku1, gaikamoku2)
        Dim no As Integer = hajime(gaikoumokuno) * 3 + bango
        If bango > (hajime(gaikoumokuno + 1) - hajime(gaikoumokuno)) * 3 Then Exit Sub
        If txt.Text = "" Then
            '何も選択しない場合入力は全てクリアされる
            slot(no).kakunin = 0
            slot(no).kamokuno = 0
            slot(no).kamokucode = 0
            slot(no).kamokumei = ""
            slot(no).hyoukamomei = ""
            Call gaikamokuokikae(Nothing, kamo, Nothing, t, bango, "")
            Exit Sub
        End If
        For i As Integer = 1 To 216
            If Val(txt.Text) = kamoku(i).kamokucode Then
                senkamoku = kamoku(i)
                slot(no) = senkamoku
                Call gaikamokuokikae(Nothing, kamo, Nothing, t, bango, senkamoku.hyoukamomei)
                Exit Sub
            End If
        Next
    End Sub

End Module

Partial Public Class frmgaikamoku1
    Private Sub InitializeComponent()
        Call gamensakusei(Me, "科目登録１")
        Button1.Visible = False
        Button2.Visible = True
    End Sub
End Class

Partial Public Class frmgaikamoku2
    Private Sub InitializeComponent()
        Call gamensakusei(Me, "科目登録２")
        Button2.Visible = True
    End Sub
End Class

Partial Public Class frmgaikamoku3
    Private Sub InitializeComponent()
        Call gamensakusei(Me, "科目登録３")
        Button2.Visible = True
    End Sub
End Class
