Imports System.ComponentModel
Imports System.Reflection

' The windows live on one display and one message loop, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user would: the main window is the Form1 default instance,
''' as the program opens it, and every window a test leaves open is closed after it.
''' </summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Protected Shared ReadOnly SampleRound As String =
        IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Rounds", "sample-round.xml")

    Protected Shared Function MainWindow() As GOLFscoreAnalyser.Form1
        Dim window = Global.GOLFscoreAnalyser.My.MyProject.Forms.Form1
        window.Show()
        Return window
    End Function

    ''' <summary>Raises an event the way the control itself does, through its protected On... method.</summary>
    Protected Shared Sub Raise(target As Object, onMethod As String, args As EventArgs)
        target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    ''' <summary>The user picks a file in a row's Open dialog and presses Open.</summary>
    Protected Shared Sub ChooseFile(dialog As OpenFileDialog, path As String)
        dialog.FileName = path
        Raise(dialog, "OnFileOk", New CancelEventArgs())
    End Sub

    ''' <summary>
    ''' Runs an action that opens a modal window, closes that window as soon as it shows and gives
    ''' its text (for a message box, its message), or Nothing when no modal window opened.
    ''' </summary>
    Protected Shared Function CloseModal(open As Action) As String
        Dim seen As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    Dim modal = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f.Modal)
                    If modal Is Nothing Then Return
                    timer.Stop()
                    Dim message = modal.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    seen = If(message Is Nothing, modal.Text, CStr(message.GetValue(modal)))
                    modal.Close()
                End Sub
            timer.Start()
            open()
        End Using
        Return seen
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window In Application.OpenForms.OfType(Of Form)().ToArray()
            window.Dispose()
        Next
    End Sub
End Class
