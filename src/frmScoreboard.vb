''' <summary>
''' The main scoreboard form coordinates the two secondary display forms, frmSB128x64 and
''' frmSB150x210: it pushes options, slide show state and scrolling text onto them and sets the
''' matching controller buttons. ApplyOptions is the central routine. It reads colours, texts,
''' pictures, sounds and roster files from SBOptions, shows whichever secondary form
''' GetDisplayScreen selects, and finishes with ApplySlideShowPath. It runs three times during
''' Shown, again after the options dialog returns OK, and on every resize once m_oStretch exists.
''' m_oWindowState is created in Shown and saved in FormClosed.
''' </summary>
Friend Class frmScoreboard

    ''' <summary>
    ''' Created in Load, which records the starting layout so SizeChanged can stretch it;
    ''' SizeChanged does nothing while this is still Nothing.
    ''' </summary>
    Private m_oStretch As MD.Common.Stretch
    Private m_oSelectedElement As Object
    ''' <summary>
    ''' Stays Nothing until Shown runs, which is why FormClosed checks it before saving.
    ''' </summary>
    Private m_oWindowState As MD.Common.WindowState
    Private Const cWindowName As String = "Scoreboard"
    ''' <summary>
    ''' Raises ShowStart and HideStart, which are handled at the bottom of the form to toggle
    ''' PanelStack1 and TransparencyKey.
    ''' </summary>
    Friend WithEvents SlideShow As New MD.Common.PowerPointSlides
    Private AllowStartRunningClock As Boolean = True
#Region "Slide Show"
    '''' <summary>
    '''' Loads and shows the slide show
    '''' </summary>
    '''' <remarks></remarks>
    Friend Sub ShowSlideShow()

        ' Scrolling text is hidden first, and ScrollingTextShow in turn calls HideSlideShow, so
        ' the two never run together.
        ScrollingTextHide()

        With frmSB128x64
            ' Each secondary form names its panel stack differently, so each is switched to its
            ' slide show panel and then started.
            .PanelStack1.CurrentPanel = .pspSlideShow
            .ppsSlideShow.Running = True
        End With

        With frmSB150x210
            .psMain.CurrentPanel = .pspSlideShow
            .ppsSlideShow.Running = True
        End With
    End Sub


    '''' <summary>
    '''' Hides the slide show
    '''' </summary>
    '''' <remarks></remarks>
    Friend Sub HideSlideShow()
        With frmSB128x64
            .ppsSlideShow.Running = False
            ' Returns to the batsman panel on the landscape form but to the scores panel on the
            ' portrait form.
            .PanelStack1.CurrentPanel = .pspBatsman
        End With

        With frmSB150x210
            .ppsSlideShow.Running = False
            .psMain.CurrentPanel = .pspScores
        End With
    End Sub


    '''' <summary>
    '''' Reloads the slide show
    '''' </summary>
    '''' <remarks></remarks>
    Friend Sub ReloadSlideShow()


        ' Both forms are reloaded, whichever display screen is currently selected.
        frmSB128x64.ppsSlideShow.ReloadAsync()
        frmSB150x210.ppsSlideShow.ReloadAsync()
    End Sub
#End Region
#Region "Closing"

    Private Sub frmScoreboard_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not m_oWindowState Is Nothing Then m_oWindowState.Save()
    End Sub

    Private Sub frmScoreboard_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        CloseScoreboard(e)
    End Sub

    Friend Sub CloseScoreboard(ByRef e As FormClosingEventArgs)
        ' Application.Exit raises FormClosing again with ApplicationExitCall, and that case skips
        ' the prompt so the user is asked only once. The default button is No, so pressing Enter
        ' cancels the close.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then
            If MsgBox("Would you like to close the scoreboard?", vbYesNo + vbDefaultButton2) = vbYes Then
                Application.Exit()
            Else
                e.Cancel = True
            End If
        End If
    End Sub
#End Region
#Region "Options"

    Friend Sub ShowHelp()
        ' show the help screen
        frmHelp.Show()
        ' Restores a minimised help window so the positioning below is visible.
        If frmHelp.WindowState = FormWindowState.Minimized Then frmHelp.WindowState = FormWindowState.Normal

        'position the help screen
        If frmController.Visible = False Then
            ' Centres help over the scoreboard when the controller is hidden; e.g. Left 100, Width
            ' 800 and help width 400 gives 100 + 200 = 300.
            frmHelp.Left = Me.Left + (Me.Width - frmHelp.Width) / 2
            frmHelp.Top = Me.Top + (Me.Height - frmHelp.Height) / 2
        Else
            frmHelp.Left = frmController.Left + (frmController.Width - frmHelp.Width) / 2
            frmHelp.Top = frmController.Top + (frmController.Height - frmHelp.Height) / 2
        End If

        frmHelp.Focus()
    End Sub

    Friend Sub ShowOptions()
        If frmOptions.Visible Then
            frmOptions.Activate()
        Else
            ' The options dialog is owned by the controller when it is visible, otherwise by this
            ' form.
            Dim oWindowParent As Form = IIf(frmController.Visible = False, Me, frmController)
            ' Options are reapplied only when the dialog returns OK.
            If frmOptions.ShowDialog(oWindowParent) = Windows.Forms.DialogResult.OK Then ApplyOptions()
        End If
    End Sub



    Friend Sub frmScoreboard_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F1
                ShowHelp()
            Case Keys.F2
                ShowOptions()
            Case Keys.F11
                m_oWindowState.FlipFullScreen()
            ' Key codes come from SBOptions and are compared with the pressed key. Select Case
            ' takes the first matching case, so a key that equals F1, F2 or F11 never reaches
            ' these. The buzzer loops until KeyUp stops it.
            Case SBOptions("Buzzer")
                If frmController.psBuzzer.IsLooping = False Then frmController.psBuzzer.PlayLooping()
            Case SBOptions("NewGame")
                frmController.NewGameWithPrompt()
        End Select

        ' Tested outside the Select, so this runs whatever case matched above.
        If e.Control AndAlso e.Alt AndAlso e.Shift AndAlso e.KeyCode = Keys.R Then frmController.ShowRegDuringRun()
    End Sub
#End Region
#Region "Apply options"

    Friend Sub ApplyOptions()

        Me.BackColor = SBOptions.Color("FormBackground")

        ' LED colours are set by control type rather than by control name.
        SetProperty(Me, GetType(MD.LED.LEDNumber), "BackColor", SBOptions.Color("NumberBackground"))
        SetProperty(Me, GetType(MD.LED.LEDTime), "BackColor", SBOptions.Color("NumberBackground"))
        SetProperty(Me, GetType(MD.LED.LEDTime), "SeparatorColor", SBOptions.Color("Text"))

        lblTeamNameH.ForeColor = SBOptions.Color("Text")
        lblTeamNameV.ForeColor = SBOptions.Color("Text")
        ScrollText.BackColor = SBOptions.Color("NumberBackground")
        frmSB128x64.ScrollText.BackColor = SBOptions.Color("NumberBackground")
        lblScrollScore.ForeColor = SBOptions.Color("Text")
        frmSB128x64.lblScrollScore.ForeColor = SBOptions.Color("Text")


        lblTeamNameH.Text = SBOptions.Text("TeamNameHome")
        lblTeamNameV.Text = SBOptions.Text("TeamNameVisitor")

        picTeamLogoH.ImageLocation = SBOptions.Picture("TeamLogoHome")
        picTeamLogoV.ImageLocation = SBOptions.Picture("TeamLogoVisitor")

        frmController.psBuzzer.SoundLocation = SBOptions.Sound("Buzzer")


        ' The highlight is hidden while the controller is visible; the call with no argument
        ' reapplies the current selection.
        MyHighlight.HideHighlight = frmController.Visible
        MyHighlight.SelectedElement()


        ' Rosters are reloaded from file on every ApplyOptions call, and so on every resize as
        ' well.
        RosterHome.FileName = SBOptions.Text("RosterFileHome")
        RosterHome.LoadFromFile()
        RosterVisitor.FileName = SBOptions.Text("RosterFileVisitor")
        RosterVisitor.LoadFromFile()
        frmController.txtSlideShowPath.Text = SBOptions.Text("SlideShowPath")


        ' For any other display screen value, both secondary forms and both controller buttons are
        ' left unchanged. The portrait choice also hides this form.
        Select Case GetDisplayScreen()
            Case DisplayScreenEnum.SmallLandscape
                frmSB128x64.Show()
                frmSB150x210.Hide()
                frmSB128x64.ApplyOptions()
                frmController.btnShowBatsmanScreen.Visible = True
                frmController.btnShowBowlerScreen.Visible = True
            Case DisplayScreenEnum.SmallPortrait
                Me.Hide()
                frmSB128x64.Hide()
                frmSB150x210.Show()
                frmSB150x210.ApplyOptions()
                frmController.btnShowBatsmanScreen.Visible = False
                frmController.btnShowBowlerScreen.Visible = False
        End Select

        ' Runs last so the slide show path goes to the form that has just been shown.
        ApplySlideShowPath()

    End Sub
#End Region
#Region "Scrolling text"

    Friend Sub SetScrollingTextSpeedDelay()
        Dim iSpeed As Long
        ' Inverts the option value. With a Maximum of 100 and a setting of 30, the speed is 100 -
        ' 30 + 20 = 90. A setting equal to Maximum gives the floor of 20.
        iSpeed = frmController.nudScrollingTextSpeedDelay.Maximum - SBOptions.Text("ScrollingTextSpeedDelay") + 20
        frmSB128x64.SetScrollingTextSetSpeedDelay(iSpeed)
        frmSB150x210.SetScrollingTextSetSpeedDelay(iSpeed)
    End Sub

    Friend Sub ScrollingTextHide()
        frmSB128x64.ScrollingTextHide()
        frmSB150x210.ScrollingTextHide()
    End Sub

    ''' <summary>
    ''' Shows the message in the scrolling text
    ''' </summary>
    ''' <param name="Text"></param>
    ''' <remarks>This method will also hide the slide show</remarks>
    Friend Sub ScrollingTextShow(ByVal Text As String)
        ' Empty or whitespace-only text leaves the display untouched, including any running slide
        ' show.
        Text = Text.Trim()
        If Text = "" Then Exit Sub

        ' When the registration check returns Disable, nothing is shown and the slide show keeps
        ' running.
        If frmController.MyReg.FeatureEnable(Registration.RegistrationFeaturesEnum.ScrollingText, "Scrolling Text") = MD.Registration.RegMain.FeatureStateReturn.Disable Then
            Exit Sub
        End If

        HideSlideShow()

        frmSB128x64.ScrollingTextShow(Text)
        frmSB150x210.ScrollingTextShow(Text)

    End Sub
#End Region

    Friend Sub frmScoreboard_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case SBOptions("Buzzer")
                frmController.psBuzzer.StopPlaying()
        End Select
    End Sub

    Private Sub frmScoreboard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Properties are recorded before any resize so that StretchProps scales from the original
        ' layout.
        m_oStretch = New MD.Common.Stretch(Me)
        m_oStretch.RecordProps()

        ' Design-time logos are cleared; ApplyOptions later loads them through ImageLocation.
        picTeamLogoH.Image = Nothing
        picTeamLogoV.Image = Nothing
        PanelStack1.CurrentPanel = pspMain

        'HACk
        frmController.m_SkipRecording = False
        frmController.MyHighlight.Visible = True

    End Sub

    Private Sub frmScoreboard_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ApplyOptions()

        ' The saved window state is loaded after the first ApplyOptions. Loading it can resize the
        ' form, which runs SizeChanged and ApplyOptions again.
        m_oWindowState = New MD.Common.WindowState("Cricket Scoreboard Pro", cWindowName, Me)
        m_oWindowState.Load()
        ApplyOptions()

        ' The splash is modal, so the third ApplyOptions runs only after it closes.
        frmSplash.ShowDialog(Me)
        ApplyOptions()

        ' Starts a new game through the same path as pressing the configured NewGame key.
        frmScoreboard_KeyDown(sender, New System.Windows.Forms.KeyEventArgs(SBOptions("NewGame")))
    End Sub

    Private Sub frmScoreboard_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        If Not IsNothing(m_oStretch) Then
            ' Every resize re-reads all options, not just the layout.
            m_oStretch.StretchProps()
            ApplyOptions()
        End If
    End Sub

#Region "Highlight"
    Private Sub ledtRunningTime_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ledtRunningTime.Enter
        ' Each Enter handler passes the focused control to MyHighlight as the selected element.
        MyHighlight.SelectedElement(sender)
    End Sub

    Private Sub ledtPeriodTime_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ledtPeriodTime.Enter
        MyHighlight.SelectedElement(sender)
    End Sub

    Private Sub lednGoalsH_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lednGoalsH.Enter
        MyHighlight.SelectedElement(sender)
    End Sub

    Private Sub lednBehindsH_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lednBehindsH.Enter
        MyHighlight.SelectedElement(sender)
    End Sub

    Private Sub lednGoalsV_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lednGoalsV.Enter
        MyHighlight.SelectedElement(sender)
    End Sub

    Private Sub lednBehindsV_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lednBehindsV.Enter
        MyHighlight.SelectedElement(sender)
    End Sub

    Private Sub lednPeriod_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lednPeriod.Enter
        MyHighlight.SelectedElement(sender)
    End Sub
#End Region

    Private Sub lednGoalsH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lednGoalsH.Load

    End Sub

    Private Sub SlideShow_HideStart() Handles SlideShow.HideStart
        ' Reverses ShowStart: the panels return and transparency is switched off.
        PanelStack1.Visible = True
        Me.TransparencyKey = Nothing
    End Sub

    Private Sub SlideShow_ShowStart() Handles SlideShow.ShowStart
        PanelStack1.Visible = False

        'BUG FIX: When the slideshow first shows, white highlight show up in the top left corner of the form
        Me.TransparencyKey = SBOptions.Color("FormBackground")
    End Sub

    Friend Sub ApplySlideShowPath()
        ' show or hide the slide show buttons and apply slide show path the the correct slide show control
        SetSlideShowEnabledDisabledForScreens(False)
        SetSlideShowEnabledDisabledForScreens(True)

        ' An empty path hides the slide show and disables all three slide show buttons.
        If SBOptions.Text("SlideShowPath") = "" Then
            HideSlideShow()
            frmController.btnShowSlideShow.Enabled = False
            frmController.btnHideSlideShow.Enabled = False
            frmController.btnReloadSlideShow.Enabled = False
        Else
            frmController.btnShowSlideShow.Enabled = True
            frmController.btnHideSlideShow.Enabled = True
            frmController.btnReloadSlideShow.Enabled = True

        End If
    End Sub

    Private Sub SetSlideShowEnabledDisabledForScreens(ByVal IsTurningOn As Boolean)
        SetSlideShowEnabledDisabledForScreen(IsTurningOn, (GetDisplayScreen() = DisplayScreenEnum.SmallLandscape), frmSB128x64.ppsSlideShow)
        SetSlideShowEnabledDisabledForScreen(IsTurningOn, (GetDisplayScreen() = DisplayScreenEnum.SmallPortrait), frmSB150x210.ppsSlideShow)
    End Sub

    Private Sub SetSlideShowEnabledDisabledForScreen(ByVal IsTurningOn As Boolean, ByVal IsSelectedScreen As Boolean, ByVal TheSlideShow As MD.Common.PowerPointShow)
        ' Only two combinations act: turning on the selected screen loads the path, and turning
        ' off an unselected screen quits PowerPoint. The other two combinations do nothing.
        If IsTurningOn AndAlso IsSelectedScreen Then
            TheSlideShow.SetSlideShowPathAsync(SBOptions.Text("SlideShowPath"))
        ElseIf IsTurningOn = False AndAlso IsSelectedScreen = False Then
            TheSlideShow.QuitPowerPoint()
        End If

    End Sub

End Class
