Namespace My

    Partial Friend Class MyApplication

        ' The "Game Setup" window opens first; its Continue shows the "Dealer" window.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CardDealer.NumberDecksForm
        End Sub
    End Class
End Namespace
