Namespace My

    Partial Friend Class MyApplication

        'Form_Start is the first window: trial check, install of the sound files, then FormMain.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Project1.Form_Start
        End Sub

    End Class

End Namespace
