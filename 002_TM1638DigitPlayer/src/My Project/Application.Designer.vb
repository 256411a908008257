Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' The window is the default instance Form1, the one that the module delestage reads and writes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TM1638DigitPlayer.Form1
        End Sub
    End Class
End Namespace
