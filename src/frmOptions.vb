''' <summary>
''' Options dialog that edits a working copy of the global SBOptions store and commits it only when
''' the user confirms. Load copies SBOptions into PageOptionStore, registers each key and color
''' selector with its transfer object under a store name, and then fills every control from that
''' copy. Event handlers write each change straight into PageOptionStore, so the live options stay
''' untouched while the dialog is open. On close with OK the copy is written back into SBOptions and
''' saved to the registry. Cancel or any other close discards it.
''' </summary>
Friend Class frmOptions
    Private PageOptionStore As New GALRARIX.Options.OptionStore
    Private KeyT As New GALRARIX.Options.KeyTransfer(PageOptionStore)
    Private ColorT As New GALRARIX.Options.ColorTransfer(PageOptionStore)

    ''' <summary>
    ''' The commit happens here rather than in btnOk_Click, so any close that leaves DialogResult as
    ''' OK saves. A Cancel or a close from the title bar skips the copy, and the edits are lost.
    ''' </summary>
    Private Sub frmOptions_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            SBOptions.Copy(PageOptionStore)
            SBOptions.SaveToRegistry("Cricket Scoreboard Pro")
        End If
        Me.Dispose()
    End Sub

    Private Sub frmOptions_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' The copy must come before the selectors are registered and loaded, because LoadFromStore
        ' and all later reads take their values from PageOptionStore, not from SBOptions.
        PageOptionStore.Copy(SBOptions)
        KeyT.AddKeySelect(ksUndoLastEvent, "UndoLastEvent")
        KeyT.AddKeySelect(ksNextInning, "NextInning")
        KeyT.AddKeySelect(ksSwitchBattingTeam, "SwitchBattingTeam")
        KeyT.AddKeySelect(ksSwitchBatsman, "SwitchBatsman")
        KeyT.AddKeySelect(ksSwitchBowler, "SwitchBowler")
        KeyT.AddKeySelect(ksWicket, "Wicket")
        KeyT.AddKeySelect(ksChooseBatsman, "ChooseBatsman")
        KeyT.AddKeySelect(ksReorderBatsman, "ReorderBatsman")
        KeyT.AddKeySelect(ksChooseBowler, "ChooseBowler")
        KeyT.AddKeySelect(ksBallCompleted, "BallCompleted")
        KeyT.AddKeySelect(ksBuzzer, "Buzzer")
        KeyT.AddKeySelect(ksNewGame, "NewGame")

        ' Reading from the store only works after all the AddKeySelect calls, because only
        ' selectors already registered can be filled. A selector added after this line would show
        ' nothing until Reset Keys is used.
        KeyT.LoadFromStore("")

        ColorT.AddColorSelect(csFormBackground, "FormBackground")
        ColorT.AddColorSelect(csNumberBackground, "NumberBackground")
        ColorT.AddColorSelect(csText, "Text")
        ColorT.AddColorSelect(csBF, "BF")
        ColorT.AddColorSelect(csBatsmanScores, "BatsmanScores")
        ColorT.AddColorSelect(csBallsFaced, "BallsFaced")
        ColorT.AddColorSelect(csOvers, "Overs")
        ColorT.AddColorSelect(csTimeOfDay, "TimeOfDay")
        ColorT.AddColorSelect(csFacingBatsman, "FacingBatsman")
        ColorT.AddColorSelect(csCurrentBowler, "CurrentBowler")
        ColorT.AddColorSelect(csScrollingTextForeColor, "ScrollingTextForeColor")
        ColorT.AddColorSelect(csScrollingTextBackColor, "ScrollingTextBackColor")

        ' Same ordering as the keys: the color selectors must all be registered before the store
        ' is read.
        ColorT.LoadFromStore("")

        ssBuzzer.Sound = PageOptionStore.Sound("Buzzer")
        ' The stored text is converted implicitly to a CheckState. For example, "1" becomes
        ' Checked and "0" becomes Unchecked. If the value changes, setting it raises
        ' CheckedChanged, which writes the same value back to the store.
        chkRecordActions.CheckState = PageOptionStore.Text("RecordActions")
        ' The enabling is repeated here because CheckedChanged does not fire when the stored state
        ' equals the designer state. Without these lines the path controls could disagree with the
        ' checkbox.
        txtRecordPath.Enabled = chkRecordActions.Checked
        btnRecordPath.Enabled = chkRecordActions.Checked
        txtRecordPath.Text = PageOptionStore.Text("RecordActionsFolder")
        txtSlideShowPath.Text = PageOptionStore.Text("SlideShowPath")

        SetScrollingTextFontBox()

        chkSaveWindowState.CheckState = PageOptionStore.Text("SaveWindowState")
        ' There is no Case Else, so an unrecognized stored value leaves both radio buttons as
        ' designed, and the store stays unchanged until the user picks one.
        Select Case GetDisplayScreenFromValue(PageOptionStore.Text("DisplayScreen"))
            Case DisplayScreenEnum.SmallLandscape
                rdbDisplayScreenSmallLandscape.Checked = True
            Case DisplayScreenEnum.SmallPortrait
                rdbDisplayScreenSmallPortrait.Checked = True
        End Select
    End Sub

    Private Sub chkSaveWindowState_Click(sender As Object, e As System.EventArgs) Handles chkSaveWindowState.Click
        ' This handles Click rather than CheckedChanged, so the programmatic set during Load does
        ' not write back. Only a user click stores the new CheckState as text.
        PageOptionStore.Text("SaveWindowState") = chkSaveWindowState.CheckState
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnResetKeys_Click(sender As System.Object, e As System.EventArgs) Handles btnResetKeys.Click
        If MsgBox("Are you sure you want to reset all keys?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Reset All Keys?") = MsgBoxResult.Yes Then
            ' This resets only the selectors registered in Load. The confirmation guards against
            ' wiping every custom key in one click.
            KeyT.LoadFromDefaults("")
        End If
    End Sub

    Private Sub btnResetColors_Click(sender As System.Object, e As System.EventArgs) Handles btnResetColors.Click
        If MsgBox("Are you sure you want to reset all colors?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Reset All Colors?") = MsgBoxResult.Yes Then
            ColorT.LoadFromDefaults("")
        End If
    End Sub

    Private Sub psTeamLogoH_PictureChanged(ByRef sender As GALRARIX.Options.PictureSelect, ByVal NewPicture As String)
        PageOptionStore.Picture("TeamLogoHome") = NewPicture
    End Sub

    Private Sub psTeamLogoV_PictureChanged(ByRef sender As GALRARIX.Options.PictureSelect, ByVal NewPicture As String)
        PageOptionStore.Picture("TeamLogoVisitor") = NewPicture
    End Sub

    Private Sub ssBuzzer_SoundChanged(ByRef sender As GALRARIX.Options.SoundSelect, ByVal NewSound As String) Handles ssBuzzer.SoundChanged
        PageOptionStore.Sound("Buzzer") = NewSound
    End Sub

    Private Sub ssBuzzer_DefaultClicked(ByRef sender As GALRARIX.Options.SoundSelect) Handles ssBuzzer.DefaultClicked
        ' This puts the store's default sound back into the selector. The stored "Buzzer" value
        ' changes only through the SoundChanged handler.
        ssBuzzer.Sound = PageOptionStore.SoundDefault("Buzzer")
    End Sub

    Private Sub btnRecordPath_Click(sender As System.Object, e As System.EventArgs) Handles btnRecordPath.Click
        ' The folder is stored only on OK. Cancelling the browser keeps both the text box and the
        ' stored folder as they were.
        If Me.folderbrowser.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtRecordPath.Text = Me.folderbrowser.SelectedPath
            PageOptionStore.Text("RecordActionsFolder") = txtRecordPath.Text
        End If
    End Sub

    Private Sub chkRecordActions_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkRecordActions.CheckedChanged
        PageOptionStore.Text("RecordActions") = chkRecordActions.CheckState
        txtRecordPath.Enabled = chkRecordActions.Checked
        btnRecordPath.Enabled = chkRecordActions.Checked
    End Sub

    Private Sub ssEndOfPeriod_Load(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub rsTeamSheetHome_FileChanged(ByRef FileName As String)
        PageOptionStore.Text("RosterFileHome") = FileName
    End Sub

    Private Sub rsTeamSheetVisitor_FileChanged(ByRef FileName As String)
        PageOptionStore.Text("RosterFileVisitor") = FileName
    End Sub

    Private Sub btnSlideShowPath_Click(sender As System.Object, e As System.EventArgs) Handles btnSlideShowPath.Click
        Dim sFeature As String = "PowerPoint Slideshow"
        ' Two gates run in order before the file dialog opens. First the presentation application
        ' must be installed, then the registration check must not return Disable. Either failure
        ' leaves the stored path unchanged.
        If GALRARIX.Common.PowerPointSlides.IsPowerPointInstalled() = False Then
            MsgBox("Microsoft PowerPoint must be installed to use this feature.")
            Exit Sub
        End If

        If My.Forms.frmController.MyReg.FeatureEnable(1065L, sFeature) = GALRARIX.Registration.RegMain.FeatureStateReturn.Disable Then
            Exit Sub
        End If

        ' Clearing FileName stops the dialog from prefilling the previously picked file.
        ofdPowerPointSlides.FileName = ""

        If ofdPowerPointSlides.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtSlideShowPath.Text = ofdPowerPointSlides.FileName
            PageOptionStore.Text("SlideShowPath") = ofdPowerPointSlides.FileName
        End If
    End Sub

    Private Sub btnSlideShowPathClear_Click(sender As System.Object, e As System.EventArgs) Handles btnSlideShowPathClear.Click
        txtSlideShowPath.Text = ""
        PageOptionStore.Text("SlideShowPath") = ""
    End Sub

    Private Sub csNumberBackground_Load(sender As System.Object, e As System.EventArgs) Handles csNumberBackground.Load

    End Sub

    Private Sub btnPrintForm_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintForm.Click
        ' Any result other than Cancel proceeds. The chosen printer settings are copied first and
        ' then forced to landscape, so the user's orientation choice is overridden.
        If PrintDialog1.ShowDialog(Me) <> Windows.Forms.DialogResult.Cancel Then
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True
            PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
        End If
    End Sub

    Private Sub rdbDisplayScreenSmallLandscape_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbDisplayScreenSmallLandscape.CheckedChanged
        UpdateDisplayScreen()
    End Sub

    Private Sub rdbDisplayScreenSmallPortrait_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbDisplayScreenSmallPortrait.CheckedChanged
        UpdateDisplayScreen()
    End Sub

    ''' <summary>
    ''' Stores the screen's DisplayScreenEnum number, as GetDisplayScreenFromValue reads it. A switch
    ''' fires both handlers, and both write the same final value.
    ''' </summary>
    Private Sub UpdateDisplayScreen()
        If rdbDisplayScreenSmallLandscape.Checked Then
            PageOptionStore.Text("DisplayScreen") = CStr(DisplayScreenEnum.SmallLandscape)
        ElseIf rdbDisplayScreenSmallPortrait.Checked Then
            PageOptionStore.Text("DisplayScreen") = CStr(DisplayScreenEnum.SmallPortrait)
        End If
    End Sub

    Private Sub SetScrollingTextFontBox()
        Dim FontStyle As FontStyle

        ' The style is stored as the integer value of the FontStyle flags. For example, "3" is
        ' Bold plus Italic, and ToString then shows "Bold, Italic", while "0" shows "Regular".
        FontStyle = CInt(PageOptionStore.Text("ScrollingTextFontStyle"))
        txtScrollingTextFontName.Text = PageOptionStore.Text("ScrollingTextFontName") & " (" & FontStyle.ToString() & ")"
    End Sub

    Private Sub btnScrollingTextFontName_Click(sender As System.Object, e As System.EventArgs) Handles btnScrollingTextFontName.Click
        ' The dialog is seeded from the stored name and style at a fixed size of 12. Only the name
        ' and style are saved back, so any size the user picks is dropped.
        FontDialog1.Font = modScoreboard.TextScrollFontFromOptionStore(PageOptionStore, 12)
        If FontDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            PageOptionStore.Text("ScrollingTextFontName") = FontDialog1.Font.Name
            ' The style is saved as an integer so that SetScrollingTextFontBox and the font loader
            ' can convert it back to FontStyle. The text box is then refreshed to show the new
            ' choice.
            PageOptionStore.Text("ScrollingTextFontStyle") = CInt(FontDialog1.Font.Style)
            SetScrollingTextFontBox()
        End If
    End Sub
End Class
