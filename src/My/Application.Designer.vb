Namespace My

    'The program starts as My.Application; FormPrincipal is its main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ChangeUserFoldersSOLTARIO.FormPrincipal
        End Sub
    End Class
End Namespace
