Namespace My
    
    'The start: the Sub Main that the compiler supplies for MyType WindowsForms runs this application,
    'which shows Form1.
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication19.Form1
        End Sub
    End Class
End Namespace
