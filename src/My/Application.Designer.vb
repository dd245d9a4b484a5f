Namespace My

    Partial Friend Class MyApplication

        ' Names the window that the compiler's Sub Main opens.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MusiBraille.Main
        End Sub
    End Class
End Namespace
