Imports System.Drawing
Imports System.Reflection
Imports System.Xml.Linq
Imports GOLFscoreAnalyser

Public Class RowTests
    Inherits WindowTest

    ''' <summary>A part of the main window by its name, such as "R3S12", "OpenFD3" or "ToolTip3".</summary>
    Private Shared Function Part(Of T)(main As Form1, name As String) As T
        ' Form1 exposes its controls and components as non-public properties, so they are read by
        ' reflection; with an unknown name GetProperty gives Nothing and the call fails.
        Return CType(GetType(Form1).GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(main), T)
    End Function

    Private Shared Function Dialog(main As Form1, row As Integer) As OpenFileDialog
        ' Row 1's dialog has no number, so row 1 gives "OpenFD" and row 3 gives "OpenFD3".
        Return Part(Of OpenFileDialog)(main, If(row = 1, "OpenFD", "OpenFD" & row))
    End Function

    ''' <summary>The sample round with other values, saved as a file of its own.</summary>
    Private Shared Function EditedRound(edit As Action(Of XDocument)) As String
        Dim round = XDocument.Load(SampleRound)
        edit(round)
        ' GetTempFileName creates an empty file with a unique name, and Save then overwrites it,
        ' so each edit gets a file of its own.
        Dim path = IO.Path.GetTempFileName()
        round.Save(path)
        Return path
    End Function

    <Fact>
    Public Sub EveryRowsOpenButtonLoadsAStablefordRound()
        Dim main = MainWindow()
        For row = 1 To 10
            Dim openButton = Part(Of Button)(main, "Button" & row)
            ' The click shows the row's Open dialog modally; CloseModal closes it and returns its
            ' title, and the file is then chosen by raising FileOk on that same dialog.
            Assert.Equal("Open Round", CloseModal(AddressOf openButton.PerformClick))

            ChooseFile(Dialog(main, row), SampleRound)

            Dim prefix = "R" & row
            Dim hole = Function(h As Integer) Part(Of TextBox)(main, prefix & "S" & h)
            Assert.Equal("SF", Part(Of TextBox)(main, prefix & "Mode").Text)
            Assert.Equal("35pts.", Part(Of TextBox)(main, prefix & "SFscore").Text)
            ' CDate then CStr writes the expected date in the current culture, so the check does
            ' not depend on the machine's date settings.
            Assert.Equal(CStr(CDate("2026-06-14")), Part(Of TextBox)(main, prefix & "RoundDate").Text)
            Assert.StartsWith("Player: Alex Example", Part(Of ToolTip)(main, "ToolTip" & row).GetToolTip(Part(Of TextBox)(main, prefix & "RoundDate")))
            Assert.Equal({"5", "3", "7", "6", "/"}, {hole(1).Text, hole(3).Text, hole(4).Text, hole(12).Text, hole(14).Text})
            Assert.Equal({Color.Yellow, Color.Green, Color.Red, Color.Yellow, Color.Black},
                         {hole(1).BackColor, hole(3).BackColor, hole(4).BackColor, hole(12).BackColor, hole(14).BackColor})
        Next
    End Sub

    <Fact>
    Public Sub AStrokePlayRoundShowsItsStrokeTotal()
        Dim main = MainWindow()
        Dim strokePlay = EditedRound(
            Sub(round)
                ' Scored as stroke play, with hole 14 given five strokes, the same round totals
                ' 91.
                round.Root.Element("Playmode").Value = "Strokeplay"
                round.Root.Element("Player-1").Element("Hole-14").Element("TotalStrokes").Value = "5"
            End Sub)

        ChooseFile(main.OpenFD2, strokePlay)

        Assert.Equal("SP", main.R2Mode.Text)
        Assert.Equal("91str.", main.R2SFscore.Text)

        ' A hole picked up (99, shown as "/") is left out of the total, with no error.
        Dim pickedUp = EditedRound(Sub(round) round.Root.Element("Playmode").Value = "Strokeplay")
        Assert.Null(CloseModal(Sub() ChooseFile(main.OpenFD2, pickedUp)))
        Assert.Equal("86str.", main.R2SFscore.Text)
    End Sub

    <Fact>
    Public Sub AFileThatIsNotARoundShowsTheError()
        Dim main = MainWindow()
        ' Without Hole-18 the file cannot be read as a round, so the row shows the error and its
        ' score box stays empty.
        Dim noHoles = EditedRound(Sub(round) round.Root.Element("Player-1").Element("Hole-18").Remove())

        Assert.Equal("Error reading Round file", CloseModal(Sub() ChooseFile(main.OpenFD6, noHoles)))
        Assert.Equal("", main.R6SFscore.Text)
    End Sub

    <Fact>
    Public Sub EveryRowsShowSelectorSwitchesWhatTheRowShows()
        Dim main = MainWindow()
        For row = 1 To 10
            ChooseFile(Dialog(main, row), SampleRound)
            Dim show = Part(Of ComboBox)(main, "cmbShowR" & row)
            Dim hole13 = Part(Of TextBox)(main, "R" & row & "S13")
            Dim shown = New List(Of String)
            ' Index 0, the strokes view, comes last so each row ends as it started; hole 13 shows
            ' 1 putt, 2 extras, par 4 and 4 strokes.
            For Each choice In {1, 2, 3, 0}
                show.SelectedIndex = choice
                shown.Add(show.Text & "=" & hole13.Text)
            Next
            Assert.Equal({"putts=1", "extras=2", "PAR=4", "strokes=4"}, shown)
        Next
    End Sub
End Class
