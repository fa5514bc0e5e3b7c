''' <summary>
''' Work files of a new company. shokisettei loads the default chart before densikamokusettei and
''' kamokunyusen(3) number and write it; shokinyusen writes the company record and leaves every
''' other work file that datanyusen(8) copies empty, so a new company keeps nothing of the last one.
''' gaidata.dum is removed instead: with no gaidata.kei, the overview menu's first open makes the
''' defaults (gaifdkakunin).
''' </summary>
Module shokidata
    Public Sub shokisettei()
        DriveRoot = "c:"
        Sname = DriveRoot & "\" & "kosumodum"
        ' MkDir on an existing folder fails and is skipped.
        On Error Resume Next
        MkDir(IO.Path.GetFullPath(Sname))
        Call shokikamoku(0)
    End Sub

    Public Sub shokinyusen()
        Dim fmei As String
        Dim fflg As Integer
        On Error Resume Next
        Call datanyusen(3, 0)
        fflg = FreeFile()
        ' Output mode creates each file, or empties one left by the last company.
        For Each fmei In New String() {"hojo", "aitesaki", "tekiyou", "aisortdum", "tesortdum", "hosortdum", "densiwake", "suisiwake", "gaikyukamoku", "gaikyutuki", "gaikyumei", "tyuudata", "hendata"}
            FileOpen(fflg, Sname & "\" & fmei & ".dum", OpenMode.Output)
            FileClose(fflg)
        Next
        Kill(Sname & "\gaidata.dum")
        ' Months 0 to 13: toukamozan, zen1kamozan and zen2kamozan get 216 zero records (the previous
        ' years' screen reads them by account number), the sub-account balance files stay empty.
        For tuki = 0 To 13
            Call siwakenyusen(5, 0)
            FileCopy(Sname & "\toukamozan" & Trim(Str(tuki)) & ".dum", Sname & "\zen1kamozan" & Trim(Str(tuki)) & ".dum")
            FileCopy(Sname & "\toukamozan" & Trim(Str(tuki)) & ".dum", Sname & "\zen2kamozan" & Trim(Str(tuki)) & ".dum")
            For Each fmei In New String() {"touhozan", "zen1hozan", "zen2hozan"}
                FileOpen(fflg, Sname & "\" & fmei & Trim(Str(tuki)) & ".dum", OpenMode.Output)
                FileClose(fflg)
            Next
        Next
    End Sub
End Module
