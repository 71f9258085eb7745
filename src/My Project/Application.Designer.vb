'------------------------------------------------------------------------------
' The start of the program: the application framework's Sub Main runs Form1 as the
' main form, so closing Form1 ends the program.
'------------------------------------------------------------------------------

Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.Form1
        End Sub
    End Class
End Namespace
