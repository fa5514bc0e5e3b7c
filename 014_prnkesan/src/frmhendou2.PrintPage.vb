' Draws one page of the print job each time the print document raises its page event. The
' form-level value insatuyousi picks which drawing routine runs, and every routine receives the
' same layout values, font, format, pen, brush and graphics. The shared row counter prngyou is
' reset afterwards.
Option Explicit On

Partial Public Class frmhendou2
    Inherits System.Windows.Forms.Form

    Private Sub CsmDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles CsmDocument1.PrintPage
        Dim prngyoukankaku As Single   '印字間隔(行)
        Dim prnhaba As Single
        Dim midasinum As Integer = 0
        Dim defontsize As Integer = 0
        Dim defontwsize As Integer = 0
        Dim g As System.Drawing.Graphics = e.Graphics
        Dim sf As New System.Drawing.StringFormat
        ' Thin black pen of width 0.25, handed to whichever drawing routine runs for its ruled
        ' lines.
        Dim penlinesen As New System.Drawing.Pen(Color.Black, 0.25)
        Dim mybrush As New SolidBrush(Color.Green)
        'フォントの大きさ設定
        Dim fontsize As Integer = 10
        'フォント
        Dim myfont As New Font("ＭＳ Ｐ明朝", fontsize, FontStyle.Regular)
        Dim i As Integer
        Dim prngyoustart As Single '印字開始位置（行）
        'フォントの高さ、開始位置（左は余白のみ、行は余白＆ヘッダー）、印字間隔(行）をセット
        CsmDocument1.kihonsettei(prnhaba, prngyoustart, g)
        'フォント指定
        CsmDocument1.setfont(myfont, fontsize, midasinum, defontsize, defontwsize)
        With CsmDocument1
            'ヘッダー印刷
            Select Case insatuyousi
                Case 1
                    CsmDocument1.DocumentName = "表紙の印刷"
                    hyousiprn(1, prngyou, prnhaba, prngyoustart, myfont, sf, penlinesen, mybrush, g)
                Case 2
                    CsmDocument1.DocumentName = "貸借対照表の印刷"
                    taisyakuprn(1, prngyou, prnhaba, prngyoustart, myfont, sf, penlinesen, mybrush, g)
                Case 3
                    CsmDocument1.DocumentName = "損益計算書の印刷"
                    sonekiprn(1, prngyou, prnhaba, prngyoustart, myfont, sf, penlinesen, mybrush, g)
                Case 4
                    CsmDocument1.DocumentName = "販売経費の印刷"
                    kanrihiprn(1, prngyou, prnhaba, prngyoustart, myfont, sf, penlinesen, mybrush, g)
                Case 5
                    ' When seizougenka is zero, this page is skipped: no document name is set and
                    ' no routine draws.
                    If seizougenka <> 0 Then
                        CsmDocument1.DocumentName = "製造経費の印刷"
                        seizougenkaprn(1, prngyou, prnhaba, prngyoustart, myfont, sf, penlinesen, mybrush, g)
                    End If
                Case 6
                    CsmDocument1.DocumentName = "変動計算書の印刷"
                    printhendata(1, prngyou, prnhaba, prngyoustart, myfont, sf, penlinesen, mybrush, g)
                Case 7
                    CsmDocument1.DocumentName = "注記の印刷"
                    tyuukiprn(2, prngyou, prnhaba, prngyoustart, myfont, sf, penlinesen, mybrush, g)
            End Select

            ' HasMorePages is left untouched only when case 5 was skipped for a zero seizougenka.
            ' Every other case ends the job after this single page.
            Select Case insatuyousi
                Case 5
                    If seizougenka <> 0 Then
                        e.HasMorePages = False
                    End If
                Case Else
                    e.HasMorePages = False
            End Select

            ' Clearing the shared row position means the next print run starts from row zero
            ' rather than where this one stopped.
            prngyou = 0

        End With
        ' The format, pen, brush and font are created anew for each page, so they are released
        ' before returning.
        sf.Dispose()
        penlinesen.Dispose()
        mybrush.Dispose()
        myfont.Dispose()
    End Sub

End Class
