' Loads up to ten saved golf rounds from XML files into per-round arrays and shows each one on a
' scorecard of text boxes, with one row per round. The constructor first records the name and
' collection position of every text box placed directly on the form. Later code can then reach a
' box such as "R3S7" by name through FindStringIndex and ControlIndex. Each of the ten file
' dialogs passes its chosen file and its own round slot to ReadRound. ReadRound fills the arrays,
' writes the strokes, date, mode and a tooltip, then totals the round as Stableford points or raw
' strokes. ShowPutts reuses the same stroke boxes to show the stored putts instead.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Code added by user "

#Region "Declaration for the development process"
    ''' <summary>
    ''' MaxCtls sizes the two lookup arrays below. Field initializers run in declaration order, so
    ''' it already holds 220 when they are created, which gives slots 0 to 220.
    ''' </summary>
    Dim MaxCtls As Integer = 220 ' For Forms
    ''' <summary>
    ''' Names of the form's text boxes, filled from slot 1 upward by the constructor, so slot 0
    ''' stays Nothing. It runs in parallel with ControlIndex.
    ''' </summary>
    Dim ControlName(MaxCtls) As String
    ''' <summary>
    ''' For each slot, the position of the same text box in the form's Controls collection, so
    ''' ControlIndex(FindStringIndex(name, ControlName)) reaches the control itself.
    ''' </summary>
    Dim ControlIndex(MaxCtls) As Integer

    ''' <summary>
    ''' Per-round header data, indexed by round number 1 to 10; slot 0 is not used by this code.
    ''' Values are kept as the strings read from the XML file.
    ''' </summary>
    Friend Rplayer(10) As String
    Friend Rdate(10) As String
    Friend RHCP(10) As String
    Friend RPHCP(10) As String
    Friend RTBOX(10) As String
    Friend RCourse(10) As String
    Friend RClname(10) As String
    Friend Rmode(10) As String
    ''' <summary>
    ''' Per-hole data indexed as (round, hole), with rounds 1 to 10 and holes 1 to 18; row and
    ''' column 0 are not used. Rstrokes holds "/" where the file had 99.
    ''' </summary>
    Friend Rpar(10, 18) As String
    Friend Rextra(10, 18) As String
    Friend Rputts(10, 18) As String
    Friend Rstrokes(10, 18) As String


#End Region

#Region "Initialize form and get the names of all Text boxes present"
    ''' <summary>
    ''' Builds the name-to-position lookup before anything can search it. Only controls directly in
    ''' the form's Controls collection are seen, so a text box inside a panel or group box would not
    ''' be found by name.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        ' Increment by one for the 1 base of VB.net arrays
        Dim MyIndex As Integer = 1
        InitializeComponent()
        Dim C As Control

        ' Loop through the control collection of the form and build up info
        ' that we will use later for indexing back into these very controls.
        For Each C In Controls
            ' Only text boxes are recorded, and slots fill consecutively from 1, so the lookup has
            ' room for at most 220 of them.
            If TypeOf C Is TextBox Then
                ControlName(MyIndex) = C.Name
                ' IndexOf gives the control's position at this moment; the lookup relies on the
                ' Controls collection keeping that order after construction.
                ControlIndex(MyIndex) = Controls.IndexOf(C)
                MyIndex = MyIndex + 1
            End If
        Next

        init_CMBs() 'setting the box controls to their proper position
        ' These labels stay hidden until a round has been read; ReadRound makes them visible.
        Label34.Visible = False
        Label35.Visible = False
        Label36.Visible = False
        Label32.Visible = False


    End Sub
#End Region


#Region "Read an XML file into a Round variable."

    ''' <summary>
    ''' Each dialog is tied to one scorecard row: OpenFD fills round 1, OpenFD2 round 2 and so on up
    ''' to OpenFD10. The row number picks both the array slot and the text box names.
    ''' </summary>
    Private Sub OpenFD_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFD.FileOk
        ReadRound(OpenFD.FileName, 1)
    End Sub
    Private Sub OpenFD2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFD2.FileOk
        ReadRound(OpenFD2.FileName, 2)
    End Sub
    Private Sub OpenFD3_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFD3.FileOk
        ReadRound(OpenFD3.FileName, 3)
    End Sub
    Private Sub OpenFD4_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFD4.FileOk
        ReadRound(OpenFD4.FileName, 4)
    End Sub
    Private Sub OpenFD5_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFD5.FileOk
        ReadRound(OpenFD5.FileName, 5)
    End Sub
    Private Sub OpenFD6_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFD6.FileOk
        ReadRound(OpenFD6.FileName, 6)
    End Sub
    Private Sub OpenFD7_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFD7.FileOk
        ReadRound(OpenFD7.FileName, 7)
    End Sub
    Private Sub OpenFD8_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFD8.FileOk
        ReadRound(OpenFD8.FileName, 8)
    End Sub
    Private Sub OpenFD9_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFD9.FileOk
        ReadRound(OpenFD9.FileName, 9)
    End Sub
    Private Sub OpenFD10_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFD10.FileOk
        ReadRound(OpenFD10.FileName, 10)
    End Sub

#End Region

#Region "Readround and fill the 'Round' variable"

    ''' <summary>
    ''' Reads one round file into slot RoundNumber (1 to 10) and redraws that row. Everything inside
    ''' the Try stops at the first failure, such as a missing file, a missing element, an empty
    ''' element whose FirstChild is Nothing, or a box name not found (index -1). The user then sees
    ''' one generic message, and whatever was filled before the failure stays as it was.
    ''' </summary>
    Private Sub ReadRound(ByVal currentRound As String, ByVal RoundNumber As Integer)
        'Read the currentround file into the XML parser
        Dim XmlIn As New System.Xml.XmlDocument

        'Reading the information from the XML file to the variables    
        Try
            XmlIn.Load(currentRound)
            Dim j As Integer
            j = 1

            Dim stroketemp As String
            Do While j <= 18
                ' Each hole is read from Round/Player-1/Hole-j. SelectNodes(...).Item(0) is
                ' Nothing when the element is absent, and the exception this raises ends up in the
                ' Catch below.
                Rpar(RoundNumber, j) = XmlIn.SelectNodes("Round/Player-1/Hole-" & j & "/PAR").Item(0).FirstChild.InnerText
                Rextra(RoundNumber, j) = XmlIn.SelectNodes("Round/Player-1/Hole-" & j & "/ExtraStrokes").Item(0).FirstChild.InnerText
                Rputts(RoundNumber, j) = XmlIn.SelectNodes("Round/Player-1/Hole-" & j & "/Putts").Item(0).FirstChild.InnerText
                stroketemp = XmlIn.SelectNodes("Round/Player-1/Hole-" & j & "/TotalStrokes").Item(0).FirstChild.InnerText
                ' A total of 99 marks a hole without a valid score. It is stored and shown as "/",
                ' and both scoring loops below treat that as a skipped hole.
                If stroketemp = "99" Then
                    Rstrokes(RoundNumber, j) = "/"
                Else
                    Rstrokes(RoundNumber, j) = stroketemp
                End If


                'Setting information in Score Score card For View Purpose
                strBoxName = "R" & RoundNumber & "S" & j
                ' Box names follow the pattern R<round>S<hole>, for example round 3, hole 7 gives
                ' "R3S7". The stroke must be written here because the Stableford loop below reads
                ' the strokes back from these boxes.
                intIndex = FindStringIndex(strBoxName, ControlName)
                Controls(ControlIndex(intIndex)).Text = Rstrokes(RoundNumber, j)
                j = j + 1

            Loop

            ' Read player information
            ' Decide what is the modus of the game
            If (XmlIn.SelectNodes("Round/Playmode").Item(0).FirstChild.InnerText) = "Stableford" Then
                ' Only the exact text "Stableford" selects Stableford. Any other playmode,
                ' including a different spelling or letter case, is scored as stroke play.
                Rmode(RoundNumber) = "SF"
            Else
                Rmode(RoundNumber) = "SP"
            End If

            'store text from the xml
            RCourse(RoundNumber) = XmlIn.SelectNodes("Round/CourseName").Item(0).FirstChild.InnerText
            RClname(RoundNumber) = XmlIn.SelectNodes("Round/Clubname").Item(0).FirstChild.InnerText
            ' The date is kept as the raw text from the file and is converted only when it is
            ' shown below.
            Rdate(RoundNumber) = XmlIn.SelectNodes("Round/Date").Item(0).FirstChild.InnerText
            Rplayer(RoundNumber) = XmlIn.SelectNodes("Round/Player-1/Name").Item(0).FirstChild.InnerText
            RHCP(RoundNumber) = XmlIn.SelectNodes("Round/Player-1/HCP").Item(0).FirstChild.InnerText
            RPHCP(RoundNumber) = XmlIn.SelectNodes("Round/Player-1/PHCP").Item(0).FirstChild.InnerText
            RTBOX(RoundNumber) = XmlIn.SelectNodes("Round/Player-1/TeeName").Item(0).FirstChild.InnerText
            'for the outer rim numbers
            strBoxName = "R" & RoundNumber & "RoundDate"
            intIndex = FindStringIndex(strBoxName, ControlName)
            ' CDate parses the stored text using the current culture settings, and the resulting
            ' date is turned back into text for the box, so the shown format can differ from the
            ' file. Text that is not a date ends the read through the Catch.
            Controls(ControlIndex(intIndex)).Text = CDate(Rdate(RoundNumber))


            'for the outer rim modes
            strBoxName = "R" & RoundNumber & "Mode"
            intIndex = FindStringIndex(strBoxName, ControlName)
            ' Shows "SF" or "SP" in the row's R<n>Mode box.
            Controls(ControlIndex(intIndex)).Text = Rmode(RoundNumber)

            ' Setting information in Score Score card For View Purpose
            Select Case RoundNumber
                ' Each round has its own ToolTip component and date box, so the same header text
                ' is attached to the matching pair. A RoundNumber outside 1 to 10 gets no tooltip.
                Case 1
                    ToolTip1.SetToolTip(R1RoundDate, "Player: " & Rplayer(RoundNumber) & System.Environment.NewLine & _
                    "HCP: " & RHCP(RoundNumber) & System.Environment.NewLine & _
                    "PHCP: " & RPHCP(RoundNumber) & System.Environment.NewLine & _
                    "TeeBox: " & RTBOX(RoundNumber) & System.Environment.NewLine & _
                    "Club: " & RClname(RoundNumber) & System.Environment.NewLine & _
                    "Course: " & RCourse(RoundNumber) & System.Environment.NewLine & _
                    "Playmode: " & Rmode(RoundNumber))
                    ToolTip1.Active = True
                Case 2
                    ToolTip2.SetToolTip(R2RoundDate, "Player: " & Rplayer(RoundNumber) & System.Environment.NewLine & _
                   "HCP: " & RHCP(RoundNumber) & System.Environment.NewLine & _
                   "PHCP: " & RPHCP(RoundNumber) & System.Environment.NewLine & _
                 "TeeBox: " & RTBOX(RoundNumber) & System.Environment.NewLine & _
                 "Club: " & RClname(RoundNumber) & System.Environment.NewLine & _
                 "Course: " & RCourse(RoundNumber) & System.Environment.NewLine & _
                 "Playmode: " & Rmode(RoundNumber))
                    ToolTip2.Active = True
                Case 3
                    ToolTip3.SetToolTip(R3RoundDate, "Player: " & Rplayer(RoundNumber) & System.Environment.NewLine & _
                      "HCP: " & RHCP(RoundNumber) & System.Environment.NewLine & _
                      "PHCP: " & RPHCP(RoundNumber) & System.Environment.NewLine & _
                   "TeeBox: " & RTBOX(RoundNumber) & System.Environment.NewLine & _
                   "Club: " & RClname(RoundNumber) & System.Environment.NewLine & _
                   "Course: " & RCourse(RoundNumber) & System.Environment.NewLine & _
                   "Playmode: " & Rmode(RoundNumber))
                    ToolTip3.Active = True

                Case 4
                    ToolTip4.SetToolTip(R4RoundDate, "Player: " & Rplayer(RoundNumber) & System.Environment.NewLine & _
                      "HCP: " & RHCP(RoundNumber) & System.Environment.NewLine & _
                      "PHCP: " & RPHCP(RoundNumber) & System.Environment.NewLine & _
                      "TeeBox: " & RTBOX(RoundNumber) & System.Environment.NewLine & _
                      "Club: " & RClname(RoundNumber) & System.Environment.NewLine & _
                      "Course: " & RCourse(RoundNumber) & System.Environment.NewLine & _
                      "Playmode: " & Rmode(RoundNumber))
                    ToolTip4.Active = True
                Case 5
                    ToolTip5.SetToolTip(R5RoundDate, "Player: " & Rplayer(RoundNumber) & System.Environment.NewLine & _
                      "HCP: " & RHCP(RoundNumber) & System.Environment.NewLine & _
                      "PHCP: " & RPHCP(RoundNumber) & System.Environment.NewLine & _
                   "TeeBox: " & RTBOX(RoundNumber) & System.Environment.NewLine & _
                   "Club: " & RClname(RoundNumber) & System.Environment.NewLine & _
                   "Course: " & RCourse(RoundNumber) & System.Environment.NewLine & _
                   "Playmode: " & Rmode(RoundNumber))
                    ToolTip5.Active = True
                Case 6
                    ToolTip6.SetToolTip(R6RoundDate, "Player: " & Rplayer(RoundNumber) & System.Environment.NewLine & _
                      "HCP: " & RHCP(RoundNumber) & System.Environment.NewLine & _
                      "PHCP: " & RPHCP(RoundNumber) & System.Environment.NewLine & _
                   "TeeBox: " & RTBOX(RoundNumber) & System.Environment.NewLine & _
                   "Club: " & RClname(RoundNumber) & System.Environment.NewLine & _
                   "Course: " & RCourse(RoundNumber) & System.Environment.NewLine & _
                   "Playmode: " & Rmode(RoundNumber))
                    ToolTip6.Active = True
                Case 7
                    ToolTip7.SetToolTip(R7RoundDate, "Player: " & Rplayer(RoundNumber) & System.Environment.NewLine & _
                                          "HCP: " & RHCP(RoundNumber) & System.Environment.NewLine & _
                                          "PHCP: " & RPHCP(RoundNumber) & System.Environment.NewLine & _
                                       "TeeBox: " & RTBOX(RoundNumber) & System.Environment.NewLine & _
                                       "Club: " & RClname(RoundNumber) & System.Environment.NewLine & _
                                       "Course: " & RCourse(RoundNumber) & System.Environment.NewLine & _
                                       "Playmode: " & Rmode(RoundNumber))
                    ToolTip7.Active = True
                Case 8
                    ToolTip8.SetToolTip(R8RoundDate, "Player: " & Rplayer(RoundNumber) & System.Environment.NewLine & _
                                          "HCP: " & RHCP(RoundNumber) & System.Environment.NewLine & _
                                          "PHCP: " & RPHCP(RoundNumber) & System.Environment.NewLine & _
                                       "TeeBox: " & RTBOX(RoundNumber) & System.Environment.NewLine & _
                                       "Club: " & RClname(RoundNumber) & System.Environment.NewLine & _
                                       "Course: " & RCourse(RoundNumber) & System.Environment.NewLine & _
                                       "Playmode: " & Rmode(RoundNumber))
                    ToolTip8.Active = True
                Case 9
                    ToolTip9.SetToolTip(R9RoundDate, "Player: " & Rplayer(RoundNumber) & System.Environment.NewLine & _
                                          "HCP: " & RHCP(RoundNumber) & System.Environment.NewLine & _
                                          "PHCP: " & RPHCP(RoundNumber) & System.Environment.NewLine & _
                                       "TeeBox: " & RTBOX(RoundNumber) & System.Environment.NewLine & _
                                       "Club: " & RClname(RoundNumber) & System.Environment.NewLine & _
                                       "Course: " & RCourse(RoundNumber) & System.Environment.NewLine & _
                                       "Playmode: " & Rmode(RoundNumber))
                    ToolTip9.Active = True
                Case 10
                    ToolTip10.SetToolTip(R10RoundDate, "Player: " & Rplayer(RoundNumber) & System.Environment.NewLine & _
                   "HCP: " & RHCP(RoundNumber) & System.Environment.NewLine & _
                   "PHCP: " & RPHCP(RoundNumber) & System.Environment.NewLine & _
                "TeeBox: " & RTBOX(RoundNumber) & System.Environment.NewLine & _
                "Club: " & RClname(RoundNumber) & System.Environment.NewLine & _
                "Course: " & RCourse(RoundNumber) & System.Environment.NewLine & _
                "Playmode: " & Rmode(RoundNumber))
                    ToolTip10.Active = True
            End Select
            'end of the switch

            'Adding the Stableford logic
            'It only counts if the row "Scoremode" is stableford

            If Rmode(RoundNumber) = "SF" Then 'Rulename = Stableford begin of the modus.
                Dim STROKES As String
                'Stableford Cal
                Dim SFscore As Integer = 0
                Dim Holescore As Integer = 0

                'Read out the scores for the stableford
                'This was ok and has been refacured to read the values of the textboxes
                j = 1

                ' Scoring reads each hole's box text, just filled from the file, for the "/" test
                ' and the numeric test. It uses the Rstrokes, Rpar and Rextra arrays for the
                ' colour and the points.
                Do While j <= 18 'This loop reads every hole for this round.
                    'First we retrieve the strokes written on the scorecard for this hole.
                    strBoxName = "R" & RoundNumber & "S" & j
                    intStrokeIndex = FindStringIndex(strBoxName, ControlName)
                    STROKES = Controls(ControlIndex(intStrokeIndex)).Text

                    'at the end of the reading the strokes are in the var STROKES.
                    'Now we start the color coding so we can easily spot what kind of score we have on this hole.
                    'the suitable color is added as background.
                    If STROKES = "/" Then
                        ' Skipped holes are shown black and score nothing.
                        Controls(ControlIndex(intStrokeIndex)).BackColor = Color.Black
                        Controls(ControlIndex(intStrokeIndex)).ForeColor = Color.White
                    ElseIf STROKES > 0 Then 'only DO setcolors IF digit IN strokes

                        ' The string-to-number comparison above means a strokes value of 0 or
                        ' below gets neither a colour nor points. The target for a hole is par
                        ' plus extra strokes: equal to it is yellow, one over is red, under is
                        ' green, and two or more over is black.
                        If CInt(Rstrokes(RoundNumber, j)) = CInt(Rpar(RoundNumber, j)) + CInt(Rextra(RoundNumber, j)) Then
                            Controls(ControlIndex(intStrokeIndex)).BackColor = Color.Yellow
                            Controls(ControlIndex(intStrokeIndex)).ForeColor = Color.Black ':-)
                        ElseIf CInt(Rstrokes(RoundNumber, j)) = CInt(Rpar(RoundNumber, j)) + CInt(Rextra(RoundNumber, j)) + 1 Then
                            Controls(ControlIndex(intStrokeIndex)).BackColor = Color.Red
                            Controls(ControlIndex(intStrokeIndex)).ForeColor = Color.White ':-)
                        ElseIf CInt(Rstrokes(RoundNumber, j)) < CInt(Rpar(RoundNumber, j)) + CInt(Rextra(RoundNumber, j)) Then
                            Controls(ControlIndex(intStrokeIndex)).BackColor = Color.Green
                            Controls(ControlIndex(intStrokeIndex)).ForeColor = Color.White ':-)
                        ElseIf CInt(Rstrokes(RoundNumber, j)) > CInt(Rpar(RoundNumber, j)) + CInt(Rextra(RoundNumber, j)) + 1 Then
                            Controls(ControlIndex(intStrokeIndex)).BackColor = Color.Black
                            Controls(ControlIndex(intStrokeIndex)).ForeColor = Color.White
                        End If

                        'Adding the actual stableford score into the equation.
                        'This is done every hole
                        'countlimit is 18

                        Holescore = CInt(Rstrokes(RoundNumber, j)) - CInt(Rpar(RoundNumber, j)) - CInt(Rextra(RoundNumber, j))
                        ' Holescore is strokes minus par minus extra strokes, and the points are 2
                        ' minus Holescore. For example, par 4 with 1 extra stroke and 4 strokes
                        ' gives Holescore -1 and 3 points. Two or more over the target, or more
                        ' than five under it, matches no case and adds nothing.
                        Select Case Holescore
                            Case 1
                                SFscore = SFscore + 1
                            Case 0
                                SFscore = SFscore + 2
                            Case -1
                                SFscore = SFscore + 3
                            Case -2
                                SFscore = SFscore + 4
                            Case -3
                                SFscore = SFscore + 5
                            Case -4
                                SFscore = SFscore + 6
                            Case -5
                                SFscore = SFscore + 7
                        End Select

                    End If

                    j = j + 1 ' go to next hole

                Loop 'here a complete round was played

                'add the generated stableford score to the screen
                strBoxName = "R" & RoundNumber & "SFscore"
                intStrokeIndex = FindStringIndex(strBoxName, ControlName)
                ' The total is shown followed by "pts.", so 36 points gives "36pts.". The box
                ' named R<n>SFscore holds the total in both modes.
                Controls(ControlIndex(intStrokeIndex)).Text = SFscore & "pts."

            Else 'end if the modus was not stableford
                'we have here no stableford
                'added normal scoring
                Dim ScoreSP As Integer = 0

                j = 1

                Do While j <= 18 'This loop reads every hole for this round.
                    'First we retrieve the strokes written on the scorecard for this hole.
                    'in sp we only add the strokes.
                    strBoxName = "R" & RoundNumber & "S" & j
                    intStrokeIndex = FindStringIndex(strBoxName, ControlName)
                    ' Stroke play adds the raw strokes with no handicap applied; holes marked "/"
                    ' are skipped, and the Stableford colours of an earlier round are cleared.
                    Controls(ControlIndex(intStrokeIndex)).BackColor = SystemColors.Window
                    Controls(ControlIndex(intStrokeIndex)).ForeColor = SystemColors.WindowText
                    If Controls(ControlIndex(intStrokeIndex)).Text <> "/" Then
                        ' CInt converts the box text, so a box holding text that is neither a
                        ' number nor "/" ends the read through the Catch.
                        ScoreSP = ScoreSP + CInt(Controls(ControlIndex(intStrokeIndex)).Text)
                    End If
                    j = j + 1 ' go to next hole
                Loop

                strBoxName = "R" & RoundNumber & "SFscore"
                intStrokeIndex = FindStringIndex(strBoxName, ControlName)
                ' For example, strokes summing to 85 are shown as "85str.".
                Controls(ControlIndex(intStrokeIndex)).Text = ScoreSP & "str."
            End If

        Catch ex As Exception ' in case of an error
            ' The message is the only feedback, since the exception details are not shown. The
            ' code after End Try still runs.
            MessageBox.Show("Error reading Round file")
        End Try

        'reset the combo boxes
        Select Case RoundNumber
            ' Runs whether or not the read succeeded: the row's show selector goes back to its
            ' first entry, for example cmbShowR1 for round 1.
            Case 1
                'reset the combobox
                cmbShowR1.SelectedIndex = 0
            Case 2
                cmbShowR2.SelectedIndex = 0
            Case 3
                cmbShowR3.SelectedIndex = 0
            Case 4
                cmbShowR4.SelectedIndex = 0
            Case 5
                cmbShowR5.SelectedIndex = 0
            Case 6
                cmbShowR6.SelectedIndex = 0
            Case 7
                cmbShowR7.SelectedIndex = 0
            Case 8
                cmbShowR8.SelectedIndex = 0
            Case 9
                cmbShowR9.SelectedIndex = 0
            Case 10
                cmbShowR10.SelectedIndex = 0

        End Select

        ' These labels, hidden by the constructor, are shown after any read attempt, including a
        ' failed one.
        Label34.Visible = True
        Label35.Visible = True
        Label36.Visible = True

        Label32.Visible = True


    End Sub

#End Region

#Region "Function to find a String index"
    ''' <summary>
    ''' Returns the zero-based position of the first exact, case-sensitive match, or -1 when there
    ''' is none. With ControlName, slot 0 is Nothing, so a found name is at position 1 or higher.
    ''' </summary>
    Public Function FindStringIndex(ByVal word As String, ByVal ArrayToSearch As String()) As Integer
        Return Array.IndexOf(ArrayToSearch, word)
    End Function

#End Region

#Region "Show Putts on the screen"
    ''' <summary>
    ''' Replaces the strokes shown in row Roundnumber with the putts stored by ReadRound and leaves
    ''' any colours set by the Stableford scoring unchanged. A row never loaded shows empty boxes,
    ''' since its Rputts slots are still Nothing. Roundnumber has no declared type and is used only
    ''' in the box name and as the array index. There is no Try here, so a box name that is not
    ''' found raises an exception to the caller.
    ''' </summary>
    Private Sub ShowPutts(ByVal Roundnumber)
        Dim j As Integer = 1 ' Start at 1 base
        Do While j <= 18
            strBoxName = "R" & Roundnumber & "S" & j
            intIndex = FindStringIndex(strBoxName, ControlName)
            Controls(ControlIndex(intIndex)).Text = Rputts(Roundnumber, j)
            j = j + 1
        Loop
    End Sub
#End Region

#End Region

End Class
