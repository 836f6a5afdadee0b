Namespace My

    ' The compiler's WindowsForms application framework completes this class; the main form is wordpad.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CalbeVan_WritPad.wordpad
        End Sub
    End Class
End Namespace
