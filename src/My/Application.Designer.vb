Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.How_To_Mod_Old_Maps_Offline.Tutorial
        End Sub
    End Class
End Namespace
