Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports GOLFscoreAnalyser

Public Class ProgramTests
    Inherits WindowTest

    <Fact>
    Public Sub StartOpensTheMainWindowWithTenEmptyRows()
        ' The project's application object; Run on it starts the program as its own startup does,
        ' so the test sees the same window the user gets.
        Dim app = Global.GOLFscoreAnalyser.My.MyProject.Application
        Dim mainForm As Form = Nothing, defaultInstance As Form = Nothing
        Dim rows As String() = Nothing
        ' Looks at the window once it is up, then closes it as the user would, which ends the run.
        Dim onIdle As EventHandler =
            Sub()
                RemoveHandler Application.Idle, onIdle
                ' MainForm is not public on WindowsFormsApplicationBase, so reflection reads which
                ' form Run opened.
                mainForm = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form)
                defaultInstance = Global.GOLFscoreAnalyser.My.MyProject.Forms.Form1
                ' Each of the ten rows becomes one string: its 18 hole boxes, its score box and
                ' its show selector joined together. A row equal to "strokes" therefore has every
                ' box empty and the selector on strokes.
                rows = Enumerable.Range(1, 10).Select(
                    Function(n) String.Concat(Enumerable.Range(1, 18).Select(Function(h) mainForm.Controls("R" & n & "S" & h).Text)) &
                                mainForm.Controls("R" & n & "SFscore").Text & mainForm.Controls("cmbShowR" & n).Text).ToArray()
                mainForm.Close()
            End Sub
        ' The handler goes on before Run because Run does not return until the window closes; Idle
        ' first fires once the message loop is running.
        AddHandler Application.Idle, onIdle

        app.Run(New String() {})

        ' The main window must be the Form1 default instance, which the other tests open through
        ' MainWindow.
        Assert.Same(defaultInstance, mainForm)
        Assert.Equal("GOLFscorer Tool", mainForm.Text)
        Assert.Equal(Enumerable.Repeat("strokes", 10), rows)
    End Sub

    <Fact>
    Public Sub ALoadedRowsPictureOpensItsScorecard()
        Dim main = MainWindow()
        ChooseFile(main.OpenFD, SampleRound)

        Raise(main.PictureBox1, "OnClick", EventArgs.Empty)

        ' Single also fails if the click opened no scorecard or more than one.
        Dim card = Application.OpenForms.OfType(Of ScoreBoard)().Single()
        Assert.Equal("Alex Example", card.player.Text)
        Assert.Equal("Round 1", card.lblRound.Text)
        Assert.Equal("6", card.S2.Text)
        Assert.Equal("/", card.S14.Text)
        Assert.Equal("35pts.", card.SFscore.Text)
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutBoxWithTheProgramsName()
        Dim main = MainWindow()

        main.About.PerformClick()

        Dim about = Application.OpenForms.OfType(Of AboutBox1)().Single()
        Assert.Equal(Global.GOLFscoreAnalyser.My.MyProject.Application.Info.ProductName, about.LabelProductName.Text)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub
End Class
