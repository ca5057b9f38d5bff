Namespace My

    ' Starts FrmMain as the main window of the Windows Forms application model (MyType WindowsForms).
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RALBENOR.FrmMain
        End Sub

    End Class

End Namespace
