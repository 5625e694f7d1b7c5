Namespace My

    Partial Friend Class MyApplication

        ' The main window is the mod selector; with "layout" on the command line it is the
        ' layout screen instead.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            If Me.CommandLineArgs.Contains("layout") Then
                Me.MainForm = Global.TVSTYLECONFIG.Form5
            Else
                Me.MainForm = Global.TVSTYLECONFIG.MODSEL
            End If
        End Sub
    End Class
End Namespace
