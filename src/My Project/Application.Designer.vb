Namespace My

    'The application framework: the program starts by showing Main and ends when Main closes.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.EquivalentCircuitUtility.Main
        End Sub
    End Class
End Namespace
