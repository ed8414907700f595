Namespace My
    Partial Friend Class MyApplication
        'Names the form that the application opens and closes with.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Epitrocoide.Form1
        End Sub
    End Class
End Namespace
