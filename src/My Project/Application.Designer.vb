Namespace My

    Partial Friend Class MyApplication

        'Makes Form1 the form that the application starts with.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication.Form1
        End Sub

    End Class

End Namespace
