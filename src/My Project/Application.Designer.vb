Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.J1939TOOLBOXMain.frmToolboxMain
        End Sub

    End Class

End Namespace
