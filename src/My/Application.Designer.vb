Option Strict On
Option Explicit On


Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The window that opens at the start is the Form1 default instance, the same one that
        ''' ScoreBoard reads the loaded rounds from.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GOLFscoreAnalyser.Form1
        End Sub
    End Class
End Namespace
