''' <summary>
''' Fills a scorecard form for one round from the per-round arrays held on Form1, then colours and
''' totals the hole scores. ShowScore first records every TextBox's name and its position in
''' Controls. It then uses FindStringIndex to reach the boxes named PH, E, P and S followed by a
''' hole number from 1 to 18. The mode label is set before scoring because the Stableford or
''' strokeplay branch is chosen from its text, and the totals are read back from the stroke boxes
''' rather than from Form1. Every named box must exist: a missing name yields -1, and indexing Index
''' with -1 throws.
''' </summary>
Public Class ScoreBoard
    Sub ShowScore(ByVal Round As Integer)
        Dim p As Integer
        Dim i As Integer
        Dim Ctrl As Control
        Dim varName As String
        Dim j As Integer
        ' TBnames and Index are parallel arrays, so slot p holds a TextBox name and that box's
        ' position in Controls. At most 121 text boxes fit, and unused slots stay Nothing.
        Dim TBnames(120) As String
        Dim Index(120) As Integer
        '****************************************************************
        '**** opzoeken welke textbox-controls aanwezig zijn op de form
        For Each Ctrl In Controls
            If TypeOf Ctrl Is TextBox Then
                TBnames(p) = Ctrl.Name          ' naam van TB
                Index(p) = Controls.IndexOf(Ctrl)   ' positie in de collectie van de form
                p = p + 1
            End If
        Next
        '*********************************************************************
        '*** inlezen van de gegevens in de bijbehorende controls van de forms

        For i = 1 To 18
            varName = "PH" & i
            j = FindStringIndex(varName, TBnames)
            ' Every Form1 array is indexed by round and hole, so hole 7 of round 2 reads Rpar(2,
            ' 7) into box PH7.
            Controls(Index(j)).Text = Form1.Rpar(Round, i)

            varName = "E" & i
            j = FindStringIndex(varName, TBnames)
            Controls(Index(j)).Text = Form1.Rextra(Round, i)

            ' de putts van de holes
            varName = "P" & i
            j = FindStringIndex(varName, TBnames)
            Controls(Index(j)).Text = Form1.Rputts(Round, i)

            ' de strokes
            varName = "S" & i
            j = FindStringIndex(varName, TBnames)
            Controls(Index(j)).Text = Form1.Rstrokes(Round, i)
        Next i
        '********************************************************
        ' overige gegevens van de set invullen
        If Form1.Rmode(Round) = "SF" Then
            Mode.Text = "Stableford"
        Else
            Mode.Text = "Strokeplay"
        End If
        player.Text = Form1.Rplayer(Round)
        HCP.Text = Form1.RHCP(Round)
        PHCP.Text = Form1.RPHCP(Round)
        TBOX.Text = "(" & Form1.RTBOX(Round) & ")"
        Course.Text = Form1.RCourse(Round)
        Clname.Text = Form1.RClname(Round)
        '********************************************************
        ' De kleuren van de holes en de score (Si-handicap) zetten

        ' De totaalscore
        Dim stableford As Integer
        ' score (strokes)
        Dim strkes As String
        ' par
        Dim parstrk As String
        ' extra van de hole
        Dim extra As String
        Dim verschil As Integer
        Dim holenum As Integer

        ' This depends on Mode.Text set above, so an Rmode of "SF" selects this branch and any
        ' other value counts as strokeplay.
        If Mode.Text = "Stableford" Then
            ' afhandeling van totaalpunten bij de stablefordversie
            stableford = 0
            For i = 1 To 18
                varName = "S" & i   'de naam van de textboxcontrol
                holenum = FindStringIndex(varName, TBnames)
                strkes = Controls(Index(holenum)).Text
                ' aanpassen van de ingelezen score naar SF-punten
                '-----------------------------------------------------------------
                If strkes = "/" Then
                    Controls(Index(holenum)).BackColor = Color.Black
                    Controls(Index(holenum)).ForeColor = Color.White
                    Controls(Index(holenum)).Text = "/"
                ElseIf CDbl(strkes) > 0 Then
                    varName = "PH" & i
                    j = FindStringIndex(varName, TBnames)
                    parstrk = Controls(Index(j)).Text
                    varName = "E" & i
                    j = FindStringIndex(varName, TBnames)
                    extra = Controls(Index(j)).Text
                    '-------------------------------------------------------------------
                    If CInt(strkes) = (CInt(parstrk) + CInt(extra)) Then
                        Controls(Index(holenum)).BackColor = Color.Yellow
                        Controls(Index(holenum)).ForeColor = Color.Black
                    ElseIf CInt(strkes) = (CInt(parstrk) + CInt(extra) + 1) Then
                        Controls(Index(holenum)).BackColor = Color.Red
                        Controls(Index(holenum)).ForeColor = Color.White
                    ElseIf CInt(strkes) < (CInt(parstrk) + CInt(extra)) Then
                        Controls(Index(holenum)).BackColor = Color.Green
                        Controls(Index(holenum)).ForeColor = Color.White
                    ElseIf CInt(strkes) > (CInt(parstrk) + CInt(extra) + 1) Then
                        Controls(Index(holenum)).BackColor = Color.Black
                        Controls(Index(holenum)).ForeColor = Color.White
                    End If
                    '-----------------------------------------------------------------
                    verschil = CInt(strkes) - CInt(parstrk) - CInt(extra)
                    ' aantal punten toekennen
                    Select Case verschil
                        Case 1
                            stableford = stableford + 1
                        Case 0
                            stableford = stableford + 2
                        Case -1
                            stableford = stableford + 3
                        Case -2
                            stableford = stableford + 4
                        Case -3
                            stableford = stableford + 5
                        Case -4
                            stableford = stableford + 6
                        Case -5
                            stableford = stableford + 7
                    End Select

                    '-----------------------------------------------------------------
                Else
                    ' A stroke count of zero or below gets a white background and no points.
                    Controls(Index(holenum)).BackColor = Color.White
                End If
            Next
            ' toekennen van de totaalscore aan de controle
            SFscore.Text = CStr(stableford) + "pts."
        Else
            '*** strokeplay
            ' tellen van de totaalaantal strokes
            stableford = 0
            ' stableford is reused here as the gross stroke total, and "/" holes are skipped, so
            ' seventeen holes of 5 plus one "/" show "85str.".
            For i = 1 To 18
                varName = "S" & i
                holenum = FindStringIndex(varName, TBnames)
                If Controls(Index(holenum)).Text <> "/" Then
                    stableford = stableford + CInt(Controls(Index(holenum)).Text)
                End If
            Next

            SFscore.Text = CStr(stableford) + "str."
        End If
        ' invullen van de gegevens
        lblRdate.Text = Form1.Rdate(Round)
        lblRound.Text = "Round " & Round
    End Sub

    ''' <summary>
    ''' Returns the position of the first exact, case-sensitive match, or -1 when the name is
    ''' absent. The Nothing slots left in TBnames never match a hole name.
    ''' </summary>
    Function FindStringIndex(ByVal word As String, ByVal ArrayToSearch() As String) As Integer
        Return Array.IndexOf(ArrayToSearch, word)
    End Function    'FindStringIndex

End Class
