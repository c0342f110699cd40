' Handles the events of a main form that shows up to ten golf rounds. Each round has eighteen
' score boxes, an open button, a view selector and a score-card picture. Each round's combo box
' chooses which per-hole array (strokes, putts, extras or PAR) the Show routines copy into that
' round's boxes named R<round>S<hole>, found through the shared ControlName and ControlIndex
' tables. init_CMBs needs those tables filled, because selecting the first item raises the change
' event that fills the boxes at once. Clicking a round's picture opens a ScoreBoard for it, but
' only when a player name is recorded for that round.
Imports System.Math
Imports EZXMLParse.EZLoadXMLDoc
Imports GOLFscoreAnalyser.Global_Variables

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Copies round Roundnumber's eighteen stroke counts into its score boxes. For round 3, hole 7
    ''' the name built is "R3S7", FindStringIndex gives its position in ControlName, and
    ''' ControlIndex at that position gives the index into Me.Controls. Roundnumber is untyped and
    ''' serves both as the first subscript of Rstrokes and as part of the box name, so it must be a
    ''' valid round for both.
    ''' </summary>
    Private Sub ShowStrokes(ByVal Roundnumber)
        Dim hole As Integer
        hole = 1
        ' The body runs before the test, so holes 1 through 18 are filled and the loop stops once
        ' hole reaches 19.
        Do
            ' strBoxName and intIndex are shared rather than local, so after the loop they still
            ' hold the values for hole 18.
            strBoxName = "R" & Roundnumber & "S" & hole
            intIndex = FindStringIndex(strBoxName, ControlName)
            ' ShowExtras and ShowPAR write to the same boxes, so whichever Show routine ran last
            ' decides what the round's row displays.
            Me.Controls(ControlIndex(intIndex)).Text = Rstrokes(Roundnumber, hole)
            hole = hole + 1
        Loop While hole < 19
    End Sub
    ''' <summary>
    ''' Follows the same walk as ShowStrokes but fills boxes R&lt;round&gt;S1 to R&lt;round&gt;S18
    ''' from Rextra, replacing whatever view was shown before.
    ''' </summary>
    Private Sub ShowExtras(ByVal Roundnumber)
        Dim hole As Integer
        hole = 1
        Do
            strBoxName = "R" & Roundnumber & "S" & hole
            intIndex = FindStringIndex(strBoxName, ControlName)
            Me.Controls(ControlIndex(intIndex)).Text = Rextra(Roundnumber, hole)
            hole = hole + 1
        Loop While hole < 19
    End Sub
    ''' <summary>
    ''' Writes the Rpar value for each hole of the round into the same eighteen boxes, so choosing
    ''' PAR turns the row into par values.
    ''' </summary>
    Private Sub ShowPAR(ByVal Roundnumber)
        Dim hole As Integer
        hole = 1
        Do
            strBoxName = "R" & Roundnumber & "S" & hole
            intIndex = FindStringIndex(strBoxName, ControlName)
            Me.Controls(ControlIndex(intIndex)).Text = Rpar(Roundnumber, hole)
            hole = hole + 1
        Loop While hole < 19
    End Sub
    Private Sub init_CMBs()
        ' The item order is the contract with the SelectedIndexChanged handlers: index 0 is
        ' strokes, 1 putts, 2 extras and 3 PAR. Reordering these strings without changing the
        ' Select Case blocks would show the wrong data.
        Dim strAString(0 To 3) As String
        strAString(0) = "strokes"
        strAString(1) = "putts"
        strAString(2) = "extras"
        strAString(3) = "PAR"

        ' One array supplies the four entries for all ten lists, so every round offers the same
        ' views in the same order.
        cmbShowR1.Items.AddRange(strAString)
        cmbShowR2.Items.AddRange(strAString)
        cmbShowR3.Items.AddRange(strAString)
        cmbShowR4.Items.AddRange(strAString)
        cmbShowR5.Items.AddRange(strAString)
        cmbShowR6.Items.AddRange(strAString)
        cmbShowR7.Items.AddRange(strAString)
        cmbShowR8.Items.AddRange(strAString)
        cmbShowR9.Items.AddRange(strAString)
        cmbShowR10.Items.AddRange(strAString)

        ' Items must be added before SelectedIndex is set, since index 0 is out of range on an
        ' empty list. Moving from the initial -1 to 0 raises SelectedIndexChanged, which calls
        ' ShowStrokes and fills each round's boxes straight away.
        cmbShowR1.SelectedIndex = 0
        cmbShowR2.SelectedIndex = 0
        cmbShowR3.SelectedIndex = 0
        cmbShowR4.SelectedIndex = 0
        cmbShowR5.SelectedIndex = 0
        cmbShowR6.SelectedIndex = 0
        cmbShowR7.SelectedIndex = 0
        cmbShowR8.SelectedIndex = 0
        cmbShowR9.SelectedIndex = 0
        cmbShowR10.SelectedIndex = 0

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The later assignment of ".\Rounds" is the one in effect when the dialog opens. Because
        ' it is relative, it resolves against the process working directory, and the filter pairs
        ' its description with the *.xml pattern so only XML files are listed.
        OpenFD.InitialDirectory = Environment.CurrentDirectory
        OpenFD.Title = "Open Round"
        OpenFD.InitialDirectory = ".\Rounds"
        OpenFD.Filter = "xml(*.xml)|*.xml"
        ' ShowDialog is modal and blocks this handler until the user closes the dialog.
        OpenFD.ShowDialog()
    End Sub

    ''' <summary>
    ''' Buttons 2 to 10 repeat Button1's setup, each on its own dialog from OpenFD2 to OpenFD10, so
    ''' every round has a separate dialog instance.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        OpenFD2.InitialDirectory = Environment.CurrentDirectory
        OpenFD2.Title = "Open Round"
        OpenFD2.InitialDirectory = ".\Rounds"
        OpenFD2.Filter = "xml(*.xml)|*.xml"
        OpenFD2.ShowDialog()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        OpenFD3.InitialDirectory = Environment.CurrentDirectory
        OpenFD3.Title = "Open Round"
        OpenFD3.InitialDirectory = ".\Rounds"
        OpenFD3.Filter = "xml(*.xml)|*.xml"
        OpenFD3.ShowDialog()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        OpenFD4.InitialDirectory = Environment.CurrentDirectory
        OpenFD4.Title = "Open Round"
        OpenFD4.InitialDirectory = ".\Rounds"
        OpenFD4.Filter = "xml(*.xml)|*.xml"
        OpenFD4.ShowDialog()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        OpenFD5.InitialDirectory = Environment.CurrentDirectory
        OpenFD5.Title = "Open Round"
        OpenFD5.InitialDirectory = ".\Rounds"
        OpenFD5.Filter = "xml(*.xml)|*.xml"
        OpenFD5.ShowDialog()

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        OpenFD6.InitialDirectory = Environment.CurrentDirectory
        OpenFD6.Title = "Open Round"
        OpenFD6.InitialDirectory = ".\Rounds"
        OpenFD6.Filter = "xml(*.xml)|*.xml"
        OpenFD6.ShowDialog()

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        OpenFD7.InitialDirectory = Environment.CurrentDirectory
        OpenFD7.Title = "Open Round"
        OpenFD7.InitialDirectory = ".\Rounds"
        OpenFD7.Filter = "xml(*.xml)|*.xml"
        OpenFD7.ShowDialog()

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        OpenFD8.InitialDirectory = Environment.CurrentDirectory
        OpenFD8.Title = "Open Round"
        OpenFD8.InitialDirectory = ".\Rounds"
        OpenFD8.Filter = "xml(*.xml)|*.xml"
        OpenFD8.ShowDialog()

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        OpenFD9.InitialDirectory = Environment.CurrentDirectory
        OpenFD9.Title = "Open Round"
        OpenFD9.InitialDirectory = ".\Rounds"
        OpenFD9.Filter = "xml(*.xml)|*.xml"
        OpenFD9.ShowDialog()

    End Sub

    ''' <summary>
    ''' Round 10's button uses OpenFD10, the last of the ten dialogs.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        OpenFD10.InitialDirectory = Environment.CurrentDirectory
        OpenFD10.Title = "Open Round"
        OpenFD10.InitialDirectory = ".\Rounds"
        OpenFD10.Filter = "xml(*.xml)|*.xml"
        OpenFD10.ShowDialog()

    End Sub
    '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
    '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
    Private Sub cmbShowR1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShowR1.SelectedIndexChanged
        ' Maps the selected view to the Show routine for round 1. Index -1, when nothing is
        ' selected, matches no Case and leaves the boxes as they are.
        Select Case cmbShowR1.SelectedIndex
            Case 0 : ShowStrokes(1)
            ' ShowPutts receives the round number the same way as the other three routines.
            Case 1 : ShowPutts(1)
            Case 2 : ShowExtras(1)
            Case 3 : ShowPAR(1)
        End Select
    End Sub
    ''' <summary>
    ''' Rounds 2 to 10 use the same mapping and pass their own round number, so only that round's
    ''' row is redrawn.
    ''' </summary>
    Private Sub cmbShowR2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShowR2.SelectedIndexChanged
        Select Case cmbShowR2.SelectedIndex
            Case 0 : ShowStrokes(2)
            Case 1 : ShowPutts(2)
            Case 2 : ShowExtras(2)
            Case 3 : ShowPAR(2)
        End Select
    End Sub
    Private Sub cmbShowR3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShowR3.SelectedIndexChanged
        Select Case cmbShowR3.SelectedIndex
            Case 0 : ShowStrokes(3)
            Case 1 : ShowPutts(3)
            Case 2 : ShowExtras(3)
            Case 3 : ShowPAR(3)
        End Select
    End Sub
    Private Sub cmbShowR4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShowR4.SelectedIndexChanged
        Select Case cmbShowR4.SelectedIndex
            Case 0 : ShowStrokes(4)
            Case 1 : ShowPutts(4)
            Case 2 : ShowExtras(4)
            Case 3 : ShowPAR(4)
        End Select
    End Sub
    Private Sub cmbShowR5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShowR5.SelectedIndexChanged
        Select Case cmbShowR5.SelectedIndex
            Case 0 : ShowStrokes(5)
            Case 1 : ShowPutts(5)
            Case 2 : ShowExtras(5)
            Case 3 : ShowPAR(5)
        End Select
    End Sub
    Private Sub cmbShowR6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShowR6.SelectedIndexChanged
        Select Case cmbShowR6.SelectedIndex
            Case 0 : ShowStrokes(6)
            Case 1 : ShowPutts(6)
            Case 2 : ShowExtras(6)
            Case 3 : ShowPAR(6)
        End Select
    End Sub
    Private Sub cmbShowR7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShowR7.SelectedIndexChanged
        Select Case cmbShowR7.SelectedIndex
            Case 0 : ShowStrokes(7)
            Case 1 : ShowPutts(7)
            Case 2 : ShowExtras(7)
            Case 3 : ShowPAR(7)
        End Select
    End Sub
    Private Sub cmbShowR8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShowR8.SelectedIndexChanged
        Select Case cmbShowR8.SelectedIndex
            Case 0 : ShowStrokes(8)
            Case 1 : ShowPutts(8)
            Case 2 : ShowExtras(8)
            Case 3 : ShowPAR(8)
        End Select
    End Sub
    Private Sub cmbShowR9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShowR9.SelectedIndexChanged
        Select Case cmbShowR9.SelectedIndex
            Case 0 : ShowStrokes(9)
            Case 1 : ShowPutts(9)
            Case 2 : ShowExtras(9)
            Case 3 : ShowPAR(9)
        End Select
    End Sub
    Private Sub cmbShowR10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShowR10.SelectedIndexChanged
        ' For round 10 the routines build names such as "R10S5" and "R10S18".
        Select Case cmbShowR10.SelectedIndex
            Case 0 : ShowStrokes(10)
            Case 1 : ShowPutts(10)
            Case 2 : ShowExtras(10)
            Case 3 : ShowPAR(10)
        End Select
    End Sub
    '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
    '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About.Click
        ' A new AboutBox1 is created on every click and shown modelessly, so several can be open
        ' at once and the main form stays usable.
        Dim oAbout As New AboutBox1

        oAbout.Show()

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        ' Application.Exit closes all open forms, including any ScoreBoard or about windows, and
        ' ends the message loop.
        Application.Exit()

    End Sub
    '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
    '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim ScoreCard As ScoreBoard
        Dim RoundNumber As Integer = 1
        ' An empty player name is treated as no round, so the click does nothing. In Visual Basic
        ' a Nothing string also compares equal to "", so an unset entry is skipped too.
        If Rplayer(RoundNumber) <> "" Then
            ScoreCard = New ScoreBoard
            ' ShowScore runs before Show so the card is filled for this round before it appears.
            ' Each click creates a separate ScoreBoard window.
            ScoreCard.ShowScore(RoundNumber)
            ScoreCard.Show()
        End If
    End Sub
    ''' <summary>
    ''' Pictures 2 to 10 repeat this check and open a card for their own round number.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim ScoreCard As ScoreBoard
        Dim RoundNumber As Integer = 2
        If Rplayer(RoundNumber) <> "" Then
            ScoreCard = New ScoreBoard
            ScoreCard.ShowScore(RoundNumber)
            ScoreCard.Show()
        End If
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Dim ScoreCard As ScoreBoard
        Dim RoundNumber As Integer = 3
        If Rplayer(RoundNumber) <> "" Then
            ScoreCard = New ScoreBoard
            ScoreCard.ShowScore(RoundNumber)
            ScoreCard.Show()
        End If
    End Sub
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Dim ScoreCard As ScoreBoard
        Dim RoundNumber As Integer = 4
        If Rplayer(RoundNumber) <> "" Then
            ScoreCard = New ScoreBoard
            ScoreCard.ShowScore(RoundNumber)
            ScoreCard.Show()
        End If
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Dim ScoreCard As ScoreBoard
        Dim RoundNumber As Integer = 5
        If Rplayer(RoundNumber) <> "" Then
            ScoreCard = New ScoreBoard
            ScoreCard.ShowScore(RoundNumber)
            ScoreCard.Show()
        End If
    End Sub
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Dim ScoreCard As ScoreBoard
        Dim RoundNumber As Integer = 6
        If Rplayer(RoundNumber) <> "" Then
            ScoreCard = New ScoreBoard
            ScoreCard.ShowScore(RoundNumber)
            ScoreCard.Show()
        End If
    End Sub
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Dim ScoreCard As ScoreBoard
        Dim RoundNumber As Integer = 7
        If Rplayer(RoundNumber) <> "" Then
            ScoreCard = New ScoreBoard
            ScoreCard.ShowScore(RoundNumber)
            ScoreCard.Show()
        End If
    End Sub
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Dim ScoreCard As ScoreBoard
        Dim RoundNumber As Integer = 8
        If Rplayer(RoundNumber) <> "" Then
            ScoreCard = New ScoreBoard
            ScoreCard.ShowScore(RoundNumber)
            ScoreCard.Show()
        End If
    End Sub
    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        Dim ScoreCard As ScoreBoard
        Dim RoundNumber As Integer = 9
        If Rplayer(RoundNumber) <> "" Then
            ScoreCard = New ScoreBoard
            ScoreCard.ShowScore(RoundNumber)
            ScoreCard.Show()
        End If

    End Sub
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        Dim ScoreCard As ScoreBoard
        ' Round 10 is the last slot, matching the ten combo boxes and ten open buttons.
        Dim RoundNumber As Integer = 10
        If Rplayer(RoundNumber) <> "" Then
            ScoreCard = New ScoreBoard
            ScoreCard.ShowScore(RoundNumber)
            ScoreCard.Show()
        End If
    End Sub

End Class
