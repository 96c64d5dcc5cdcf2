<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ksSwitchBowler = New GALRARIX.Options.KeySelect()
        Me.btnPrintForm = New System.Windows.Forms.Button()
        Me.ksWicket = New GALRARIX.Options.KeySelect()
        Me.ksBallCompleted = New GALRARIX.Options.KeySelect()
        Me.ksSwitchBatsman = New GALRARIX.Options.KeySelect()
        Me.ksNewGame = New GALRARIX.Options.KeySelect()
        Me.ksBuzzer = New GALRARIX.Options.KeySelect()
        Me.btnResetKeys = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ksChooseBatsman = New GALRARIX.Options.KeySelect()
        Me.ksUndoLastEvent = New GALRARIX.Options.KeySelect()
        Me.ksChooseBowler = New GALRARIX.Options.KeySelect()
        Me.ksReorderBatsman = New GALRARIX.Options.KeySelect()
        Me.ksSwitchBattingTeam = New GALRARIX.Options.KeySelect()
        Me.ksNextInning = New GALRARIX.Options.KeySelect()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.csScrollingTextBackColor = New GALRARIX.Options.ColorSelect()
        Me.csScrollingTextForeColor = New GALRARIX.Options.ColorSelect()
        Me.csTimeOfDay = New GALRARIX.Options.ColorSelect()
        Me.btnResetColors = New System.Windows.Forms.Button()
        Me.csBF = New GALRARIX.Options.ColorSelect()
        Me.csOvers = New GALRARIX.Options.ColorSelect()
        Me.csText = New GALRARIX.Options.ColorSelect()
        Me.csBallsFaced = New GALRARIX.Options.ColorSelect()
        Me.csNumberBackground = New GALRARIX.Options.ColorSelect()
        Me.csBatsmanScores = New GALRARIX.Options.ColorSelect()
        Me.csFormBackground = New GALRARIX.Options.ColorSelect()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ssBuzzer = New GALRARIX.Options.SoundSelect()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.btnScrollingTextFontName = New System.Windows.Forms.Button()
        Me.txtScrollingTextFontName = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.grpDisplayScreen = New System.Windows.Forms.GroupBox()
        Me.rdbDisplayScreenSmallPortrait = New System.Windows.Forms.RadioButton()
        Me.rdbDisplayScreenSmallLandscape = New System.Windows.Forms.RadioButton()
        Me.chkSaveWindowState = New System.Windows.Forms.CheckBox()
        Me.btnSlideShowPathClear = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtSlideShowPath = New System.Windows.Forms.TextBox()
        Me.btnSlideShowPath = New System.Windows.Forms.Button()
        Me.txtRecordPath = New System.Windows.Forms.TextBox()
        Me.btnRecordPath = New System.Windows.Forms.Button()
        Me.chkRecordActions = New System.Windows.Forms.CheckBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.folderbrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.ofdPowerPointSlides = New System.Windows.Forms.OpenFileDialog()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.csCurrentBowler = New GALRARIX.Options.ColorSelect()
        Me.csFacingBatsman = New GALRARIX.Options.ColorSelect()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.grpDisplayScreen.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(598, 346)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ksSwitchBowler)
        Me.TabPage1.Controls.Add(Me.btnPrintForm)
        Me.TabPage1.Controls.Add(Me.ksWicket)
        Me.TabPage1.Controls.Add(Me.ksBallCompleted)
        Me.TabPage1.Controls.Add(Me.ksSwitchBatsman)
        Me.TabPage1.Controls.Add(Me.ksNewGame)
        Me.TabPage1.Controls.Add(Me.ksBuzzer)
        Me.TabPage1.Controls.Add(Me.btnResetKeys)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.ksChooseBatsman)
        Me.TabPage1.Controls.Add(Me.ksUndoLastEvent)
        Me.TabPage1.Controls.Add(Me.ksChooseBowler)
        Me.TabPage1.Controls.Add(Me.ksReorderBatsman)
        Me.TabPage1.Controls.Add(Me.ksSwitchBattingTeam)
        Me.TabPage1.Controls.Add(Me.ksNextInning)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(590, 320)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Key Settings"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ksSwitchBowler
        '
        Me.ksSwitchBowler.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ksSwitchBowler.BackColor = System.Drawing.Color.Transparent
        Me.ksSwitchBowler.BackColorActive = System.Drawing.Color.Yellow
        Me.ksSwitchBowler.BoxWidth = CType(100, Long)
        Me.ksSwitchBowler.KeyCode = System.Windows.Forms.Keys.None
        Me.ksSwitchBowler.KeyLabel = "Switch bowler:"
        Me.ksSwitchBowler.KeyName = "Switch Bowler"
        Me.ksSwitchBowler.LabelWidth = CType(150, Long)
        Me.ksSwitchBowler.Location = New System.Drawing.Point(315, 97)
        Me.ksSwitchBowler.Name = "ksSwitchBowler"
        Me.ksSwitchBowler.Size = New System.Drawing.Size(250, 20)
        Me.ksSwitchBowler.TabIndex = 19
        '
        'btnPrintForm
        '
        Me.btnPrintForm.Location = New System.Drawing.Point(25, 281)
        Me.btnPrintForm.Name = "btnPrintForm"
        Me.btnPrintForm.Size = New System.Drawing.Size(75, 23)
        Me.btnPrintForm.TabIndex = 18
        Me.btnPrintForm.Text = "Print Keys"
        Me.btnPrintForm.UseVisualStyleBackColor = True
        '
        'ksWicket
        '
        Me.ksWicket.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ksWicket.BackColor = System.Drawing.Color.Transparent
        Me.ksWicket.BackColorActive = System.Drawing.Color.Yellow
        Me.ksWicket.BoxWidth = CType(100, Long)
        Me.ksWicket.KeyCode = System.Windows.Forms.Keys.None
        Me.ksWicket.KeyLabel = "Wicket:"
        Me.ksWicket.KeyName = "Wicket"
        Me.ksWicket.LabelWidth = CType(150, Long)
        Me.ksWicket.Location = New System.Drawing.Point(315, 123)
        Me.ksWicket.Name = "ksWicket"
        Me.ksWicket.Size = New System.Drawing.Size(250, 20)
        Me.ksWicket.TabIndex = 14
        '
        'ksBallCompleted
        '
        Me.ksBallCompleted.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ksBallCompleted.BackColor = System.Drawing.Color.Transparent
        Me.ksBallCompleted.BackColorActive = System.Drawing.Color.Yellow
        Me.ksBallCompleted.BoxWidth = CType(100, Long)
        Me.ksBallCompleted.KeyCode = System.Windows.Forms.Keys.None
        Me.ksBallCompleted.KeyLabel = "Ball completed:"
        Me.ksBallCompleted.KeyName = "Ball Completed"
        Me.ksBallCompleted.LabelWidth = CType(150, Long)
        Me.ksBallCompleted.Location = New System.Drawing.Point(25, 175)
        Me.ksBallCompleted.Name = "ksBallCompleted"
        Me.ksBallCompleted.Size = New System.Drawing.Size(250, 20)
        Me.ksBallCompleted.TabIndex = 13
        '
        'ksSwitchBatsman
        '
        Me.ksSwitchBatsman.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ksSwitchBatsman.BackColor = System.Drawing.Color.Transparent
        Me.ksSwitchBatsman.BackColorActive = System.Drawing.Color.Yellow
        Me.ksSwitchBatsman.BoxWidth = CType(100, Long)
        Me.ksSwitchBatsman.KeyCode = System.Windows.Forms.Keys.None
        Me.ksSwitchBatsman.KeyLabel = "Switch batsman:"
        Me.ksSwitchBatsman.KeyName = "Switch Batsman"
        Me.ksSwitchBatsman.LabelWidth = CType(150, Long)
        Me.ksSwitchBatsman.Location = New System.Drawing.Point(315, 71)
        Me.ksSwitchBatsman.Name = "ksSwitchBatsman"
        Me.ksSwitchBatsman.Size = New System.Drawing.Size(250, 20)
        Me.ksSwitchBatsman.TabIndex = 12
        '
        'ksNewGame
        '
        Me.ksNewGame.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ksNewGame.BackColor = System.Drawing.Color.Transparent
        Me.ksNewGame.BackColorActive = System.Drawing.Color.Yellow
        Me.ksNewGame.BoxWidth = CType(100, Long)
        Me.ksNewGame.KeyCode = System.Windows.Forms.Keys.None
        Me.ksNewGame.KeyLabel = "New game:"
        Me.ksNewGame.KeyName = "New Game"
        Me.ksNewGame.LabelWidth = CType(150, Long)
        Me.ksNewGame.Location = New System.Drawing.Point(25, 71)
        Me.ksNewGame.Name = "ksNewGame"
        Me.ksNewGame.Size = New System.Drawing.Size(250, 20)
        Me.ksNewGame.TabIndex = 11
        '
        'ksBuzzer
        '
        Me.ksBuzzer.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ksBuzzer.BackColor = System.Drawing.Color.Transparent
        Me.ksBuzzer.BackColorActive = System.Drawing.Color.Yellow
        Me.ksBuzzer.BoxWidth = CType(100, Long)
        Me.ksBuzzer.KeyCode = System.Windows.Forms.Keys.None
        Me.ksBuzzer.KeyLabel = "Sound buzzer:"
        Me.ksBuzzer.KeyName = "Sound Buzzer"
        Me.ksBuzzer.LabelWidth = CType(150, Long)
        Me.ksBuzzer.Location = New System.Drawing.Point(25, 201)
        Me.ksBuzzer.Name = "ksBuzzer"
        Me.ksBuzzer.Size = New System.Drawing.Size(250, 20)
        Me.ksBuzzer.TabIndex = 10
        '
        'btnResetKeys
        '
        Me.btnResetKeys.Location = New System.Drawing.Point(470, 281)
        Me.btnResetKeys.Name = "btnResetKeys"
        Me.btnResetKeys.Size = New System.Drawing.Size(95, 23)
        Me.btnResetKeys.TabIndex = 9
        Me.btnResetKeys.Text = "Reset All Keys"
        Me.btnResetKeys.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(194, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(186, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Click on current key to change."
        '
        'ksChooseBatsman
        '
        Me.ksChooseBatsman.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ksChooseBatsman.BackColor = System.Drawing.Color.Transparent
        Me.ksChooseBatsman.BackColorActive = System.Drawing.Color.Yellow
        Me.ksChooseBatsman.BoxWidth = CType(100, Long)
        Me.ksChooseBatsman.KeyCode = System.Windows.Forms.Keys.None
        Me.ksChooseBatsman.KeyLabel = "Choose batsman:"
        Me.ksChooseBatsman.KeyName = "Choose Batsman"
        Me.ksChooseBatsman.LabelWidth = CType(150, Long)
        Me.ksChooseBatsman.Location = New System.Drawing.Point(315, 149)
        Me.ksChooseBatsman.Name = "ksChooseBatsman"
        Me.ksChooseBatsman.Size = New System.Drawing.Size(250, 20)
        Me.ksChooseBatsman.TabIndex = 7
        '
        'ksUndoLastEvent
        '
        Me.ksUndoLastEvent.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ksUndoLastEvent.BackColor = System.Drawing.Color.Transparent
        Me.ksUndoLastEvent.BackColorActive = System.Drawing.Color.Yellow
        Me.ksUndoLastEvent.BoxWidth = CType(100, Long)
        Me.ksUndoLastEvent.KeyCode = System.Windows.Forms.Keys.None
        Me.ksUndoLastEvent.KeyLabel = "Undo last ball:"
        Me.ksUndoLastEvent.KeyName = "Undo Last Ball"
        Me.ksUndoLastEvent.LabelWidth = CType(150, Long)
        Me.ksUndoLastEvent.Location = New System.Drawing.Point(25, 97)
        Me.ksUndoLastEvent.Name = "ksUndoLastEvent"
        Me.ksUndoLastEvent.Size = New System.Drawing.Size(250, 20)
        Me.ksUndoLastEvent.TabIndex = 6
        '
        'ksChooseBowler
        '
        Me.ksChooseBowler.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ksChooseBowler.BackColor = System.Drawing.Color.Transparent
        Me.ksChooseBowler.BackColorActive = System.Drawing.Color.Yellow
        Me.ksChooseBowler.BoxWidth = CType(100, Long)
        Me.ksChooseBowler.KeyCode = System.Windows.Forms.Keys.None
        Me.ksChooseBowler.KeyLabel = "Choose bowler:"
        Me.ksChooseBowler.KeyName = "Choose Bowler"
        Me.ksChooseBowler.LabelWidth = CType(150, Long)
        Me.ksChooseBowler.Location = New System.Drawing.Point(315, 201)
        Me.ksChooseBowler.Name = "ksChooseBowler"
        Me.ksChooseBowler.Size = New System.Drawing.Size(250, 20)
        Me.ksChooseBowler.TabIndex = 4
        '
        'ksReorderBatsman
        '
        Me.ksReorderBatsman.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ksReorderBatsman.BackColor = System.Drawing.Color.Transparent
        Me.ksReorderBatsman.BackColorActive = System.Drawing.Color.Yellow
        Me.ksReorderBatsman.BoxWidth = CType(100, Long)
        Me.ksReorderBatsman.KeyCode = System.Windows.Forms.Keys.None
        Me.ksReorderBatsman.KeyLabel = "Reorder batsman:"
        Me.ksReorderBatsman.KeyName = "Reorder Batsman"
        Me.ksReorderBatsman.LabelWidth = CType(150, Long)
        Me.ksReorderBatsman.Location = New System.Drawing.Point(315, 175)
        Me.ksReorderBatsman.Name = "ksReorderBatsman"
        Me.ksReorderBatsman.Size = New System.Drawing.Size(250, 20)
        Me.ksReorderBatsman.TabIndex = 3
        '
        'ksSwitchBattingTeam
        '
        Me.ksSwitchBattingTeam.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ksSwitchBattingTeam.BackColor = System.Drawing.Color.Transparent
        Me.ksSwitchBattingTeam.BackColorActive = System.Drawing.Color.Yellow
        Me.ksSwitchBattingTeam.BoxWidth = CType(100, Long)
        Me.ksSwitchBattingTeam.KeyCode = System.Windows.Forms.Keys.None
        Me.ksSwitchBattingTeam.KeyLabel = "Switch batting team:"
        Me.ksSwitchBattingTeam.KeyName = "Switch Batting Team"
        Me.ksSwitchBattingTeam.LabelWidth = CType(150, Long)
        Me.ksSwitchBattingTeam.Location = New System.Drawing.Point(25, 149)
        Me.ksSwitchBattingTeam.Name = "ksSwitchBattingTeam"
        Me.ksSwitchBattingTeam.Size = New System.Drawing.Size(250, 20)
        Me.ksSwitchBattingTeam.TabIndex = 2
        '
        'ksNextInning
        '
        Me.ksNextInning.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ksNextInning.BackColor = System.Drawing.Color.Transparent
        Me.ksNextInning.BackColorActive = System.Drawing.Color.Yellow
        Me.ksNextInning.BoxWidth = CType(100, Long)
        Me.ksNextInning.KeyCode = System.Windows.Forms.Keys.None
        Me.ksNextInning.KeyLabel = "Next inning:"
        Me.ksNextInning.KeyName = "Next Inning"
        Me.ksNextInning.LabelWidth = CType(150, Long)
        Me.ksNextInning.Location = New System.Drawing.Point(25, 123)
        Me.ksNextInning.Name = "ksNextInning"
        Me.ksNextInning.Size = New System.Drawing.Size(250, 20)
        Me.ksNextInning.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.csCurrentBowler)
        Me.TabPage2.Controls.Add(Me.csFacingBatsman)
        Me.TabPage2.Controls.Add(Me.csScrollingTextBackColor)
        Me.TabPage2.Controls.Add(Me.csScrollingTextForeColor)
        Me.TabPage2.Controls.Add(Me.csTimeOfDay)
        Me.TabPage2.Controls.Add(Me.btnResetColors)
        Me.TabPage2.Controls.Add(Me.csBF)
        Me.TabPage2.Controls.Add(Me.csOvers)
        Me.TabPage2.Controls.Add(Me.csText)
        Me.TabPage2.Controls.Add(Me.csBallsFaced)
        Me.TabPage2.Controls.Add(Me.csNumberBackground)
        Me.TabPage2.Controls.Add(Me.csBatsmanScores)
        Me.TabPage2.Controls.Add(Me.csFormBackground)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(590, 320)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Color Settings"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'csScrollingTextBackColor
        '
        Me.csScrollingTextBackColor.BackColor = System.Drawing.Color.Transparent
        Me.csScrollingTextBackColor.ChangeButtonText = "Change"
        Me.csScrollingTextBackColor.ColorLabel = "Scroll text backcolor:"
        Me.csScrollingTextBackColor.Location = New System.Drawing.Point(381, 164)
        Me.csScrollingTextBackColor.Name = "csScrollingTextBackColor"
        Me.csScrollingTextBackColor.SelectedColor = System.Drawing.Color.Empty
        Me.csScrollingTextBackColor.Size = New System.Drawing.Size(128, 39)
        Me.csScrollingTextBackColor.TabIndex = 8
        '
        'csScrollingTextForeColor
        '
        Me.csScrollingTextForeColor.BackColor = System.Drawing.Color.Transparent
        Me.csScrollingTextForeColor.ChangeButtonText = "Change"
        Me.csScrollingTextForeColor.ColorLabel = "Scroll text forecolor:"
        Me.csScrollingTextForeColor.Location = New System.Drawing.Point(223, 164)
        Me.csScrollingTextForeColor.Name = "csScrollingTextForeColor"
        Me.csScrollingTextForeColor.SelectedColor = System.Drawing.Color.Empty
        Me.csScrollingTextForeColor.Size = New System.Drawing.Size(122, 39)
        Me.csScrollingTextForeColor.TabIndex = 7
        '
        'csTimeOfDay
        '
        Me.csTimeOfDay.BackColor = System.Drawing.Color.Transparent
        Me.csTimeOfDay.ChangeButtonText = "Change"
        Me.csTimeOfDay.ColorLabel = "Time of day:"
        Me.csTimeOfDay.Location = New System.Drawing.Point(81, 164)
        Me.csTimeOfDay.Name = "csTimeOfDay"
        Me.csTimeOfDay.SelectedColor = System.Drawing.Color.Empty
        Me.csTimeOfDay.Size = New System.Drawing.Size(86, 39)
        Me.csTimeOfDay.TabIndex = 6
        '
        'btnResetColors
        '
        Me.btnResetColors.Location = New System.Drawing.Point(470, 281)
        Me.btnResetColors.Name = "btnResetColors"
        Me.btnResetColors.Size = New System.Drawing.Size(95, 23)
        Me.btnResetColors.TabIndex = 11
        Me.btnResetColors.Text = "Reset All Colors"
        Me.btnResetColors.UseVisualStyleBackColor = True
        '
        'csBF
        '
        Me.csBF.BackColor = System.Drawing.Color.Transparent
        Me.csBF.ChangeButtonText = "Change"
        Me.csBF.ColorLabel = "BF:"
        Me.csBF.Location = New System.Drawing.Point(381, 22)
        Me.csBF.Name = "csBF"
        Me.csBF.SelectedColor = System.Drawing.Color.Empty
        Me.csBF.Size = New System.Drawing.Size(86, 39)
        Me.csBF.TabIndex = 2
        '
        'csOvers
        '
        Me.csOvers.BackColor = System.Drawing.Color.Transparent
        Me.csOvers.ChangeButtonText = "Change"
        Me.csOvers.ColorLabel = "Overs:"
        Me.csOvers.Location = New System.Drawing.Point(223, 93)
        Me.csOvers.Name = "csOvers"
        Me.csOvers.SelectedColor = System.Drawing.Color.Empty
        Me.csOvers.Size = New System.Drawing.Size(86, 39)
        Me.csOvers.TabIndex = 4
        '
        'csText
        '
        Me.csText.BackColor = System.Drawing.Color.Transparent
        Me.csText.ChangeButtonText = "Change"
        Me.csText.ColorLabel = "Text:"
        Me.csText.Location = New System.Drawing.Point(223, 22)
        Me.csText.Name = "csText"
        Me.csText.SelectedColor = System.Drawing.Color.Empty
        Me.csText.Size = New System.Drawing.Size(86, 39)
        Me.csText.TabIndex = 1
        '
        'csBallsFaced
        '
        Me.csBallsFaced.BackColor = System.Drawing.Color.Transparent
        Me.csBallsFaced.ChangeButtonText = "Change"
        Me.csBallsFaced.ColorLabel = "Balls faced:"
        Me.csBallsFaced.Location = New System.Drawing.Point(381, 93)
        Me.csBallsFaced.Name = "csBallsFaced"
        Me.csBallsFaced.SelectedColor = System.Drawing.Color.Empty
        Me.csBallsFaced.Size = New System.Drawing.Size(86, 39)
        Me.csBallsFaced.TabIndex = 5
        '
        'csNumberBackground
        '
        Me.csNumberBackground.BackColor = System.Drawing.Color.Transparent
        Me.csNumberBackground.ChangeButtonText = "Change"
        Me.csNumberBackground.ColorLabel = "Number background:"
        Me.csNumberBackground.Location = New System.Drawing.Point(323, 275)
        Me.csNumberBackground.Name = "csNumberBackground"
        Me.csNumberBackground.SelectedColor = System.Drawing.Color.Empty
        Me.csNumberBackground.Size = New System.Drawing.Size(125, 39)
        Me.csNumberBackground.TabIndex = 2
        Me.csNumberBackground.Visible = False
        '
        'csBatsmanScores
        '
        Me.csBatsmanScores.BackColor = System.Drawing.Color.Transparent
        Me.csBatsmanScores.ChangeButtonText = "Change"
        Me.csBatsmanScores.ColorLabel = "Batsman scores:"
        Me.csBatsmanScores.Location = New System.Drawing.Point(81, 93)
        Me.csBatsmanScores.Name = "csBatsmanScores"
        Me.csBatsmanScores.SelectedColor = System.Drawing.Color.Empty
        Me.csBatsmanScores.Size = New System.Drawing.Size(100, 39)
        Me.csBatsmanScores.TabIndex = 3
        '
        'csFormBackground
        '
        Me.csFormBackground.BackColor = System.Drawing.Color.Transparent
        Me.csFormBackground.ChangeButtonText = "Change"
        Me.csFormBackground.ColorLabel = "Background:"
        Me.csFormBackground.Location = New System.Drawing.Point(81, 22)
        Me.csFormBackground.Name = "csFormBackground"
        Me.csFormBackground.SelectedColor = System.Drawing.Color.Empty
        Me.csFormBackground.Size = New System.Drawing.Size(86, 39)
        Me.csFormBackground.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.ssBuzzer)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(590, 320)
        Me.TabPage4.TabIndex = 5
        Me.TabPage4.Text = "Sound Settings"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'ssBuzzer
        '
        Me.ssBuzzer.BackColor = System.Drawing.Color.Transparent
        Me.ssBuzzer.ChangeButtonText = "Change"
        Me.ssBuzzer.ClearButtonText = "Clear"
        Me.ssBuzzer.DefaultButtonText = "Default"
        Me.ssBuzzer.FileNameWidth = CType(100, Long)
        Me.ssBuzzer.Location = New System.Drawing.Point(124, 96)
        Me.ssBuzzer.Name = "ssBuzzer"
        Me.ssBuzzer.Size = New System.Drawing.Size(343, 39)
        Me.ssBuzzer.Sound = Nothing
        Me.ssBuzzer.SoundLabel = "Buzzer sound:"
        Me.ssBuzzer.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.btnScrollingTextFontName)
        Me.TabPage5.Controls.Add(Me.txtScrollingTextFontName)
        Me.TabPage5.Controls.Add(Me.Label12)
        Me.TabPage5.Controls.Add(Me.grpDisplayScreen)
        Me.TabPage5.Controls.Add(Me.chkSaveWindowState)
        Me.TabPage5.Controls.Add(Me.btnSlideShowPathClear)
        Me.TabPage5.Controls.Add(Me.Label11)
        Me.TabPage5.Controls.Add(Me.txtSlideShowPath)
        Me.TabPage5.Controls.Add(Me.btnSlideShowPath)
        Me.TabPage5.Controls.Add(Me.txtRecordPath)
        Me.TabPage5.Controls.Add(Me.btnRecordPath)
        Me.TabPage5.Controls.Add(Me.chkRecordActions)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(590, 320)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Other Settings"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'btnScrollingTextFontName
        '
        Me.btnScrollingTextFontName.Location = New System.Drawing.Point(438, 227)
        Me.btnScrollingTextFontName.Name = "btnScrollingTextFontName"
        Me.btnScrollingTextFontName.Size = New System.Drawing.Size(66, 23)
        Me.btnScrollingTextFontName.TabIndex = 8
        Me.btnScrollingTextFontName.Text = "Change"
        Me.btnScrollingTextFontName.UseVisualStyleBackColor = True
        '
        'txtScrollingTextFontName
        '
        Me.txtScrollingTextFontName.Location = New System.Drawing.Point(182, 229)
        Me.txtScrollingTextFontName.Name = "txtScrollingTextFontName"
        Me.txtScrollingTextFontName.ReadOnly = True
        Me.txtScrollingTextFontName.Size = New System.Drawing.Size(250, 20)
        Me.txtScrollingTextFontName.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(39, 232)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Scrolling text font name:"
        '
        'grpDisplayScreen
        '
        Me.grpDisplayScreen.Controls.Add(Me.rdbDisplayScreenSmallPortrait)
        Me.grpDisplayScreen.Controls.Add(Me.rdbDisplayScreenSmallLandscape)
        Me.grpDisplayScreen.Location = New System.Drawing.Point(42, 28)
        Me.grpDisplayScreen.Name = "grpDisplayScreen"
        Me.grpDisplayScreen.Size = New System.Drawing.Size(200, 71)
        Me.grpDisplayScreen.TabIndex = 0
        Me.grpDisplayScreen.TabStop = False
        Me.grpDisplayScreen.Text = "Display screen:"
        '
        'rdbDisplayScreenSmallPortrait
        '
        Me.rdbDisplayScreenSmallPortrait.AutoSize = True
        Me.rdbDisplayScreenSmallPortrait.Location = New System.Drawing.Point(24, 42)
        Me.rdbDisplayScreenSmallPortrait.Name = "rdbDisplayScreenSmallPortrait"
        Me.rdbDisplayScreenSmallPortrait.Size = New System.Drawing.Size(120, 17)
        Me.rdbDisplayScreenSmallPortrait.TabIndex = 2
        Me.rdbDisplayScreenSmallPortrait.TabStop = True
        Me.rdbDisplayScreenSmallPortrait.Text = "Small portrait screen"
        Me.rdbDisplayScreenSmallPortrait.UseVisualStyleBackColor = True
        '
        'rdbDisplayScreenSmallLandscape
        '
        Me.rdbDisplayScreenSmallLandscape.AutoSize = True
        Me.rdbDisplayScreenSmallLandscape.Location = New System.Drawing.Point(24, 19)
        Me.rdbDisplayScreenSmallLandscape.Name = "rdbDisplayScreenSmallLandscape"
        Me.rdbDisplayScreenSmallLandscape.Size = New System.Drawing.Size(137, 17)
        Me.rdbDisplayScreenSmallLandscape.TabIndex = 1
        Me.rdbDisplayScreenSmallLandscape.TabStop = True
        Me.rdbDisplayScreenSmallLandscape.Text = "Small landscape screen"
        Me.rdbDisplayScreenSmallLandscape.UseVisualStyleBackColor = True
        '
        'chkSaveWindowState
        '
        Me.chkSaveWindowState.AutoSize = True
        Me.chkSaveWindowState.Location = New System.Drawing.Point(42, 143)
        Me.chkSaveWindowState.Name = "chkSaveWindowState"
        Me.chkSaveWindowState.Size = New System.Drawing.Size(188, 17)
        Me.chkSaveWindowState.TabIndex = 1
        Me.chkSaveWindowState.Text = "Save size and position of windows"
        Me.chkSaveWindowState.UseVisualStyleBackColor = True
        '
        'btnSlideShowPathClear
        '
        Me.btnSlideShowPathClear.Location = New System.Drawing.Point(510, 192)
        Me.btnSlideShowPathClear.Name = "btnSlideShowPathClear"
        Me.btnSlideShowPathClear.Size = New System.Drawing.Size(66, 23)
        Me.btnSlideShowPathClear.TabIndex = 5
        Me.btnSlideShowPathClear.Text = "Clear"
        Me.btnSlideShowPathClear.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(39, 197)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(137, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "PowerPoint slideshow path:"
        '
        'txtSlideShowPath
        '
        Me.txtSlideShowPath.Location = New System.Drawing.Point(182, 194)
        Me.txtSlideShowPath.Name = "txtSlideShowPath"
        Me.txtSlideShowPath.ReadOnly = True
        Me.txtSlideShowPath.Size = New System.Drawing.Size(250, 20)
        Me.txtSlideShowPath.TabIndex = 3
        '
        'btnSlideShowPath
        '
        Me.btnSlideShowPath.Location = New System.Drawing.Point(438, 192)
        Me.btnSlideShowPath.Name = "btnSlideShowPath"
        Me.btnSlideShowPath.Size = New System.Drawing.Size(66, 23)
        Me.btnSlideShowPath.TabIndex = 4
        Me.btnSlideShowPath.Text = "Change"
        Me.btnSlideShowPath.UseVisualStyleBackColor = True
        '
        'txtRecordPath
        '
        Me.txtRecordPath.Location = New System.Drawing.Point(117, 285)
        Me.txtRecordPath.Name = "txtRecordPath"
        Me.txtRecordPath.ReadOnly = True
        Me.txtRecordPath.Size = New System.Drawing.Size(376, 20)
        Me.txtRecordPath.TabIndex = 8
        Me.txtRecordPath.Visible = False
        '
        'btnRecordPath
        '
        Me.btnRecordPath.Location = New System.Drawing.Point(494, 284)
        Me.btnRecordPath.Name = "btnRecordPath"
        Me.btnRecordPath.Size = New System.Drawing.Size(66, 23)
        Me.btnRecordPath.TabIndex = 9
        Me.btnRecordPath.Text = "Change"
        Me.btnRecordPath.UseVisualStyleBackColor = True
        Me.btnRecordPath.Visible = False
        '
        'chkRecordActions
        '
        Me.chkRecordActions.AutoSize = True
        Me.chkRecordActions.Location = New System.Drawing.Point(30, 285)
        Me.chkRecordActions.Name = "chkRecordActions"
        Me.chkRecordActions.Size = New System.Drawing.Size(88, 17)
        Me.chkRecordActions.TabIndex = 7
        Me.chkRecordActions.Text = "Log to folder:"
        Me.chkRecordActions.UseVisualStyleBackColor = True
        Me.chkRecordActions.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(531, 373)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(450, 373)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'ofdPowerPointSlides
        '
        Me.ofdPowerPointSlides.FileName = "OpenFileDialog1"
        Me.ofdPowerPointSlides.Filter = "All PowerPoint Presentations (*.pptx;*.ppt;*.pptm;*.ppsx;*.pps;*.ppsm;*.potx;*.pot" & _
            ";*.potm;*.odp)|*.PPTX;*.PPT;*.PPTM;*.PPSX;*.PPS;*.PPSM;*.POTX;*.POT;*.POTM;*.ODP" & _
            ""
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.FontDialog1.MaxSize = 12
        Me.FontDialog1.MinSize = 12
        '
        'csCurrentBowler
        '
        Me.csCurrentBowler.BackColor = System.Drawing.Color.Transparent
        Me.csCurrentBowler.ChangeButtonText = "Change"
        Me.csCurrentBowler.ColorLabel = "Current bowler:"
        Me.csCurrentBowler.Location = New System.Drawing.Point(223, 237)
        Me.csCurrentBowler.Name = "csCurrentBowler"
        Me.csCurrentBowler.SelectedColor = System.Drawing.Color.Empty
        Me.csCurrentBowler.Size = New System.Drawing.Size(93, 39)
        Me.csCurrentBowler.TabIndex = 10
        '
        'csFacingBatsman
        '
        Me.csFacingBatsman.BackColor = System.Drawing.Color.Transparent
        Me.csFacingBatsman.ChangeButtonText = "Change"
        Me.csFacingBatsman.ColorLabel = "Facing batsman:"
        Me.csFacingBatsman.Location = New System.Drawing.Point(81, 237)
        Me.csFacingBatsman.Name = "csFacingBatsman"
        Me.csFacingBatsman.SelectedColor = System.Drawing.Color.Empty
        Me.csFacingBatsman.Size = New System.Drawing.Size(100, 39)
        Me.csFacingBatsman.TabIndex = 9
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 408)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options - Cricket Scoreboard Pro"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.grpDisplayScreen.ResumeLayout(False)
        Me.grpDisplayScreen.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ksChooseBatsman As GALRARIX.Options.KeySelect
    Friend WithEvents ksUndoLastEvent As GALRARIX.Options.KeySelect
    Friend WithEvents ksChooseBowler As GALRARIX.Options.KeySelect
    Friend WithEvents ksReorderBatsman As GALRARIX.Options.KeySelect
    Friend WithEvents ksSwitchBattingTeam As GALRARIX.Options.KeySelect
    Friend WithEvents ksNextInning As GALRARIX.Options.KeySelect
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnResetKeys As System.Windows.Forms.Button
    Friend WithEvents csBF As GALRARIX.Options.ColorSelect
    Friend WithEvents csOvers As GALRARIX.Options.ColorSelect
    Friend WithEvents csText As GALRARIX.Options.ColorSelect
    Friend WithEvents csBallsFaced As GALRARIX.Options.ColorSelect
    Friend WithEvents csNumberBackground As GALRARIX.Options.ColorSelect
    Friend WithEvents csBatsmanScores As GALRARIX.Options.ColorSelect
    Friend WithEvents csFormBackground As GALRARIX.Options.ColorSelect
    Friend WithEvents btnResetColors As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents ksBuzzer As GALRARIX.Options.KeySelect
    Friend WithEvents chkRecordActions As System.Windows.Forms.CheckBox
    Friend WithEvents folderbrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnRecordPath As System.Windows.Forms.Button
    Friend WithEvents txtRecordPath As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents ssBuzzer As GALRARIX.Options.SoundSelect
    Friend WithEvents ksNewGame As GALRARIX.Options.KeySelect
    Friend WithEvents ksWicket As GALRARIX.Options.KeySelect
    Friend WithEvents ksBallCompleted As GALRARIX.Options.KeySelect
    Friend WithEvents ksSwitchBatsman As GALRARIX.Options.KeySelect
    Friend WithEvents txtSlideShowPath As System.Windows.Forms.TextBox
    Friend WithEvents btnSlideShowPath As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ofdPowerPointSlides As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnSlideShowPathClear As System.Windows.Forms.Button
    Friend WithEvents chkSaveWindowState As System.Windows.Forms.CheckBox
    Friend WithEvents btnPrintForm As System.Windows.Forms.Button
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ksSwitchBowler As GALRARIX.Options.KeySelect
    Friend WithEvents grpDisplayScreen As System.Windows.Forms.GroupBox
    Friend WithEvents rdbDisplayScreenSmallPortrait As System.Windows.Forms.RadioButton
    Friend WithEvents rdbDisplayScreenSmallLandscape As System.Windows.Forms.RadioButton
    Friend WithEvents csTimeOfDay As GALRARIX.Options.ColorSelect
    Friend WithEvents btnScrollingTextFontName As System.Windows.Forms.Button
    Friend WithEvents txtScrollingTextFontName As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents csScrollingTextBackColor As GALRARIX.Options.ColorSelect
    Friend WithEvents csScrollingTextForeColor As GALRARIX.Options.ColorSelect
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents csCurrentBowler As GALRARIX.Options.ColorSelect
    Friend WithEvents csFacingBatsman As GALRARIX.Options.ColorSelect
End Class
