Namespace My

    Partial Friend Class MyApplication

        ' The program starts on the main window, Form3.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CricketCRM.Form3
        End Sub

    End Class

End Namespace
