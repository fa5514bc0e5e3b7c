Namespace My

    ''' <summary>
    ''' My.Settings, which MySettings.Designer.vb uses when it saves the settings on exit.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.keikuri.My.MySettings
            Get
                Return Global.keikuri.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
