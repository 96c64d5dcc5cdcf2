''' <summary>
''' Shows a cricket scoreboard: the batting team with its two batsmen and their runs, team wickets,
''' score and overs, the bowling team's score, two bowlers with wickets and runs conceded, the time
''' of day, and a scrolling message strip. Load subscribes to MyGame.BallDataChanged, so every ball
''' change reruns UpdateCurrentPanel. That method rebuilds each figure from scratch by walking the
''' current inning's balls. Shown creates the window-state helper and FormClosed saves it. Keys
''' other than F11 and the closing event are passed on to frmScoreboard, and the scrolling strip
''' swaps the top panel stack to its scroll panel until the scroll completes.
''' </summary>
Friend Class frmSB150x210

    ''' <summary>
    ''' Created in Load over pspScores; it stays Nothing until then, which is why the SizeChanged
    ''' handler checks it.
    ''' </summary>
    Private m_oStretch As MD.Common.Stretch
    ''' <summary>
    ''' Set only in Shown, so it is Nothing before the form is first shown; FormClosed checks for
    ''' that before saving.
    ''' </summary>
    Private m_oWindowState As MD.Common.WindowState

    ''' <summary>
    ''' Passed to WindowState as the name under which this window's position and size are stored.
    ''' </summary>
    Private Const cWindowName As String = "Scoreboard 150x210"

    ''' <summary>
    ''' Attached in Load, so each change to the game's ball data redraws the whole panel.
    ''' </summary>
    Private Sub BallDataChanged()
        UpdateCurrentPanel()
    End Sub

#If DEBUG Then
    ''' <summary>
    ''' Debug-only flag that is set for the length of UpdateCurrentPanel, so a nested call trips the
    ''' assert below.
    ''' </summary>
    Private m_oIsInUpdateCurrentPanel As Boolean
#End If

    ''' <summary>
    ''' Holds no state between calls: every label is recomputed from MyGame, so calling it
    ''' repeatedly gives the same result. With no current ball it returns at once and the labels
    ''' keep their old text.
    ''' </summary>
    Friend Sub UpdateCurrentPanel(Optional ByVal PreviousPanel As MD.Common.PanelStackPanel = Nothing, Optional ByVal NewPanel As MD.Common.PanelStackPanel = Nothing)

        If (MyGame.CurrentBall Is Nothing) Then Exit Sub

#If DEBUG Then
        Debug.Assert(Not m_oIsInUpdateCurrentPanel, "Recursion: UpdateCurrentPanel()")
        m_oIsInUpdateCurrentPanel = True
#End If

        lblBatsmanTeamName.TextFull = MyGame.BattingTeamName

        'Batsman Names
        Dim oBatsmanPlayer1Number As String = ""
        ' Stays empty when there is no such batsman, and the empty-number checks in the loop then
        ' stop any ball from being counted for that row.
        Dim oBatsmanPlayer2Number As String = ""
        If Not IsNothing(MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrent) Then
            lblBatsmanPlayer1Name.TextFull = MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrent.Name
            oBatsmanPlayer1Number = MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrent.Number
        Else
            lblBatsmanPlayer1Name.TextFull = "N/A"
        End If

        If Not IsNothing(MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPrevious) Then
            lblBatsmanPlayer2Name.TextFull = MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPrevious.Name
            oBatsmanPlayer2Number = MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPrevious.Number
        Else
            lblBatsmanPlayer2Name.TextFull = "N/A"
        End If
        'Batsman Scores
        Dim lBatsmanPlayer1Score, lBatsmanPlayer2Score As Long ' Runs
        Dim lBatsmanPlayer1Balls, lBatsmanPlayer2Balls As Long
        lBatsmanPlayer1Score = 0
        lBatsmanPlayer1Balls = 0
        lBatsmanPlayer2Score = 0
        lBatsmanPlayer2Balls = 0
        ' Sums over every half of the current inning in which the current batting team batted, so
        ' its whole innings counts, not just the present half.
        With MyGame.CurrentBall.ParentOver.ParentHalfInning.ParentInning
            For Each oInningHalf In .InningHalfs
                If oInningHalf.BattingTeam = MyGame.CurrentBall.ParentOver.ParentHalfInning.BattingTeam Then
                    For Each oOver In oInningHalf.Overs
                        For Each oBall In oOver.Balls
                            If (((oBatsmanPlayer1Number <> "") AndAlso (oBall.BatsmanPlayerNumber = oBatsmanPlayer1Number)) And (oBall.UseInCalc = True)) Then
                                ' A wide is not counted as a ball faced, but its Score6s4s1s runs
                                ' are still added.
                                If oBall.Wides = 0 Then lBatsmanPlayer1Balls += 1
                                ' Example: balls of 4, 1 and 6 by the facing batsman, all with
                                ' UseInCalc set, make his label show 11.
                                lBatsmanPlayer1Score += oBall.Score6s4s1s()
                            End If
                            If (((oBatsmanPlayer2Number <> "") AndAlso (oBall.BatsmanPlayerNumber = oBatsmanPlayer2Number)) And (oBall.UseInCalc = True)) Then
                                If oBall.Wides = 0 Then lBatsmanPlayer2Balls += 1
                                lBatsmanPlayer2Score += oBall.Score6s4s1s()
                            End If
                        Next
                    Next
                End If
            Next
        End With
        lblBatsmanPlayer1Score.Text = lBatsmanPlayer1Score
        lblBatsmanPlayer2Score.Text = lBatsmanPlayer2Score
        'Team Wickets and score, and overs
        Dim oWicketScoreOvers As WicketsScoreAndOvers
        ' Team totals come from one WicketsScoreAndOvers built from the current game; with 3
        ' wickets and 127 runs the label reads "3/127".
        oWicketScoreOvers = WicketsScoreAndOvers.CreateFromCurrentGame
        lblBatsmanWicketsToPoints.Text = oWicketScoreOvers.WicketsForCurrentInningHalf & "/" & oWicketScoreOvers.ScoreForCurrentInningHalf
        ' The overs total is passed through OversToWholeOvers before it is shown after the "ov  "
        ' prefix.
        lblBatsmanOvers.Text = "ov  " & OversToWholeOvers(oWicketScoreOvers.TotalOvers)
        lblBowlingTeamEntireScore.Text = oWicketScoreOvers.BowlingTeamScoreForEntireGame

        lblBowlerTeamName.TextFull = MyGame.BowlingTeamName

        'Bowler Names
        Dim oBowlerPlayer1Number, oBowlerPlayer2Number As String
        Dim lBowlerPlayer1Wickets, lBowlerPlayer2Wickets As Long
        Dim lBowlerPlayer1WicketsToPoints, lBowlerPlayer2WicketsToPoints As Long
        Dim lBowlerPlayer1Balls, lBowlerPlayer2Balls As Long
        oBowlerPlayer1Number = ""
        oBowlerPlayer2Number = ""
        ' The current bowler fills row 1 and the previous bowler fills row 2, mirroring the
        ' batsmen rows; a missing bowler shows "N/A" and keeps an empty number.
        If Not IsNothing(MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerCurrent) Then
            lblBowlerPlayer1Name.TextFull = MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerCurrent.Name
            oBowlerPlayer1Number = MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerCurrent.Number
        Else
            lblBowlerPlayer1Name.TextFull = "N/A"
        End If

        If Not IsNothing(MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerPrevious) Then
            oBowlerPlayer2Number = MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerPrevious.Number
            lblBowlerPlayer2Name.TextFull = MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerPrevious.Name
        Else
            lblBowlerPlayer2Name.TextFull = "N/A"
        End If
        lBowlerPlayer1Wickets = 0 : lBowlerPlayer2Wickets = 0
        lBowlerPlayer1WicketsToPoints = 0 : lBowlerPlayer2WicketsToPoints = 0
        lBowlerPlayer1Balls = 0 : lBowlerPlayer2Balls = 0
        With MyGame.CurrentBall.ParentOver.ParentHalfInning.ParentInning
            For Each oInningHalf In .InningHalfs
                ' Same filter as the batsman loop: only halves where the current batting team
                ' batted, which holds the balls bowled against it.
                If oInningHalf.BattingTeam = MyGame.CurrentBall.ParentOver.ParentHalfInning.BattingTeam Then
                    For Each oOver In oInningHalf.Overs
                        For Each oBall In oOver.Balls
                            ' The empty-number check stops balls with no bowler number from matching
                            ' a bowler who is absent.
                            If (((oBowlerPlayer1Number <> "") AndAlso (oBall.BowlerPlayerNumber = oBowlerPlayer1Number)) And (oBall.UseInCalc = True)) Then
                                ' Runs conceded add no-balls and wides to the ball's Score6s4s1s;
                                ' a wide with 1 in Wides and 1 in Score6s4s1s adds 2.
                                lBowlerPlayer1WicketsToPoints += oBall.Score6s4s1s + oBall.NoBalls + oBall.Wides
                                ' Only a ball with no no-ball and no wide counts as a legal
                                ' delivery.
                                If ((oBall.NoBalls = 0) And (oBall.Wides = 0)) Then lBowlerPlayer1Balls += 1
                            End If
                            If (((oBowlerPlayer2Number <> "") AndAlso (oBall.BowlerPlayerNumber = oBowlerPlayer2Number)) And (oBall.UseInCalc = True)) Then
                                lBowlerPlayer2WicketsToPoints += oBall.Score6s4s1s + oBall.NoBalls + oBall.Wides
                                If ((oBall.NoBalls = 0) And (oBall.Wides = 0)) Then lBowlerPlayer2Balls += 1
                            End If
                            If (oBowlerPlayer1Number <> "") Then
                                For Each oWicket In oBall.Wickets
                                    ' Run outs are not credited to the bowler; a ball with one
                                    ' caught wicket and one run out adds 1.
                                    If ((oWicket.ParentBall.BowlerPlayerNumber = oBowlerPlayer1Number) And (oBall.UseInCalc = True)) And (oWicket.HowOut <> XMLClasses.HowOutEnum.RunOut) Then
                                        lBowlerPlayer1Wickets += 1
                                    End If
                                Next
                            End If
                            If (oBowlerPlayer2Number <> "") Then
                                For Each oWicket In oBall.Wickets
                                    If ((oWicket.ParentBall.BowlerPlayerNumber = oBowlerPlayer2Number) And (oBall.UseInCalc = True)) And (oWicket.HowOut <> XMLClasses.HowOutEnum.RunOut) Then
                                        lBowlerPlayer2Wickets += 1
                                    End If
                                Next
                            End If
                        Next
                    Next
                End If
            Next
        End With
        ' Shown as wickets then runs conceded, so 2 wickets for 25 runs reads "2/25".
        lblBowlerPlayer1WicketsToPoints.Text = lBowlerPlayer1Wickets & "/" & lBowlerPlayer1WicketsToPoints
        lblBowlerPlayer2WicketsToPoints.Text = lBowlerPlayer2Wickets & "/" & lBowlerPlayer2WicketsToPoints

#If DEBUG Then
        ' Cleared only when the method reaches its end.
        m_oIsInUpdateCurrentPanel = False
#End If
    End Sub

    ''' <summary>
    ''' Recolours the labels from SBOptions. The row-1 batsman and row-1 bowler get the
    ''' facing-batsman and current-bowler colours, while the second rows use the plain text colour.
    ''' </summary>
    Friend Sub ApplyOptions()

        pspBlank.BackColor = SBOptions.Color(cOption_FormBackground)

        pspScores.BackColor = SBOptions.Color(cOption_FormBackground)
        lblBatsmanTeamName.ForeColor = SBOptions.Color(cOption_Text)
        lblTimeOfDay.ForeColor = SBOptions.Color(cOption_TimeOfDay)

        lblBatsmanPlayer1Name.ForeColor = SBOptions.Color(cOption_FacingBatsman)
        lblBatsmanPlayer1Score.ForeColor = SBOptions.Color(cOption_FacingBatsman)

        lblBatsmanPlayer2Name.ForeColor = SBOptions.Color(cOption_Text)
        lblBatsmanPlayer2Score.ForeColor = SBOptions.Color(cOption_Text)

        lblBatsmanWicketsToPoints.ForeColor = SBOptions.Color(cOption_Text)

        lblBatsmanOvers.ForeColor = SBOptions.Color(cOption_Overs)

        lblBowlerTeamName.ForeColor = SBOptions.Color(cOption_Text)
        lblBowlingTeamEntireScore.ForeColor = SBOptions.Color(cOption_Text)

        lblBowlerPlayer1Name.ForeColor = SBOptions.Color(cOption_CurrentBowler)
        lblBowlerPlayer1WicketsToPoints.ForeColor = SBOptions.Color(cOption_CurrentBowler)

        lblBowlerPlayer2Name.ForeColor = SBOptions.Color(cOption_Text)
        lblBowlerPlayer2WicketsToPoints.ForeColor = SBOptions.Color(cOption_Text)

        tsScrollingText.BackColor = SBOptions.Color(cOption_ScrollingTextBackColor)
        ' Rebuilds the scroll font from the options while keeping the font size the control
        ' already has.
        tsScrollingText.Font = TextScrollFontFromOptionStore(SBOptions, tsScrollingText.Font.Size)

    End Sub

    Private Sub frmSB150x210_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Persists the window position and size only if Shown has created the helper.
        If (Not m_oWindowState Is Nothing) Then m_oWindowState.Save()
    End Sub

    Private Sub frmSB150x210_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The closing event args are passed through, so frmScoreboard's handling of e applies to
        ' this form's close.
        frmScoreboard.CloseScoreboard(e)
    End Sub

    Private Sub frmSB150x210_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' F11 toggles full screen for this window; every other key goes to the main
            ' scoreboard's handler.
            Case Windows.Forms.Keys.F11
                m_oWindowState.FlipFullScreen()
            Case Else
                frmScoreboard.frmScoreboard_KeyDown(sender, e)
        End Select
    End Sub

    Private Sub frmSB150x210_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        frmScoreboard.frmScoreboard_KeyUp(sender, e)
    End Sub

    Private Sub frmSB150x210_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Subscribes before the first draw, so no ball change is missed after the initial
        ' UpdateCurrentPanel.
        AddHandler MyGame.BallDataChanged, AddressOf BallDataChanged
        m_oStretch = New MD.Common.Stretch(Me.pspScores, Nothing)
        ' Captures the scores panel's layout at its design size; StretchProps later scales from
        ' these recorded values when pspScores is resized.
        m_oStretch.RecordProps()
        UpdateTimeOfDay()
        UpdateCurrentPanel()
    End Sub

    Private Sub frmSB150x210_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Created only once the form is shown; the saved position and size are restored only when
        ' SaveWindowState() returns True.
        m_oWindowState = New MD.Common.WindowState("Cricket Scoreboard Pro", cWindowName, Me)
        If SaveWindowState() Then m_oWindowState.Load()
    End Sub

    Friend Sub UpdateTimeOfDay()
        ' Trim removes any padding around the LED-formatted time.
        lblTimeOfDay.Text = Trim(MD.Common.CommonFunctions.GetCurrentTimeForLed)
    End Sub

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Starts with the blank main panel and the normal top row, not the scrolling strip.
        Me.psMain.CurrentPanel = pspBlank
        Me.psScoresTop.CurrentPanel = pspScoresTopNormal

    End Sub

    Friend Sub SetScrollingTextSetSpeedDelay(ByVal NewSpeedDelay As Long)
        With tsScrollingText
            'The TextScroll Speeds feel right for Led Sign, but not for 150x210
            'So, shorten the delay compared to Option value by 40%
            .SpeedDelay = NewSpeedDelay * 0.6
        End With
    End Sub

    Friend Sub ScrollingTextHide()
        psScoresTop.CurrentPanel = pspScoresTopNormal
        ' Clears both the visible and the pending messages, so nothing resumes when the strip is
        ' shown again.
        tsScrollingText.ClearMessagesVisible()
        tsScrollingText.ClearMessagesPending()
    End Sub

    Friend Sub ScrollingTextShow(ByVal Text As String)
        psScoresTop.CurrentPanel = pspScoresTopScrollingText
        ' Scrolls the text once in the option colour; the ScrollComplete event then calls
        ' ScrollingTextHide to restore the normal top row.
        tsScrollingText.ScrollOnce(Text, SBOptions.Color(cOption_ScrollingTextForeColor))
    End Sub

    Private Sub tsScrollingText_ScrollComplete(ByVal sender As System.Object) Handles tsScrollingText.ScrollComplete
        ScrollingTextHide()
    End Sub

    Friend Function IsScrollingText() As Boolean
        ' True while the top panel stack shows the scrolling strip, that is, between
        ' ScrollingTextShow and the next hide.
        Return (psScoresTop.CurrentPanel Is pspScoresTopScrollingText)
    End Function

    Private Sub pspScores_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pspScores.SizeChanged
        ' Resizes that arrive before Load creates m_oStretch are ignored.
        If Not IsNothing(m_oStretch) Then m_oStretch.StretchProps(Nothing)
    End Sub

End Class
