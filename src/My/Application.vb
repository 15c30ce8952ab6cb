Namespace My

    ' The compiler supplies Sub Main and the rest of My.Application for MyType WindowsForms; this
    ' part names the form it opens first.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SelleRo.Form1
        End Sub
    End Class
End Namespace
