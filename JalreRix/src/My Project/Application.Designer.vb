Namespace My

    ''' <summary>
    ''' The program starts through Visual Basic's application framework, with FrmMDI's default
    ''' instance as the main form.
    ''' </summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.JalreRix.FrmMDI
        End Sub
    End Class
End Namespace
