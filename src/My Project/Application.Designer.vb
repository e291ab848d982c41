Namespace My
    ''' <summary>
    ''' The compiler's My template supplies the rest of MyApplication, Main among it; this part names
    ''' the window that Main opens.
    ''' </summary>
    Partial Friend Class MyApplication
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.IPAtype.frmMain
        End Sub
    End Class
End Namespace
