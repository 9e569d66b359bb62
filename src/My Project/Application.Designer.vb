Namespace My

    'NOTE: This file is auto-generated; do not modify it directly.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AbilityEditor.AbilityForm
        End Sub
    End Class
End Namespace
