' Runs the operator console for a cricket scoreboard. It declares the options and shortcut keys at
' load, routes keyboard shortcuts and button clicks to actions on the shared MyGame object, and
' pushes display changes to the scoreboard forms frmScoreboard, frmSB128x64 and frmSB150x210. Load
' must finish first: it sets up and verifies registration, registers the option defaults, reads
' saved values from the registry, restores the window, and only then subscribes to ball changes
' and turns logging on. Each action method checks its own button's Enabled flag, so a shortcut key
' is allowed exactly when the matching button is. UpdateControls sets those flags from the current
' game state.
Imports MD.Common
Imports MD.Options
Imports MD.Registration
Imports MD.Pictures
Imports XMLClasses
Friend Class frmController

    ''' <summary>
    ''' Created with the form so Load can complete its setup and verify it before anything else
    ''' runs. The periodic check and the slideshow feature gate later use the same object.
    ''' </summary>
    Friend MyReg As New RegMain("Cricket Scoreboard Pro", 1065, My.Application.Info.Version.ToString, "www.NorriRex.com")

    'media
    Private m_oStretch As Stretch
    ''' <summary>
    ''' Stays Nothing until Load creates it; Load can exit early through Application.Exit, which is
    ''' why FormClosed checks it for Nothing.
    ''' </summary>
    Private m_oWindowState As WindowState
    Private Const cWindowName As String = "Control"
    ''' <summary>
    ''' Starts True so LogAction and LogScoring write nothing while Load is still setting values;
    ''' Load clears it as its last step.
    ''' </summary>
    Friend m_SkipRecording As Boolean = True
    Private m_oSelectedElement As New Object

    Friend psEndOfPeriodBuzzer As New PlaySound
    Friend psBuzzer As New PlaySound
    Friend psBreak As New PlaySound
    Friend psPeriodStart As New PlaySound
    Friend psPeriodStop As New PlaySound

    Friend IncrementPeriodUponCKey As Boolean = False


    Private Sub frmController_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Skipped when Load quit during the registration check, because no window state object was
        ' ever created.
        If m_oWindowState IsNot Nothing Then m_oWindowState.Save()
    End Sub

    Private Sub frmController_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Passes the same closing arguments object to the scoreboard form, so CloseScoreboard sees
        ' this close and can act on it.
        frmScoreboard.CloseScoreboard(e)
    End Sub

    Private Sub frmController_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Uses the same filter as KeyUp, so a key blocked here is blocked on both paths.
        If Not AllowKeyPress(e.KeyCode) Then Exit Sub

        ' Select Case takes the first matching case. F11 is tested before any configurable key,
        ' and if two option names held the same key only the earlier case would run.
        Select Case e.KeyCode
            Case Keys.F11
                m_oWindowState.FlipFullScreen()

            Case SBOptions("UndoLastEvent")
                UndoLastEvent()

            Case SBOptions("NextInning")
                NextInning()

            Case SBOptions("SwitchBattingTeam")
                SwitchBattingTeam()

            Case SBOptions("SwitchBowler")
                SwitchBowler()

            Case SBOptions("SwitchBatsman")
                SwitchBatsman()

            Case SBOptions("Wicket")
                Wicket()

            Case SBOptions("ChooseBatsman")
                ChooseBatsman()

            Case SBOptions("ReorderBatsman")
                ReorderBatsman()

            Case SBOptions("ChooseBowler")
                ChooseBowler()

            Case SBOptions("BallCompleted")
                BallCompleted()

            ' Any key not handled above goes to the scoreboard form's handler. This includes the
            ' Buzzer and NewGame keys registered in Load, which have no case here.
            Case Else
                frmScoreboard.frmScoreboard_KeyDown(sender, e)
        End Select
    End Sub

    Private Sub frmController_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If Not AllowKeyPress(e.KeyCode) Then Exit Sub
        frmScoreboard.frmScoreboard_KeyUp(sender, e)
    End Sub


    ''' <summary>
    ''' When the scrolling text box has focus, only F1, F2 and F11 pass through. Letters typed into
    ''' the message therefore never fire scoring shortcuts such as W or C. Every other control lets
    ''' all keys through.
    ''' </summary>
    Private Function AllowKeyPress(ByVal KeyCode As Keys) As Boolean
        'For certain controls, allow certain key presses
        Select Case Me.ActiveControl.Name
            Case txtScrollingText.Name
                Select Case KeyCode
                    Case Keys.F1, Keys.F2, Keys.F11  'allow expandWindow and help and fullscreen keyboard shortcuts
                        Return True
                    Case Else
                        Return False
                End Select
            Case Else
                Return True
        End Select

    End Function

    ''' <summary>
    ''' The order of steps matters. Registration is verified first so a quit result stops the rest.
    ''' The stretch baseline is recorded before any resize, disallowed keys are marked before
    ''' shortcuts are added, and every default is declared before LoadFromRegistry. Window state is
    ''' restored after the options are applied.
    ''' </summary>
    Private Sub frmController_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'do additional reg set up
        MyReg.AddLowerProgramCode(1162)
        MyReg.TrialUnlimited()

        MyReg.RegisterNowURL = "http://www.norrirex.com/register"

        MyReg.HideSerialReg = False

        MyReg.Icon = Me.Icon

        ' A Quit result closes the application and skips all remaining setup, leaving m_oStretch
        ' and m_oWindowState as Nothing.
        If MyReg.VerifyRegStartUp = RegMain.VerifyRegReturn.Quit Then
            Application.Exit()
            Exit Sub
        End If

        'media 
        m_oStretch = New Stretch(Me, Nothing)
        ' Captures the form's current layout as the baseline that StretchProps scales from in
        ' SizeChanged.
        m_oStretch.RecordProps()   'record form props to be stretched from 

        ' Marks keys as disallowed before the shortcut defaults below are registered in the same
        ' store.
        DisallowedKeys(SBOptions)

        ' Each name added here is also used as a case label in KeyDown. The key can be rebound in
        ' the options, because KeyDown reads the stored value at every key press.
        SBOptions.KeyAdd("UndoLastEvent", Keys.U)
        SBOptions.KeyAdd("NextInning", Keys.I)
        SBOptions.KeyAdd("SwitchBattingTeam", Keys.T)
        SBOptions.KeyAdd("SwitchBatsman", Keys.S)
        SBOptions.KeyAdd("SwitchBowler", Keys.D)
        SBOptions.KeyAdd("Wicket", Keys.W)
        SBOptions.KeyAdd("ChooseBatsman", Keys.A)
        SBOptions.KeyAdd("ReorderBatsman", Keys.R)
        SBOptions.KeyAdd("ChooseBowler", Keys.O)
        SBOptions.KeyAdd("BallCompleted", Keys.C)
        SBOptions.KeyAdd("Buzzer", Keys.B)
        SBOptions.KeyAdd("NewGame", Keys.N)

        SBOptions.ColorAdd("FormBackground", Color.Black)
        SBOptions.ColorAdd("NumberBackground", Color.Black)

        SBOptions.ColorAdd("Text", Color.White)

        SBOptions.ColorAdd("BF", Color.Red)   'balls faced
        SBOptions.ColorAdd("BatsmanScores", Color.Yellow)   'batsmans score
        SBOptions.ColorAdd("BallsFaced", Color.Green)
        SBOptions.ColorAdd("Overs", Color.Red)

        SBOptions.ColorAdd("TimeOfDay", Color.Red)
        SBOptions.ColorAdd("FacingBatsman", Color.Yellow)
        SBOptions.ColorAdd("CurrentBowler", Color.Yellow)

        SBOptions.ColorAdd("ScrollingTextForeColor", Color.Orange)
        SBOptions.ColorAdd("ScrollingTextBackColor", Color.Black)

        SBOptions.TextAdd("TeamNameHome", "Home Team")
        SBOptions.TextAdd("TeamNameVisitor", "Visitor Team")

        SBOptions.PictureAdd("TeamLogoHome", "")
        SBOptions.PictureAdd("TeamLogoVisitor", "")

        ' The default buzzer sound is a file expected in the application's own folder.
        SBOptions.SoundAdd("Buzzer", My.Application.Info.DirectoryPath & "\BuzzerLoop.wav")

        ' Stored as text: "1" turns action recording on, and any other value leaves it off. That
        ' is the exact test LogAction and LogScoring apply.
        SBOptions.TextAdd("RecordActions", "0")
        SBOptions.TextAdd("SaveWindowState", "1")
        SBOptions.TextAdd("RecordActionsFolder", My.Computer.FileSystem.SpecialDirectories.MyDocuments)
        SBOptions.TextAdd("GameName", "")

        SBOptions.TextAdd("RosterFileHome", "")
        SBOptions.TextAdd("RosterFileVisitor", "")

        SBOptions.TextAdd("ScrollingTextFontName", "Microsoft Sans Serif")
        SBOptions.TextAdd("ScrollingTextFontStyle", CStr(FontStyle.Regular))
        ' Default delay for the scrolling text. It seeds the numeric up-down control later in
        ' Load.
        SBOptions.TextAdd("ScrollingTextSpeedDelay", "40")

        SBOptions.TextAdd("SlideShowPath", "")
        SBOptions.TextAdd("DisplayScreen", CStr(frmScoreboard.DisplayScreenEnum.None))

        ' Runs after every default above is declared, so each option name read elsewhere in this
        ' form already exists when stored values are read.
        SBOptions.LoadFromRegistry("Cricket Scoreboard Pro")

        'update the value for slide show path at startup if it needs updating
        If MyReg.ProgramCodeRequiresOverride(1065) Then SBOptions.Text("SlideShowPath") = "" : SBOptions.SaveToRegistry("Cricket Scoreboard Pro")

        'specify the datatype of gridview cells
        For Each lColumn As DataGridViewColumn In dgvTrans.Columns
            ' Every transaction grid column is typed as String. CellContentClick reads inning,
            ' over and ball back as strings and converts them when indexing.
            lColumn.ValueType = GetType(String)
        Next

        ApplyOptions()

        'size and position the form appropriately
        m_oWindowState = New WindowState("Cricket Scoreboard Pro", cWindowName, Me)
        ' The saved size and position are restored only when the SaveWindowState check passes;
        ' otherwise the form keeps its designer layout.
        If SaveWindowState() Then
            m_oWindowState.Load()

        End If

        ' Resets the display boxes to the same placeholders BallDataChanged uses when no player is
        ' set.
        txtTeamNameHome.Text = ""
        txtTeamNameVisitor.Text = ""
        txtScoreHome.Text = "0"
        txtScoreVisitor.Text = "0"
        txtBatsmanFacing.Text = "N/A"
        txtBatsmanRunning.Text = "N/A"
        txtBowlerCurrent.Text = "N/A"
        txtBowlerPrevious.Text = "N/A"
        txtBattingTeam.Text = ""


        'set speed and init panframewidth
        nudScrollingTextSpeedDelay.Value = SBOptions.Text("ScrollingTextSpeedDelay")
        frmScoreboard.SetScrollingTextSpeedDelay()

        'subscribe to events on MyGame
        AddHandler MyGame.BallDataChanged, AddressOf BallDataChanged

        ' The controller is the program's main form, so recording starts once it has loaded.
        m_SkipRecording = False

    End Sub

    ''' <summary>
    ''' The splash dialog is modal and owned by this form. The unlicensed-notice containers and the
    ''' new-game prompt follow only after it closes.
    ''' </summary>
    Private Sub frmController_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        'showsplash screen
        frmSplash.ShowDialog(Me)

        MyReg.UnlicensedNoticeContainers.Add(Me)
        MyReg.UnlicensedNoticeContainers.Add(frmScoreboard)
        MyReg.UnlicensedNoticeContainers.Add(frmSB128x64)
        MyReg.UnlicensedNoticeContainers.Add(frmSB150x210)

        NewGameWithPrompt()

    End Sub

    ''' <summary>
    ''' Cancelling the new-game dialog leaves the current game and options untouched. Accepting it
    ''' applies the options again before resetting, so choices made in the dialog reach the displays
    ''' first.
    ''' </summary>
    Friend Sub NewGameWithPrompt()

        If frmNewGame.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Me.ApplyOptions()
            Me.NewGame()
        End If


    End Sub

    ''' <summary>
    ''' Writes a date header to the action log, clears the ball-entry control, and returns both
    ''' display forms to their opening panels. Hiding the slideshow first lets those panels be seen.
    ''' </summary>
    Friend Sub NewGame()

        'reset certain objects
        IncrementPeriodUponCKey = False

        LogAction("Game Date: " & Now.Date & vbNewLine)

        Me.UcBall1.ClearValues()


        'set the media
        frmScoreboard.HideSlideShow()   'hide teh slideshow prior to showing the panel
        frmSB128x64.PanelStack1.CurrentPanel = frmSB128x64.pspBatsman
        frmSB150x210.psMain.CurrentPanel = frmSB150x210.pspScores


    End Sub

    Friend Sub LogPeriod(ByVal NewPeriodValue As Long)
        LogAction("***Quarter changed to: " & NewPeriodValue)
    End Sub

    Friend Sub LogEndOfBreak()
    End Sub

    Friend Sub LogEndOfQuarter()
    End Sub

    Friend Sub LogEndOfGame()
    End Sub

    Friend Sub LogTime(ByVal Action As String)
    End Sub

    ''' <summary>
    ''' Exits before any prompt when recording is off, so the scoring-player dialog is shown only
    ''' while actions are being logged. The team picks which roster the operator chooses from.
    ''' </summary>
    Friend Sub LogScoring(ByVal Team As TeamEnum, ByVal Action As String, ByVal ScoreLabel As String, ByVal NewScore As String)
        Dim ScoringPlayer As Player = Nothing, Roster As Roster, Form As Form = Nothing
        If m_SkipRecording Or SBOptions.Text("RecordActions") <> "1" Then Exit Sub

        ' Example: Action "Six", ScoreLabel "Score" and NewScore "12" give three spaces, then "Six
        ' ", the long-format time, then " Score: 12".
        Dim Message As String = "   " & Action & " " & FormatDateTime(TimeOfDay, DateFormat.LongTime) & " " & ScoreLabel & ": " & NewScore

        If Team = TeamEnum.Home Then
            Roster = RosterHome
        Else
            Roster = RosterVisitor
        End If

        Dim ScoringPlayerNumber As String = frmScoringPlayer.GetScoringPlayer(Roster, Me)

        ' An empty number means no player was picked, and the line is logged without a player. The
        ' name is appended only when the roster finds that number.
        If ScoringPlayerNumber <> "" Then
            Message &= "   Player: " & ScoringPlayerNumber
            ScoringPlayer = Roster.PlayerByNumber(ScoringPlayerNumber)
            If ScoringPlayer IsNot Nothing Then Message &= " " & ScoringPlayer.Name
        End If

        LogAction(vbNewLine & Message & vbNewLine)

    End Sub

    ''' <summary>
    ''' Writes only when recording is on and both a folder and a game name are set; otherwise the
    ''' text is silently dropped. A trailing backslash is added when missing. For example, folder
    ''' "D:\Scores" and game "Final" append to "D:\Scores\Final.txt". Each call appends the text
    ''' plus a newline and creates the file if needed.
    ''' </summary>
    Friend Sub LogAction(ByRef ActionInfo As String)
        'record actioninfo
        If Not m_SkipRecording Then
            If SBOptions.Text("RecordActions") = "1" Then
                Dim RecordActionsFolder As String = SBOptions.Text("RecordActionsFolder")
                If RecordActionsFolder <> "" Then
                    If Not RecordActionsFolder.EndsWith("\") Then RecordActionsFolder &= "\"
                    Dim GameName As String = SBOptions.Text("GameName")
                    If GameName <> "" Then
                        Dim FileName As String = RecordActionsFolder & GameName & ".txt"
                        IO.File.AppendAllText(FileName, ActionInfo & vbNewLine)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every key listed here is marked as disallowed in the given store. This covers the F1, F2 and
    ''' F11 keys that this form handles itself, lock and system keys, arrows, space, and every
    ''' top-row and numpad digit.
    ''' </summary>
    Private Sub DisallowedKeys(ByVal SBOptionStore As OptionStore)
        SBOptionStore.KeyDisallow(Keys.Escape)

        SBOptionStore.KeyDisallow(Keys.F1)
        SBOptionStore.KeyDisallow(Keys.F2)
        SBOptionStore.KeyDisallow(Keys.F10)
        SBOptionStore.KeyDisallow(Keys.F11)

        SBOptionStore.KeyDisallow(Keys.CapsLock)
        SBOptionStore.KeyDisallow(Keys.Tab)
        SBOptionStore.KeyDisallow(Keys.Menu)

        'numpad keys 
        SBOptionStore.KeyDisallow(Keys.Oemplus)
        SBOptionStore.KeyDisallow(Keys.OemMinus)
        SBOptionStore.KeyDisallow(Keys.Enter)
        SBOptionStore.KeyDisallow(Keys.Subtract)
        SBOptionStore.KeyDisallow(Keys.Add)
        SBOptionStore.KeyDisallow(Keys.OemPeriod)
        SBOptionStore.KeyDisallow(Keys.OemSemicolon)
        SBOptionStore.KeyDisallow(Keys.Decimal)
        'disallow locks
        SBOptionStore.KeyDisallow(Keys.NumLock)
        SBOptionStore.KeyDisallow(Keys.Scroll)
        'disallow windows key
        SBOptionStore.KeyDisallow(Keys.LWin)
        SBOptionStore.KeyDisallow(Keys.RWin)
        'disallow narrow key
        SBOptionStore.KeyDisallow(Keys.Apps)

        'disallow number keys [0 to 9] and alphabet keys [a to z] and [A to Z]
        SBOptionStore.KeyDisallow(Keys.D0)
        SBOptionStore.KeyDisallow(Keys.D1)
        SBOptionStore.KeyDisallow(Keys.D2)
        SBOptionStore.KeyDisallow(Keys.D3)
        SBOptionStore.KeyDisallow(Keys.D4)
        SBOptionStore.KeyDisallow(Keys.D5)
        SBOptionStore.KeyDisallow(Keys.D6)
        SBOptionStore.KeyDisallow(Keys.D7)
        SBOptionStore.KeyDisallow(Keys.D8)
        SBOptionStore.KeyDisallow(Keys.D9)

        SBOptionStore.KeyDisallow(Keys.NumPad0)
        SBOptionStore.KeyDisallow(Keys.NumPad1)
        SBOptionStore.KeyDisallow(Keys.NumPad2)
        SBOptionStore.KeyDisallow(Keys.NumPad3)
        SBOptionStore.KeyDisallow(Keys.NumPad4)
        SBOptionStore.KeyDisallow(Keys.NumPad5)
        SBOptionStore.KeyDisallow(Keys.NumPad6)
        SBOptionStore.KeyDisallow(Keys.NumPad7)
        SBOptionStore.KeyDisallow(Keys.NumPad8)
        SBOptionStore.KeyDisallow(Keys.NumPad9)

        SBOptionStore.KeyDisallow(Keys.Up)
        SBOptionStore.KeyDisallow(Keys.Down)
        SBOptionStore.KeyDisallow(Keys.Left)
        SBOptionStore.KeyDisallow(Keys.Right)

        SBOptionStore.KeyDisallow(Keys.Space)

    End Sub

    Private Sub frmController_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' m_oStretch is Nothing until Load records the layout, so resize events raised before then
        ' are ignored. Later resizes rescale the controls and then reapply the options.
        If Not IsNothing(m_oStretch) Then
            'media
            m_oStretch.StretchProps(Nothing)
            ApplyOptions()
        End If


    End Sub

    ''' <summary>
    ''' Option changes are applied by the scoreboard form; this form only forwards the call.
    ''' </summary>
    Friend Sub ApplyOptions()
        frmScoreboard.ApplyOptions()
    End Sub

    Private Sub lblTeamNameV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub lblTeamNameH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ledtRunningTime_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        'tell each of the clocks if they are selected
        MyHighlight.SelectedElement(sender, False)
    End Sub

    Private Sub ledtPeriodTime_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        MyHighlight.SelectedElement(sender, False)
    End Sub

    Private Sub lednGoalsH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lednGoalsH_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        'tell the score elements that they are selected
        MyHighlight.SelectedElement(sender, False)
    End Sub

    Private Sub lednBehindsH_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        MyHighlight.SelectedElement(sender, False)
    End Sub

    Private Sub lednGoalsV_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        MyHighlight.SelectedElement(sender, False)
    End Sub

    Private Sub lednBehindsV_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        MyHighlight.SelectedElement(sender, False)
    End Sub

    Private Sub lednPeriod_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        MyHighlight.SelectedElement(sender, False)
    End Sub

    Private Sub btnNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewGame.Click
        NewGameWithPrompt()
    End Sub

    Private Sub lednBehindsV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblPeriodMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnShowSlideShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowSlideShow.Click
        frmScoreboard.ShowSlideShow()
    End Sub

    Private Sub btnHideSlideShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHideSlideShow.Click
        frmScoreboard.HideSlideShow()
    End Sub

    Private Sub btnReloadSlideShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReloadSlideShow.Click
        frmScoreboard.ReloadSlideShow()
    End Sub

    Private Sub btnSetBowler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetBowler.Click
        ChooseBowler()
    End Sub

    ''' <summary>
    ''' The enabled check makes the O shortcut obey the same rule as the button. A Nothing result
    ''' means the dialog was cancelled and nothing changes. A chosen bowler is set on the current
    ''' ball's half inning, and the 128x64 display switches to its bowler panel.
    ''' </summary>
    Private Sub ChooseBowler()
        If Not Me.btnSetBowler.Enabled Then Exit Sub

        Dim NewBowler As Player = frmCurrentBowler.SetCurrentBowler(MyGame.CurrentBall, Me)

        If Not IsNothing(NewBowler) Then
            MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerCurrent = NewBowler

            frmScoreboard.HideSlideShow()   'hide the slideshow prior to showing the bowler panel
            frmSB128x64.PanelStack1.CurrentPanel = frmSB128x64.pspBowler

        End If

    End Sub

    Private Sub btnNextBall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextBall.Click
        BallCompleted()
    End Sub

    ''' <summary>
    ''' A ball cannot be completed until the current half inning has a bowler; the operator gets a
    ''' message and the game does not advance. After MyGame.NextBall, the 128x64 display returns to
    ''' the batsman panel.
    ''' </summary>
    Private Sub BallCompleted()
        If Not Me.btnNextBall.Enabled Then Exit Sub

        If IsNothing(MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerCurrent) Then
            MsgBox("Please choose a bowler.")
            Exit Sub
        End If

        MyGame.NextBall()

        frmScoreboard.HideSlideShow()   'hide the slideshow prior to showing the batsmanpanel
        frmSB128x64.PanelStack1.CurrentPanel = frmSB128x64.pspBatsman

    End Sub

    ''' <summary>
    ''' Sets every action button from the game state. Wicket stays enabled until both the facing and
    ''' running batsmen are flagged as out. Undo needs at least one row in the transaction grid.
    ''' Next inning and switch batting team follow the game's own Allow flags. Without a current
    ''' ball, all game actions and the ball-entry control are disabled.
    ''' </summary>
    Friend Sub UpdateControls()

        If Not IsNothing(MyGame) And Not IsNothing(MyGame.CurrentBall) Then
            'current ball is something so if the batsmen are not wickted then allow a wicket
            If MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrentWicketed And MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPreviousWicketed Then
                Me.btnWicket.Enabled = False
            Else
                Me.btnWicket.Enabled = True
            End If

            Me.btnNextBall.Enabled = True
        Else
            Me.btnWicket.Enabled = False
            Me.btnNextBall.Enabled = False
        End If

        If dgvTrans.Rows.Count > 0 Then
            btnUndoLastEvent.Enabled = True
        Else
            btnUndoLastEvent.Enabled = False
        End If

        'now update the buttons which rely on game existing
        If Not IsNothing(MyGame) And Not IsNothing(MyGame.CurrentBall) Then
            btnSwitchBatsman.Enabled = True
            btnSwitchBowler.Enabled = True
            btnNextInning.Enabled = MyGame.AllowNextInning
            btnSwitchBattingTeam.Enabled = MyGame.AllowNextHalfInning
            btnChooseBatsman.Enabled = True
            btnReorderBatsman.Enabled = True
            btnSetBowler.Enabled = True
            UcBall1.Enabled = True

        Else

            btnSwitchBatsman.Enabled = False
            btnSwitchBowler.Enabled = False
            btnNextInning.Enabled = False
            btnSwitchBattingTeam.Enabled = False
            btnChooseBatsman.Enabled = False
            btnReorderBatsman.Enabled = False
            btnSetBowler.Enabled = False
            UcBall1.Enabled = False
        End If

    End Sub


    Private Sub btnChooseBatsman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChooseBatsman.Click
        ChooseBatsman()

    End Sub

    ''' <summary>
    ''' The batsman who was facing becomes the runner and the chosen player becomes the facing
    ''' batsman. For example, facing A and running B, choosing C gives facing C and running A, and B
    ''' leaves the displayed pair. The wicketed flags are not changed here.
    ''' </summary>
    Private Sub ChooseBatsman()
        If Not Me.btnChooseBatsman.Enabled Then Exit Sub

        Dim OldBatsman As Player = MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrent
        Dim NewBatsman As Player = frmCurrentBatsman.SetCurrentBatsman(MyGame.CurrentBall, Me)

        If Not IsNothing(NewBatsman) Then
            MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPrevious = OldBatsman
            MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrent = NewBatsman

            frmScoreboard.HideSlideShow()   'hide the slideshow prior to showing the batsmanpanel
            frmSB128x64.PanelStack1.CurrentPanel = frmSB128x64.pspBatsman

        End If

    End Sub

    Private Sub txtTeamNameVisitor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTeamNameVisitor.TextChanged

    End Sub

    Private Sub btnNextInning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextInning.Click
        NextInning()
    End Sub

    ''' <summary>
    ''' UpdateControls runs afterwards because moving to a new inning can change which actions the
    ''' game allows.
    ''' </summary>
    Private Sub NextInning()

        If Not Me.btnNextInning.Enabled Then Exit Sub
        MyGame.NextInning()
        UpdateControls()
    End Sub

    Private Sub btnSwitchBattingTeam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwitchBattingTeam.Click
        SwitchBattingTeam()
    End Sub

    Private Sub SwitchBattingTeam()

        If Not Me.btnSwitchBattingTeam.Enabled Then Exit Sub

        MyGame.SwitchBattingTeam()
        UpdateControls()

    End Sub

    ''' <summary>
    ''' Refreshes every display box from MyGame whenever the game raises BallDataChanged. It does
    ''' nothing while there is no current ball, so the placeholders set in Load stay until the first
    ''' ball exists.
    ''' </summary>
    Private Sub BallDataChanged()

        If IsNothing(MyGame.CurrentBall) Then
            Exit Sub
        End If

        Me.txtBall.Text = MyGame.CurrentBall.BallNumber
        Me.txtOver.Text = MyGame.CurrentBall.ParentOver.OverNumber
        Me.txtBattingTeam.Text = MyGame.CurrentBall.ParentOver.ParentHalfInning.ParentInning.ParentGame.BattingTeamName
        Me.txtInning.Text = MyGame.CurrentBall.ParentOver.ParentHalfInning.ParentInning.InningNumber

        Me.txtTeamNameHome.Text = MyGame.TeamNameH
        Me.txtTeamNameVisitor.Text = MyGame.TeamNameV

        With MyGame.TeamScores

            Me.txtScoreHome.Text = .ScoreH
            Me.txtScoreVisitor.Text = .ScoreV

        End With

        ' The players are shown from the current ball's half inning, so an undo back into an
        ' earlier half shows its players again.
        With MyGame.CurrentBall.ParentOver.ParentHalfInning
            Me.txtBatsmanFacing.Text = If(IsNothing(.BatsmanCurrent), "N/A", .BatsmanCurrent.Name)
            Me.txtBatsmanRunning.Text = If(IsNothing(.BatsmanPrevious), "N/A", .BatsmanPrevious.Name)
            Me.txtBowlerCurrent.Text = If(IsNothing(.BowlerCurrent), "N/A", .BowlerCurrent.Name)
            Me.txtBowlerPrevious.Text = If(IsNothing(.BowlerPrevious), "N/A", .BowlerPrevious.Name)
            Me.lblBatsmanFacingWicketed.Visible = .BatsmanCurrentWicketed
            Me.lblBatsmanRunningWicketed.Visible = .BatsmanPreviousWicketed
        End With

    End Sub
    ''' <summary>
    ''' Passes all seven counts from the ball-entry control to the current ball on each change, then
    ''' brings the batsman panel forward on the 128x64 display.
    ''' </summary>
    Private Sub UcBall1_ScoreChanged() Handles UcBall1.ScoreChanged
        With UcBall1
            MyGame.CurrentBall.Scores(.Score6s, .Score4s, .Score1s, .Wides, .NoBalls, .Byes, .LegByes)
        End With

        frmScoreboard.HideSlideShow()   'hide the slideshow prior to showing the batsmanpanel
        frmSB128x64.PanelStack1.CurrentPanel = frmSB128x64.pspBatsman

    End Sub
    ''' <summary>
    ''' A six or a four completes the ball at once through the same path as the C key. That path
    ''' still refuses when no bowler is set.
    ''' </summary>
    Private Sub UcBall1_Clicked6sOr4s() Handles UcBall1.Clicked6sOr4s
        BallCompleted()
    End Sub

    Private Sub dgvTrans_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTrans.CellContentClick
        ' Row index -1 is the header row, so header clicks are ignored. Only cells in the column
        ' bound to "Edit" open the editor.
        If e.RowIndex <> -1 AndAlso dgvTrans.Columns(e.ColumnIndex).DataPropertyName = "Edit" Then

            Dim InningNumber As String = dgvTrans.Rows(e.RowIndex).Cells("Inning").Value
            Dim BattingTeamName As String = dgvTrans.Rows(e.RowIndex).Cells("BattingTeam").Value
            Dim OverNumber As String = dgvTrans.Rows(e.RowIndex).Cells("Over").Value
            Dim BallNumber As String = dgvTrans.Rows(e.RowIndex).Cells("Ball").Value
            ' Inning numbers start at 1 but Innings is indexed from 0, so inning "2" reads
            ' Innings(1). Overs and Balls are indexed directly by the over and ball numbers from
            ' the row.
            Dim EditBall As Ball = frmBallBowled.EditBall(MyGame.Innings(InningNumber - 1).InningByTeamName(BattingTeamName).Overs(OverNumber).Balls(BallNumber), Me)
            ' The row is rewritten from the ball returned by the editor, so the wickets count and
            ' score shown match the edited ball.
            With dgvTrans.Rows(e.RowIndex)
                .Cells("Inning").Value = EditBall.ParentOver.ParentHalfInning.ParentInning.InningNumber
                .Cells("BattingTeam").Value = BattingTeamName
                .Cells("Over").Value = EditBall.ParentOver.OverNumber
                .Cells("Ball").Value = EditBall.BallNumber
                .Cells("Wickets").Value = EditBall.Wickets.Count
                .Cells("Score").Value = EditBall.BattingTeamPoints
                .Cells("Edit").Value = "Edit"
            End With

        End If
    End Sub

    Private Sub tmrReg_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrReg.Tick
        ShowRegDuringRun()
    End Sub

    ''' <summary>
    ''' The timer is stopped while the check runs, which may show a dialog, so another tick cannot
    ''' start a second check. It is restarted afterwards. Code 1065 is passed when a slideshow path
    ''' is set or either display is scrolling text; otherwise 1162 is passed.
    ''' </summary>
    Friend Sub ShowRegDuringRun()
        tmrReg.Enabled = False

        Dim msgPrivilegedFeatures As New Collection
        Dim LowerCode As Long

        Dim HasPowerPointSlidesFeature As Boolean = SBOptions.Text("SlideShowPath") <> ""
        Dim HasScrollingTextFeature As Boolean = (frmSB128x64.IsScrollingText OrElse frmSB150x210.IsScrollingText)

        If HasPowerPointSlidesFeature Or HasScrollingTextFeature Then
            LowerCode = 1065
        Else
            LowerCode = 1162
        End If

        ' Feature names are listed for the check only when the registration object reports that
        ' code 1065 needs an override, and only for features actually in use.
        If MyReg.ProgramCodeRequiresOverride(1065) Then
            If HasPowerPointSlidesFeature Then
                msgPrivilegedFeatures.Add("PowerPoint Slideshow")
            End If

            If HasScrollingTextFeature Then
                msgPrivilegedFeatures.Add("Scrolling Text")
            End If
        End If

        MyReg.VerifyRegDuringRun(15, LowerCode, msgPrivilegedFeatures, "")

        tmrReg.Enabled = True
    End Sub

    Private Sub btnSwitchBatsman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwitchBatsman.Click
        SwitchBatsman()
    End Sub

    ''' <summary>
    ''' Swaps the facing and running batsmen. For example, facing A and running B becomes facing B
    ''' and running A. The wicketed flags stay where they were and are not swapped.
    ''' </summary>
    Private Sub SwitchBatsman()
        If Not Me.btnSwitchBatsman.Enabled Then Exit Sub

        Dim PrevBatsman As Player = MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrent
        MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrent = MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPrevious
        MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPrevious = PrevBatsman

        frmScoreboard.HideSlideShow()   'hide the slideshow prior to showing the batsmanpanel
        frmSB128x64.PanelStack1.CurrentPanel = frmSB128x64.pspBatsman

    End Sub

    ''' <summary>
    ''' Swaps the current and previous bowler of the current half inning, then shows the bowler
    ''' panel.
    ''' </summary>
    Private Sub SwitchBowler()
        If Not Me.btnSwitchBowler.Enabled Then Exit Sub

        Dim PrevBowler As Player = MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerCurrent
        MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerCurrent = MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerPrevious
        MyGame.CurrentBall.ParentOver.ParentHalfInning.BowlerPrevious = PrevBowler

        frmScoreboard.HideSlideShow()   'hide the slideshow prior to showing the bowler panel
        frmSB128x64.PanelStack1.CurrentPanel = frmSB128x64.pspBowler

    End Sub
    Private Sub btnWicket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWicket.Click
        Wicket()
    End Sub

    ''' <summary>
    ''' UpdateControls runs after the wicket so the Wicket button disables once both batsmen are
    ''' flagged out.
    ''' </summary>
    Private Sub Wicket()

        If Not Me.btnWicket.Enabled Then Exit Sub


        Me.WicketPlayer()
        UpdateControls()

    End Sub

    ''' <summary>
    ''' Returns the wicket entered in the dialog, or Nothing when it was cancelled. The out player's
    ''' number is checked against the facing batsman first, then the runner; only the first match is
    ''' flagged. A number that matches neither batsman sets no flag.
    ''' </summary>
    Friend Function WicketPlayer() As XMLClasses.Wicket

        Dim Wicket As Wicket = frmBatsmanOut.AddWicket(MyGame.CurrentBall, Me)

        If Not IsNothing(Wicket) Then
            'if the wickeded player is currently the facing batsman then set wicketed player
            If Not IsNothing(MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrent) AndAlso Wicket.BatsmanOutPlayerNumber = MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrent.Number Then
                MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanCurrentWicketed = True

                'or if the wicketed player is the previous batsmen then update set wicketed player
            ElseIf Not IsNothing(MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPrevious) AndAlso Wicket.BatsmanOutPlayerNumber = MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPrevious.Number Then
                MyGame.CurrentBall.ParentOver.ParentHalfInning.BatsmanPreviousWicketed = True

            End If

            frmScoreboard.HideSlideShow()   'hide the slideshow prior to showing the bowler panel
            frmSB128x64.PanelStack1.CurrentPanel = frmSB128x64.pspBowler

        End If

        Return Wicket

    End Function

    ''' <summary>
    ''' Each tick refreshes both the time shown on this form and the time of day on the 150x210
    ''' display.
    ''' </summary>
    Private Sub tmrClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrClock.Tick
        Me.txtTimeNow.Text = Now().ToShortTimeString

        'update time of day on scoreboard
        frmSB150x210.UpdateTimeOfDay()

    End Sub


    Private Sub btnReorderBatsman_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReorderBatsman.Click
        ReorderBatsman()
    End Sub

    Private Sub ReorderBatsman()

        ' Uses the reverse form of the enabled check used elsewhere. The roster object of the
        ' batting team is handed to the modal editor, which is shown without an owner.
        If Me.btnReorderBatsman.Enabled Then
            Dim BattingRoster As Roster = MyGame.CurrentBall.ParentOver.ParentHalfInning.BattingTeamRoster

            frmRosterEdit.EditRoster = BattingRoster
            frmRosterEdit.ShowDialog()
        End If

    End Sub

    Private Sub btnUndoLastEvent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUndoLastEvent.Click
        UndoLastEvent()

    End Sub

    Private Sub UndoLastEvent()

        If Not Me.btnUndoLastEvent.Enabled Then Exit Sub

        ' The game steps back to the previous ball using the last-event undo type. UpdateControls
        ' follows so buttons such as Wicket reflect the restored state.
        MyGame.CurrentBall.PreviousBall(XMLClasses.Ball.UndoTypeEnum.UndoLastEvent)
        Me.UpdateControls()

    End Sub

    ''' <summary>
    ''' Each new transaction row re-runs UpdateControls, which turns on the Undo button once the
    ''' grid has rows.
    ''' </summary>
    Private Sub dgvTrans_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles dgvTrans.RowsAdded
        UpdateControls()
    End Sub

    Private Sub btnShowBatsmanScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowBatsmanScreen.Click
        frmScoreboard.HideSlideShow()   'hide the slideshow prior to showing the batsmanpanel
        frmSB128x64.PanelStack1.CurrentPanel = frmSB128x64.pspBatsman
    End Sub

    Private Sub btnShowBowlerScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowBowlerScreen.Click
        frmScoreboard.HideSlideShow()   'hide the slideshow prior to showing the bowler panel
        frmSB128x64.PanelStack1.CurrentPanel = frmSB128x64.pspBowler
    End Sub


    Private Sub btnOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptions.Click
        frmScoreboard.ShowOptions()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        frmScoreboard.ShowHelp()
    End Sub



    Private Sub btnSwitchBowler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwitchBowler.Click
        SwitchBowler()
    End Sub

    Private Sub btnClearScrollText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearScrollText.Click
        txtScrollingText.Text = ""
        txtScrollingText.Focus()
    End Sub

    Private Sub btnScrollText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScrollText.Click
        frmScoreboard.ScrollingTextShow(txtScrollingText.Text)
    End Sub

    Private Sub btnHideScrollingText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHideScrollingText.Click
        frmScoreboard.ScrollingTextHide()
    End Sub


    ''' <summary>
    ''' During Load the form is not yet visible, so the value assigned there is not saved. Later,
    ''' each change is stored in the registry straight away and passed to the scoreboard's scroll
    ''' speed.
    ''' </summary>
    Private Sub nudScrollingTextSpeedDelay_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudScrollingTextSpeedDelay.ValueChanged

        'ignore this event if during form load
        If Not Me.Visible Then Exit Sub

        SBOptions.Text("ScrollingTextSpeedDelay") = nudScrollingTextSpeedDelay.Value
        SBOptions.SaveToRegistry("Cricket Scoreboard Pro")

        'see if scrolling text speed has to change
        frmScoreboard.SetScrollingTextSpeedDelay()
    End Sub

    Private Sub btnSlideShowPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSlideShowPath.Click
        ' Two checks come before the file dialog opens: the slideshow software must be installed,
        ' and the registration object must not disable the slideshow feature for code 1065.
        If Not MD.Common.PowerPointSlides.IsPowerPointInstalled() Then
            MsgBox("Microsoft PowerPoint must be installed to use this feature.")
            Exit Sub
        End If

        If MyReg.FeatureEnable(1065, "PowerPoint Slideshow") = RegMain.FeatureStateReturn.Disable Then
            Exit Sub
        End If

        ofdPowerPointSlides.FileName = ""   'to ensure the dialog opens in the last used folder
        If ofdPowerPointSlides.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtSlideShowPath.Text = ofdPowerPointSlides.FileName

            ' The chosen path is shown, saved to the registry at once and applied to the
            ' scoreboard, so ShowRegDuringRun counts the slideshow as in use from its next tick.
            SBOptions.Text("SlideShowPath") = ofdPowerPointSlides.FileName
            SBOptions.SaveToRegistry("Cricket Scoreboard Pro")
            frmScoreboard.ApplySlideShowPath()
        End If
    End Sub

    ''' <summary>
    ''' Clearing saves an empty path. ShowRegDuringRun then treats the slideshow feature as unused.
    ''' </summary>
    Private Sub btnSlideShowPathClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSlideShowPathClear.Click
        txtSlideShowPath.Text = ""

        SBOptions.Text("SlideShowPath") = ""
        SBOptions.SaveToRegistry("Cricket Scoreboard Pro")
        frmScoreboard.ApplySlideShowPath()
    End Sub

End Class
