''' <summary>
''' Lets the user enter or edit a company record held in the shared `kaidata` structure, with the
''' mode taken from the command-line value `kata` (1–2 new, 3–4 edit). On load, a second running
''' instance ends itself, the layout is maximized and passed to `kakudai`, the industry list is
''' filled, and for edit mode the stored record is loaded and copied into the controls with
''' `kaidataokikae(2)`. When the period-start field loses focus, the period-end field is filled with
''' the last day of the month eleven months later. `Button1` copies the controls back into
''' `kaidata`. For new records it then creates the data folder, records its path and runs the setup
''' routines; for edits it saves through `datanyusen(3, 0)`.
''' </summary>
Public Class frmkeirifd
    ''' <summary>
    ''' Copies between the controls and `kaidata` in the direction given by `mode`. Mode 1 copies
    ''' controls into `kaidata` for a new record and zeroes its counters. Mode 2 copies `kaidata`
    ''' into the controls. Mode 3 is mode 1 without resetting the counters. Any other value does
    ''' nothing.
    ''' </summary>
    Private Sub kaidataokikae(ByVal mode As Integer)
        Dim p2 As String
        Select Case mode
            Case 1
                ' `kata` 2 gives "ke" and `kata` 1 gives "KB".
                kaidata.kfile = IIf(kata = 2, "ke", "KB")
                kaidata.kcode = sdatanyu1.Value
                kaidata.shogo = mdatanyu1.Text
                ' The postal text is split at characters 1–3 and 5–8, skipping the separator at
                ' position 4 that mode 2 puts back as "-".
                kaidata.yuu1 = Mid(ydatanyu1.Text, 1, 3)
                kaidata.yuu2 = Mid(ydatanyu1.Text, 5, 4)
                kaidata.tokoro1 = mdatanyu2.Text
                kaidata.tokoro2 = mdatanyu3.Text
                kaidata.daihyousha = mdatanyu4.Text
                kaidata.torisimari2 = mdatanyu5.Text
                kaidata.torisimari3 = mdatanyu6.Text
                kaidata.torisimari4 = mdatanyu7.Text
                kaidata.torisimari5 = mdatanyu8.Text
                kaidata.torisimari6 = mdatanyu9.Text
                kaidata.torisimari7 = mdatanyu10.Text
                kaidata.kansayaku1 = mdatanyu11.Text
                kaidata.kansayaku2 = mdatanyu12.Text
                kaidata.kansayaku3 = mdatanyu13.Text
                kaidata.maxdensiwake = 0
                kaidata.maxsuisiwake = 0
                kaidata.maxhojo = 0
                kaidata.maxaitesaki = 0
                kaidata.DescriptionCount = 0
                kaidata.dummydata1 = 0
                kaidata.dummydata2 = 0
                kaidata.dummydata3 = 0
                kaidata.kaisiseireki = 0
                kaidata.kaisiseireki = 0
                p2 = sdatanyu2.Text
                p2 = Trim(p2)
                ' Pads a five-digit value to six digits, for example "40401" becomes "040401", so
                ' that the fixed two-digit positions read elsewhere line up.
                If Len(p2) = 5 Then
                    p2 = "0" + p2
                End If
                kaidata.kaisihi = p2
                p2 = sdatanyu3.Text
                p2 = Trim(p2)
                If Len(p2) = 5 Then
                    p2 = "0" + p2
                End If
                kaidata.kimatuhi = p2
                kaidata.kisuu = sdatanyu4.Value
                kaidata.gyousyu = Combo1.SelectedIndex
            Case 2
                sdatanyu1.Text = kaidata.kcode
                mdatanyu1.Text = kaidata.shogo
                ydatanyu1.Text = kaidata.yuu1 + "-" + kaidata.yuu2
                mdatanyu2.Text = kaidata.tokoro1
                mdatanyu3.Text = kaidata.tokoro2
                mdatanyu4.Text = kaidata.daihyousha
                mdatanyu5.Text = kaidata.torisimari2
                mdatanyu6.Text = kaidata.torisimari3
                mdatanyu7.Text = kaidata.torisimari4
                mdatanyu8.Text = kaidata.torisimari5
                mdatanyu9.Text = kaidata.torisimari6
                mdatanyu10.Text = kaidata.torisimari7
                mdatanyu11.Text = kaidata.kansayaku1
                mdatanyu12.Text = kaidata.kansayaku2
                mdatanyu13.Text = kaidata.kansayaku3
                ' `Val` drops the leading zero added on saving, so "040401" is shown as 40401.
                sdatanyu2.Text = Val(kaidata.kaisihi)
                sdatanyu3.Text = Val(kaidata.kimatuhi)
                sdatanyu4.Text = kaidata.kisuu
                ' `gyousyu` holds the combo index, so it depends on the item order set in the Load
                ' handler.
                Combo1.SelectedIndex = Val(kaidata.gyousyu)
            Case 3
                ' Unlike mode 1, this tests for 4: `kata` 4 gives "ke" and `kata` 3 gives "KB".
                kaidata.kfile = IIf(kata = 4, "ke", "KB")
                kaidata.kcode = sdatanyu1.Value
                kaidata.shogo = mdatanyu1.Text
                kaidata.yuu1 = Mid(ydatanyu1.Text, 1, 3)
                kaidata.yuu2 = Mid(ydatanyu1.Text, 5, 4)
                kaidata.tokoro1 = mdatanyu2.Text
                kaidata.tokoro2 = mdatanyu3.Text
                kaidata.daihyousha = mdatanyu4.Text
                kaidata.torisimari2 = mdatanyu5.Text
                kaidata.torisimari3 = mdatanyu6.Text
                kaidata.torisimari4 = mdatanyu7.Text
                kaidata.torisimari5 = mdatanyu8.Text
                kaidata.torisimari6 = mdatanyu9.Text
                kaidata.torisimari7 = mdatanyu10.Text
                kaidata.kansayaku1 = mdatanyu11.Text
                kaidata.kansayaku2 = mdatanyu12.Text
                kaidata.kansayaku3 = mdatanyu13.Text
                p2 = sdatanyu2.Text
                p2 = Trim(p2)
                If Len(p2) = 5 Then
                    p2 = "0" + p2
                End If
                kaidata.kaisihi = p2
                p2 = sdatanyu3.Text
                p2 = Trim(p2)
                If Len(p2) = 5 Then
                    p2 = "0" + p2
                End If
                kaidata.kimatuhi = p2
                kaidata.kisuu = sdatanyu4.Value
                kaidata.gyousyu = Combo1.SelectedIndex
        End Select
    End Sub

    ''' <summary>
    ''' Enter moves focus to the postal field, and `SuppressKeyPress` keeps the key from reaching
    ''' the combo.
    ''' </summary>
    Private Sub Combo1_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Combo1.KeyDown
        Dim KeyCode As System.Windows.Forms.Keys = e.KeyCode
        Select Case KeyCode
            'エンターキーが押された時、フォーカスを移動するようにする
            Case System.Windows.Forms.Keys.Enter
                '(Enter)
                ydatanyu1.Focus()
                e.SuppressKeyPress = True
        End Select
    End Sub

    ''' <summary>
    ''' One handler serves three fields, and the digit at the end of the sender's name picks the
    ''' branch. `sdatanyu1` yields 1 and so falls through to `Case Else` without doing anything.
    ''' </summary>
    Private Sub sdatanyu1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sdatanyu1.LostFocus, sdatanyu2.LostFocus, sdatanyu3.LostFocus
        Dim teiginyu As TextBox
        Dim tbClass As String
        Dim nn1 As Integer
        Dim s01 As String
        Dim t1 As Integer
        Dim s1 As String
        Dim s2 As String
        Dim s3 As String
        Dim s05 As String
        Dim s083y As Integer
        Dim s095m As Integer
        Dim m1 As Long
        Dim i01 As Integer
        teiginyu = CType(sender, System.Windows.Forms.TextBox)
        tbClass = Trim(teiginyu.Name.Replace("sdatanyu", ""))
        nn1 = Val(tbClass)

        Select Case nn1
            Case 2
                s01 = sdatanyu2.Text
                If Len(s01) = 5 Then
                    s01 = "0" + s01
                End If
                ' Splits the padded start value into three two-digit groups, and the middle group
                ' is treated as a month from 1 to 12.
                s2 = Mid(s01, 1, 2)
                s3 = Mid(s01, 3, 2)
                s05 = Mid(s01, 5, 2)
                ' Month 2–12 moves to the previous month and adds one to the first group; month 1
                ' becomes month 12 with the first group unchanged. For example, "040401" gives
                ' month 3 and group 5.
                Select Case Val(s3)
                    Case 2 To 12
                        s095m = Val(s3) - 1
                        s083y = Val(s2) + 1
                    Case 1
                        s095m = 12
                        s083y = Val(s2)
                    Case Else
                End Select
                ' Chooses the last day of the computed month; months 4, 6, 9 and 11 fall into
                ' `Case Else` and get 30.
                Select Case s095m
                    Case 1, 3, 5, 7, 8, 10, 12
                        s05 = "31"
                    Case 2
                        ' February gets 29 when the first group minus 16 divides by 4. For
                        ' example, 20 gives 4, so the day is 29; 21 gives 28.
                        t1 = s083y - 16
                        If t1 Mod 4 = 0 Then
                            s05 = "29"
                        Else
                            s05 = "28"
                        End If
                    Case Else
                        s05 = "30"
                End Select
                ' `Str` puts a leading space before non-negative numbers, so `LTrim` is applied
                ' before padding to two digits.
                s2 = Str(s083y)
                s3 = Str(s095m)
                If Len(LTrim(s2)) = 1 Then
                    s2 = "0" + LTrim(s2)
                End If
                If Len(LTrim(s3)) = 1 Then
                    s3 = "0" + LTrim(s3)
                End If
                s01 = s2 + s3 + s05
                ' Continuing the example, "05" + "03" + "31" becomes 50331 after `Val` removes the
                ' leading zero.
                sdatanyu3.Text = Val(s01)
            ' Leaving the end field re-pads it, then checks it against the start field.
            Case 3
                s1 = Trim(Str(sdatanyu3.Text))
                Label23.Text = Len(s1)
                If Len(s1) = 5 Then
                    s1 = "0" + s1
                End If
                sdatanyu3.Text = s1
                m1 = sdatanyu3.Value
                i01 = sdatanyu3.Value
                i01 = sdatanyu3.Value
                ' When the end value is not greater than the start value, the user hears a beep
                ' and the end field is recomputed exactly as in the start-field branch.
                If sdatanyu3.Value <= sdatanyu2.Value Or Val(Mid(Str(m1), 1, 2)) > Val(Mid(Str(i01), 1, 2)) Then
                    Beep()
                    s01 = sdatanyu2.Text
                    If Len(s01) = 5 Then
                        s01 = "0" + s01
                    End If
                    s2 = Mid(s01, 1, 2)
                    s3 = Mid(s01, 3, 2)
                    s05 = Mid(s01, 5, 2)
                    Select Case Val(s3)
                        Case 2 To 12
                            s095m = Val(s3) - 1
                            s083y = Val(s2) + 1
                        Case 1
                            s095m = 12
                            s083y = Val(s2)
                        Case Else
                    End Select
                    Select Case s095m
                        Case 1, 3, 5, 7, 8, 10, 12
                            s05 = "31"
                        Case 2
                            t1 = s083y - 16
                            If t1 Mod 4 = 0 Then
                                s05 = "29"
                            Else
                                s05 = "28"
                            End If
                        Case Else
                            s05 = "30"
                    End Select
                    s2 = Str(s083y)
                    s3 = Str(s095m)
                    If Len(LTrim(s3)) = 1 Then
                        s3 = "0" + LTrim(Str(s3))
                    End If
                    ' Here `s2` keeps `Str`'s leading space, which `Val` on the next line ignores.
                    s01 = s2 + s3 + s05
                    sdatanyu3.Text = Val(s01)
                End If
            Case Else

        End Select
        Exit Sub
    End Sub


    Private Sub frmkeirifd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim processName As String
        Dim processes As Process()
        ' `Val` of a non-numeric or empty argument gives 0, which matches no case below, so the
        ' fields stay as the designer left them.
        kata = Val(Command())
        processName = Process.GetCurrentProcess.ProcessName
        processes = Process.GetProcessesByName(processName)
        ' The list includes this process, so an upper bound above 0 means another copy is already
        ' running, and this one closes and ends.
        If UBound(processes) > 0 Then
            Me.Close()
            Me.Dispose()
            End
        End If

        ' The client size is recorded before and after maximizing, and both sizes are passed to
        ' `kakudai`.
        maeheight = Me.ClientSize.Height
        maewidth = Me.ClientSize.Width
        Me.WindowState = FormWindowState.Maximized

        goheight = Me.ClientSize.Height
        gowidth = Me.ClientSize.Width
        Me.Height = goheight
        Me.Width = gowidth

        Call kakudai(Me, maewidth, maeheight, gowidth, goheight, 0)
        ' Items are added in this order, so index 0 is the first item; changing the order changes
        ' the meaning of stored `gyousyu` values.
        Combo1.Items.Add("製造業")
        Combo1.Items.Add("卸売業")
        Combo1.Items.Add("小売業")
        Combo1.Items.Add("建設業")
        Combo1.Items.Add("サービス業")
        Combo1.Items.Add("料理・飲食業")
        Combo1.Items.Add("不動産業")
        Combo1.Items.Add("その他")

        ' 1 and 2 (new) and 3 and 4 (edit) are handled. Any other value leaves the fields empty.
        Select Case kata
            Case 1, 2
                Label22.Text = "新規"
                datashoki(0)
            Case 3, 4
                Label22.Text = "修正"
                ' `datanyusen(4, 0)` is called first so that `kaidata` is filled before mode 2
                ' copies it into the controls.
                Call datanyusen(4, 0)
                kaidataokikae(2)
                Label23.Text = kaidata.kfile
        End Select

    End Sub

    ''' <summary>
    ''' `End` stops the whole application at once, without the usual form-closing events.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        End
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        sdatanyu1.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' From here on, any runtime error is skipped and the next statement runs. For example,
        ' `MkDir` raising an error on an existing folder does not stop the save.
        On Error Resume Next
        Select Case kata
            Case 1, 2
                Call kaidataokikae(1)
                ' The folder name comes from the first two digits of the period-end value;
                ' "050331" gives `c:\Ginkeiri\05keiri`.
                Fname = "c:\Ginkeiri\" + Mid(kaidata.kimatuhi, 1, 2) + "keiri"
                MkDir(IO.Path.GetFullPath(Fname))
                Dim s01 As String
                Dim s02 As String
                s01 = kaidata.shogo
                ' Removes the two company-form words and keeps at most four characters of what is
                ' left, for use in the folder name.
                s01 = Replace(s01, "株式会社", "")
                s01 = Replace(s01, "有限会社", "")
                s01 = Trim(s01)
                If Len(s01) > 4 Then
                    s02 = Mid(s01, 1, 4)
                Else
                    s02 = s01

                End If
                ' Continuing the example, the subfolder becomes `R0503` followed by the shortened
                ' name.
                Fname = Fname + "\R" + Mid(kaidata.kimatuhi, 1, 4) + s02
                If System.IO.Directory.Exists(IO.Path.GetFullPath(Fname)) = False Then
                    System.IO.Directory.CreateDirectory(IO.Path.GetFullPath(Fname))
                End If
                Dim kedatabasho As String
                kedatabasho = "c:\Ginkeiri\kedatabasho.txt"
                ' Overwrites the text file with the new folder path. `Write` puts the string in
                ' double quotes.
                FileOpen(1, kedatabasho, OpenMode.Output)
                Write(1, Fname)
                FileClose(1)
                ' With the path recorded, these setup routines run in a fixed order for the new
                ' record.
                shokidata.shokisettei()
                Call Snyusen.densikamokusettei()
                Call kamokunyusen(3, 0, 0)
                Call shokidata.shokinyusen()
                Call Snyusen.datanyusen(8, 0)

            Case 3, 4
                ' In edit mode, the controls are copied back without resetting the counters and
                ' saved through `datanyusen(3, 0)`.
                Call kaidataokikae(3)
                Call datanyusen(3, 0)
        End Select
        ' Afterwards, focus moves to the exit button.
        Button3.Focus()

    End Sub

    Private Sub sdatanyu2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sdatanyu2.TextChanged

    End Sub
End Class
