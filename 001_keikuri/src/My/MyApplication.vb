Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' keikuri has no form: it carries the company over to the next year here and ends. The
        ''' corporate menu passes 3 and the sole-proprietor menu 4; kata 2 picks kkojinkuri.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            If Val(Command()) = 4 Then
                kata = 2
            Else
                kata = 1
            End If
            Call drvkakunin()
            ' The menu ends without copying the work folder back, so that is done first, as its
            ' 終了 does, and the work folder is loaded again from the company folder.
            Call datanyusen(9, 0)
            Call datanyusen(0, 0)
            Call kaidatanyusen(1)
            Call kamokunyusen(2, 0, 0)
            Call hojonyusen(0, 0, 0)
            Call kamokunyusen(31, 0, 0)
            Call siwakenyusen(31, 0)
            Call kamokuzankousin()
            Call hojonyusen(31, 0, 0)
            Call siwakenyusen(54, 0)
            Call hojozankousin()
            ' Step 2 moves Fname to the new year's folder, so step 1 must come after it or it
            ' overwrites the old year's touzan.k0.
            Call zenkurikeisan(2)
            Call zenkurikeisan(3)
            Call zenkurikeisan(6)
            Call zenkurikeisan(1)
            Call zenkurikeisan(4)
            kaidata = dummykaidata
            Call kaidatanyusen(2)
            e.Cancel = True
        End Sub
    End Class
End Namespace
