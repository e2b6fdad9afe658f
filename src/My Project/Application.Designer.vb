Namespace My

    'The program's start: the Windows Forms application model runs D3589 as its main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TellaLix.DemoBoards.DC1558A.D3589
        End Sub
    End Class
End Namespace
