Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.How_To_Mod_Old_Maps_Offline.My.MySettings
            Get
                Return Global.How_To_Mod_Old_Maps_Offline.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
