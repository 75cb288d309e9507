Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' One shared instance, created on first use of the class, serves every caller.
        ''' </summary>
        Public Shared ReadOnly Property [Default]() As MySettings = New MySettings()
    End Class
End Namespace
