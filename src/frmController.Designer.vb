<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmController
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmController))
        Me.lblCreatedBy = New System.Windows.Forms.Label
        Me.MyHighlight = New MD.Common.Highlight
        Me.btnNewGame = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnOptions = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.dgvTrans = New System.Windows.Forms.DataGridView
        Me.Inning = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BattingTeam = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Over = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ball = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Score = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Wickets = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Edit = New System.Windows.Forms.DataGridViewLinkColumn
        Me.btnLogLunch = New System.Windows.Forms.Button
        Me.btnLogTea = New System.Windows.Forms.Button
        Me.btnLogStump = New System.Windows.Forms.Button
        Me.lblEvents = New System.Windows.Forms.Label
        Me.btnSetBowler = New System.Windows.Forms.Button
        Me.lblBatsman = New System.Windows.Forms.Label
        Me.lblBowler = New System.Windows.Forms.Label
        Me.txtBowlerCurrent = New System.Windows.Forms.TextBox
        Me.txtBatsmanFacing = New System.Windows.Forms.TextBox
        Me.lblPrevious = New System.Windows.Forms.Label
        Me.lblCurrent = New System.Windows.Forms.Label
        Me.txtBatsmanRunning = New System.Windows.Forms.TextBox
        Me.btnReorderBatsman = New System.Windows.Forms.Button
        Me.btnWicket = New System.Windows.Forms.Button
        Me.btnSwitchBattingTeam = New System.Windows.Forms.Button
        Me.txtInning = New System.Windows.Forms.TextBox
        Me.lblInning = New System.Windows.Forms.Label
        Me.txtOver = New System.Windows.Forms.TextBox
        Me.lblOver = New System.Windows.Forms.Label
        Me.txtBall = New System.Windows.Forms.TextBox
        Me.lblBall = New System.Windows.Forms.Label
        Me.btnNextInning = New System.Windows.Forms.Button
        Me.txtBattingTeam = New System.Windows.Forms.TextBox
        Me.lblBattingTeam = New System.Windows.Forms.Label
        Me.btnNextBall = New System.Windows.Forms.Button
        Me.btnChooseBatsman = New System.Windows.Forms.Button
        Me.lblLog = New System.Windows.Forms.Label
        Me.btnSwitchBatsman = New System.Windows.Forms.Button
        Me.lblCurrentBowler = New System.Windows.Forms.Label
        Me.lblScores = New System.Windows.Forms.Label
        Me.txtTeamNameVisitor = New System.Windows.Forms.TextBox
        Me.txtTeamNameHome = New System.Windows.Forms.TextBox
        Me.txtScoreHome = New System.Windows.Forms.TextBox
        Me.txtScoreVisitor = New System.Windows.Forms.TextBox
        Me.lblTeam = New System.Windows.Forms.Label
        Me.lblTeamScore = New System.Windows.Forms.Label
        Me.txtTimeNow = New System.Windows.Forms.TextBox
        Me.lblTimeOfDay = New System.Windows.Forms.Label
        Me.btnStart = New System.Windows.Forms.Button
        Me.tmrReg = New System.Windows.Forms.Timer(Me.components)
        Me.tmrClock = New System.Windows.Forms.Timer(Me.components)
        Me.btnUndoLastEvent = New System.Windows.Forms.Button
        Me.btnShowBatsmanScreen = New System.Windows.Forms.Button
        Me.btnShowBowlerScreen = New System.Windows.Forms.Button
        Me.txtBowlerPrevious = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblBatsmanFacingWicketed = New System.Windows.Forms.Label
        Me.lblBatsmanRunningWicketed = New System.Windows.Forms.Label
        Me.btnSwitchBowler = New System.Windows.Forms.Button
        Me.btnSlideShowPathClear = New System.Windows.Forms.Button
        Me.lblPowerPointPath = New System.Windows.Forms.Label
        Me.txtSlideShowPath = New System.Windows.Forms.TextBox
        Me.btnSlideShowPath = New System.Windows.Forms.Button
        Me.btnReloadSlideShow = New System.Windows.Forms.Button
        Me.btnHideSlideShow = New System.Windows.Forms.Button
        Me.btnShowSlideShow = New System.Windows.Forms.Button
        Me.lblScrollingTextSpeed = New System.Windows.Forms.Label
        Me.nudScrollingTextSpeedDelay = New System.Windows.Forms.NumericUpDown
        Me.btnClearScrollText = New System.Windows.Forms.Button
        Me.btnHideScrollingText = New System.Windows.Forms.Button
        Me.txtScrollingText = New System.Windows.Forms.TextBox
        Me.lblScrollingText = New System.Windows.Forms.Label
        Me.btnScrollText = New System.Windows.Forms.Button
        Me.ofdPowerPointSlides = New System.Windows.Forms.OpenFileDialog
        Me.UcBall1 = New Cricket_Scoreboard_Pro.ucBall
        CType(Me.dgvTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudScrollingTextSpeedDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCreatedBy
        '
        Me.lblCreatedBy.AutoSize = True
        Me.lblCreatedBy.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreatedBy.ForeColor = System.Drawing.Color.Black
        Me.lblCreatedBy.Location = New System.Drawing.Point(330, 454)
        Me.lblCreatedBy.Name = "lblCreatedBy"
        Me.lblCreatedBy.Size = New System.Drawing.Size(293, 29)
        Me.lblCreatedBy.TabIndex = 30
        Me.lblCreatedBy.Text = "BelnoDex.com"
        '
        'MyHighlight
        '
        Me.MyHighlight.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MyHighlight.HideHighlight = False
        Me.MyHighlight.Location = New System.Drawing.Point(896, 488)
        Me.MyHighlight.Name = "MyHighlight"
        Me.MyHighlight.Size = New System.Drawing.Size(33, 30)
        Me.MyHighlight.TabIndex = 49
        Me.MyHighlight.TabStop = False
        Me.MyHighlight.Thickness = CType(0, Long)
        Me.MyHighlight.ThicknessProportion = 1.0!
        Me.MyHighlight.Visible = False
        '
        'btnNewGame
        '
        Me.btnNewGame.BackColor = System.Drawing.Color.Transparent
        Me.btnNewGame.Location = New System.Drawing.Point(206, 487)
        Me.btnNewGame.Name = "btnNewGame"
        Me.btnNewGame.Size = New System.Drawing.Size(91, 40)
        Me.btnNewGame.TabIndex = 56
        Me.btnNewGame.TabStop = False
        Me.btnNewGame.Text = "New Game"
        Me.btnNewGame.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Location = New System.Drawing.Point(303, 487)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(91, 40)
        Me.btnExit.TabIndex = 60
        Me.btnExit.TabStop = False
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnOptions
        '
        Me.btnOptions.BackColor = System.Drawing.Color.Transparent
        Me.btnOptions.Location = New System.Drawing.Point(109, 488)
        Me.btnOptions.Name = "btnOptions"
        Me.btnOptions.Size = New System.Drawing.Size(91, 40)
        Me.btnOptions.TabIndex = 61
        Me.btnOptions.TabStop = False
        Me.btnOptions.Text = "Options"
        Me.btnOptions.UseVisualStyleBackColor = True
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.Color.Transparent
        Me.btnHelp.Location = New System.Drawing.Point(12, 488)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(91, 40)
        Me.btnHelp.TabIndex = 62
        Me.btnHelp.TabStop = False
        Me.btnHelp.Text = "Help"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'dgvTrans
        '
        Me.dgvTrans.AllowUserToAddRows = False
        Me.dgvTrans.AllowUserToDeleteRows = False
        Me.dgvTrans.AllowUserToResizeColumns = False
        Me.dgvTrans.AllowUserToResizeRows = False
        Me.dgvTrans.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvTrans.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTrans.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Inning, Me.BattingTeam, Me.Over, Me.Ball, Me.Score, Me.Wickets, Me.Edit})
        Me.dgvTrans.Location = New System.Drawing.Point(12, 47)
        Me.dgvTrans.Name = "dgvTrans"
        Me.dgvTrans.RowHeadersVisible = False
        Me.dgvTrans.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvTrans.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTrans.Size = New System.Drawing.Size(355, 362)
        Me.dgvTrans.TabIndex = 63
        '
        'Inning
        '
        Me.Inning.DataPropertyName = "Inning"
        Me.Inning.FillWeight = 60.0!
        Me.Inning.HeaderText = "Inning"
        Me.Inning.Name = "Inning"
        Me.Inning.ReadOnly = True
        Me.Inning.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'BattingTeam
        '
        Me.BattingTeam.DataPropertyName = "BattingTeam"
        Me.BattingTeam.FillWeight = 125.0!
        Me.BattingTeam.HeaderText = "Batting Team"
        Me.BattingTeam.Name = "BattingTeam"
        Me.BattingTeam.ReadOnly = True
        Me.BattingTeam.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Over
        '
        Me.Over.DataPropertyName = "Over"
        Me.Over.FillWeight = 55.0!
        Me.Over.HeaderText = "Over"
        Me.Over.Name = "Over"
        Me.Over.ReadOnly = True
        Me.Over.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Over.Visible = False
        '
        'Ball
        '
        Me.Ball.DataPropertyName = "Ball"
        Me.Ball.FillWeight = 45.0!
        Me.Ball.HeaderText = "Ball"
        Me.Ball.Name = "Ball"
        Me.Ball.ReadOnly = True
        Me.Ball.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Ball.Visible = False
        '
        'Score
        '
        Me.Score.FillWeight = 55.0!
        Me.Score.HeaderText = "Score"
        Me.Score.Name = "Score"
        Me.Score.ReadOnly = True
        Me.Score.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Wickets
        '
        Me.Wickets.DataPropertyName = "Wickets"
        Me.Wickets.FillWeight = 70.0!
        Me.Wickets.HeaderText = "Wickets"
        Me.Wickets.Name = "Wickets"
        Me.Wickets.ReadOnly = True
        Me.Wickets.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Edit
        '
        Me.Edit.DataPropertyName = "Edit"
        Me.Edit.FillWeight = 45.0!
        Me.Edit.HeaderText = "Edit"
        Me.Edit.Name = "Edit"
        Me.Edit.ReadOnly = True
        Me.Edit.Text = "Edit"
        '
        'btnLogLunch
        '
        Me.btnLogLunch.BackColor = System.Drawing.Color.Transparent
        Me.btnLogLunch.Location = New System.Drawing.Point(139, 443)
        Me.btnLogLunch.Name = "btnLogLunch"
        Me.btnLogLunch.Size = New System.Drawing.Size(72, 29)
        Me.btnLogLunch.TabIndex = 64
        Me.btnLogLunch.TabStop = False
        Me.btnLogLunch.Text = "Lunch"
        Me.btnLogLunch.UseVisualStyleBackColor = True
        Me.btnLogLunch.Visible = False
        '
        'btnLogTea
        '
        Me.btnLogTea.BackColor = System.Drawing.Color.Transparent
        Me.btnLogTea.Location = New System.Drawing.Point(217, 443)
        Me.btnLogTea.Name = "btnLogTea"
        Me.btnLogTea.Size = New System.Drawing.Size(72, 29)
        Me.btnLogTea.TabIndex = 65
        Me.btnLogTea.TabStop = False
        Me.btnLogTea.Text = "Tea"
        Me.btnLogTea.UseVisualStyleBackColor = True
        Me.btnLogTea.Visible = False
        '
        'btnLogStump
        '
        Me.btnLogStump.BackColor = System.Drawing.Color.Transparent
        Me.btnLogStump.Location = New System.Drawing.Point(295, 443)
        Me.btnLogStump.Name = "btnLogStump"
        Me.btnLogStump.Size = New System.Drawing.Size(72, 29)
        Me.btnLogStump.TabIndex = 66
        Me.btnLogStump.TabStop = False
        Me.btnLogStump.Text = "Stumps"
        Me.btnLogStump.UseVisualStyleBackColor = True
        Me.btnLogStump.Visible = False
        '
        'lblEvents
        '
        Me.lblEvents.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvents.ForeColor = System.Drawing.Color.Black
        Me.lblEvents.Location = New System.Drawing.Point(12, 13)
        Me.lblEvents.Name = "lblEvents"
        Me.lblEvents.Size = New System.Drawing.Size(236, 29)
        Me.lblEvents.TabIndex = 67
        Me.lblEvents.Text = "Ball History"
        '
        'btnSetBowler
        '
        Me.btnSetBowler.BackColor = System.Drawing.Color.Transparent
        Me.btnSetBowler.Location = New System.Drawing.Point(646, 211)
        Me.btnSetBowler.Name = "btnSetBowler"
        Me.btnSetBowler.Size = New System.Drawing.Size(70, 41)
        Me.btnSetBowler.TabIndex = 68
        Me.btnSetBowler.TabStop = False
        Me.btnSetBowler.Text = "Choose Bowler"
        Me.btnSetBowler.UseVisualStyleBackColor = True
        '
        'lblBatsman
        '
        Me.lblBatsman.AutoSize = True
        Me.lblBatsman.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsman.Location = New System.Drawing.Point(387, 147)
        Me.lblBatsman.Name = "lblBatsman"
        Me.lblBatsman.Size = New System.Drawing.Size(59, 13)
        Me.lblBatsman.TabIndex = 70
        Me.lblBatsman.Text = "Batsman:"
        '
        'lblBowler
        '
        Me.lblBowler.AutoSize = True
        Me.lblBowler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBowler.Location = New System.Drawing.Point(387, 225)
        Me.lblBowler.Name = "lblBowler"
        Me.lblBowler.Size = New System.Drawing.Size(49, 13)
        Me.lblBowler.TabIndex = 71
        Me.lblBowler.Text = "Bowler:"
        '
        'txtBowlerCurrent
        '
        Me.txtBowlerCurrent.Enabled = False
        Me.txtBowlerCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBowlerCurrent.Location = New System.Drawing.Point(451, 222)
        Me.txtBowlerCurrent.Name = "txtBowlerCurrent"
        Me.txtBowlerCurrent.Size = New System.Drawing.Size(90, 20)
        Me.txtBowlerCurrent.TabIndex = 72
        Me.txtBowlerCurrent.Text = "Q. Smith"
        '
        'txtBatsmanFacing
        '
        Me.txtBatsmanFacing.Enabled = False
        Me.txtBatsmanFacing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBatsmanFacing.Location = New System.Drawing.Point(451, 144)
        Me.txtBatsmanFacing.Name = "txtBatsmanFacing"
        Me.txtBatsmanFacing.Size = New System.Drawing.Size(90, 20)
        Me.txtBatsmanFacing.TabIndex = 73
        Me.txtBatsmanFacing.Text = "J. Smith"
        '
        'lblPrevious
        '
        Me.lblPrevious.AutoSize = True
        Me.lblPrevious.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrevious.Location = New System.Drawing.Point(454, 126)
        Me.lblPrevious.Name = "lblPrevious"
        Me.lblPrevious.Size = New System.Drawing.Size(49, 13)
        Me.lblPrevious.TabIndex = 74
        Me.lblPrevious.Text = "Facing:"
        '
        'lblCurrent
        '
        Me.lblCurrent.AutoSize = True
        Me.lblCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrent.Location = New System.Drawing.Point(552, 126)
        Me.lblCurrent.Name = "lblCurrent"
        Me.lblCurrent.Size = New System.Drawing.Size(58, 13)
        Me.lblCurrent.TabIndex = 75
        Me.lblCurrent.Text = "Running:"
        '
        'txtBatsmanRunning
        '
        Me.txtBatsmanRunning.Enabled = False
        Me.txtBatsmanRunning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBatsmanRunning.Location = New System.Drawing.Point(549, 144)
        Me.txtBatsmanRunning.Name = "txtBatsmanRunning"
        Me.txtBatsmanRunning.Size = New System.Drawing.Size(90, 20)
        Me.txtBatsmanRunning.TabIndex = 77
        Me.txtBatsmanRunning.Text = "B. Smith"
        '
        'btnReorderBatsman
        '
        Me.btnReorderBatsman.BackColor = System.Drawing.Color.Transparent
        Me.btnReorderBatsman.Location = New System.Drawing.Point(870, 126)
        Me.btnReorderBatsman.Name = "btnReorderBatsman"
        Me.btnReorderBatsman.Size = New System.Drawing.Size(76, 41)
        Me.btnReorderBatsman.TabIndex = 78
        Me.btnReorderBatsman.TabStop = False
        Me.btnReorderBatsman.Text = "Reorder Batsman"
        Me.btnReorderBatsman.UseVisualStyleBackColor = True
        '
        'btnWicket
        '
        Me.btnWicket.BackColor = System.Drawing.Color.Transparent
        Me.btnWicket.Location = New System.Drawing.Point(722, 126)
        Me.btnWicket.Name = "btnWicket"
        Me.btnWicket.Size = New System.Drawing.Size(60, 41)
        Me.btnWicket.TabIndex = 80
        Me.btnWicket.TabStop = False
        Me.btnWicket.Text = "Wicket"
        Me.btnWicket.UseVisualStyleBackColor = True
        '
        'btnSwitchBattingTeam
        '
        Me.btnSwitchBattingTeam.BackColor = System.Drawing.Color.Transparent
        Me.btnSwitchBattingTeam.Location = New System.Drawing.Point(461, 13)
        Me.btnSwitchBattingTeam.Name = "btnSwitchBattingTeam"
        Me.btnSwitchBattingTeam.Size = New System.Drawing.Size(91, 36)
        Me.btnSwitchBattingTeam.TabIndex = 81
        Me.btnSwitchBattingTeam.TabStop = False
        Me.btnSwitchBattingTeam.Text = "Switch Batting Team"
        Me.btnSwitchBattingTeam.UseVisualStyleBackColor = True
        '
        'txtInning
        '
        Me.txtInning.Enabled = False
        Me.txtInning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInning.Location = New System.Drawing.Point(390, 79)
        Me.txtInning.Name = "txtInning"
        Me.txtInning.Size = New System.Drawing.Size(56, 20)
        Me.txtInning.TabIndex = 83
        Me.txtInning.Text = "1"
        Me.txtInning.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblInning
        '
        Me.lblInning.AutoSize = True
        Me.lblInning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInning.Location = New System.Drawing.Point(387, 63)
        Me.lblInning.Name = "lblInning"
        Me.lblInning.Size = New System.Drawing.Size(46, 13)
        Me.lblInning.TabIndex = 82
        Me.lblInning.Text = "Inning:"
        '
        'txtOver
        '
        Me.txtOver.Enabled = False
        Me.txtOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOver.Location = New System.Drawing.Point(575, 29)
        Me.txtOver.Name = "txtOver"
        Me.txtOver.Size = New System.Drawing.Size(56, 20)
        Me.txtOver.TabIndex = 85
        Me.txtOver.Text = "0"
        Me.txtOver.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtOver.Visible = False
        '
        'lblOver
        '
        Me.lblOver.AutoSize = True
        Me.lblOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOver.Location = New System.Drawing.Point(572, 13)
        Me.lblOver.Name = "lblOver"
        Me.lblOver.Size = New System.Drawing.Size(38, 13)
        Me.lblOver.TabIndex = 84
        Me.lblOver.Text = "Over:"
        Me.lblOver.Visible = False
        '
        'txtBall
        '
        Me.txtBall.Enabled = False
        Me.txtBall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBall.Location = New System.Drawing.Point(655, 29)
        Me.txtBall.Name = "txtBall"
        Me.txtBall.Size = New System.Drawing.Size(56, 20)
        Me.txtBall.TabIndex = 87
        Me.txtBall.Text = "1"
        Me.txtBall.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtBall.Visible = False
        '
        'lblBall
        '
        Me.lblBall.AutoSize = True
        Me.lblBall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBall.Location = New System.Drawing.Point(652, 13)
        Me.lblBall.Name = "lblBall"
        Me.lblBall.Size = New System.Drawing.Size(32, 13)
        Me.lblBall.TabIndex = 86
        Me.lblBall.Text = "Ball:"
        Me.lblBall.Visible = False
        '
        'btnNextInning
        '
        Me.btnNextInning.BackColor = System.Drawing.Color.Transparent
        Me.btnNextInning.Location = New System.Drawing.Point(390, 13)
        Me.btnNextInning.Name = "btnNextInning"
        Me.btnNextInning.Size = New System.Drawing.Size(65, 36)
        Me.btnNextInning.TabIndex = 88
        Me.btnNextInning.TabStop = False
        Me.btnNextInning.Text = "Next Inning"
        Me.btnNextInning.UseVisualStyleBackColor = True
        '
        'txtBattingTeam
        '
        Me.txtBattingTeam.Enabled = False
        Me.txtBattingTeam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBattingTeam.Location = New System.Drawing.Point(468, 79)
        Me.txtBattingTeam.Name = "txtBattingTeam"
        Me.txtBattingTeam.Size = New System.Drawing.Size(150, 20)
        Me.txtBattingTeam.TabIndex = 90
        Me.txtBattingTeam.Text = "Eastfield"
        '
        'lblBattingTeam
        '
        Me.lblBattingTeam.AutoSize = True
        Me.lblBattingTeam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBattingTeam.Location = New System.Drawing.Point(465, 63)
        Me.lblBattingTeam.Name = "lblBattingTeam"
        Me.lblBattingTeam.Size = New System.Drawing.Size(86, 13)
        Me.lblBattingTeam.TabIndex = 89
        Me.lblBattingTeam.Text = "Batting Team:"
        '
        'btnNextBall
        '
        Me.btnNextBall.BackColor = System.Drawing.Color.Transparent
        Me.btnNextBall.Location = New System.Drawing.Point(879, 277)
        Me.btnNextBall.Name = "btnNextBall"
        Me.btnNextBall.Size = New System.Drawing.Size(70, 59)
        Me.btnNextBall.TabIndex = 91
        Me.btnNextBall.TabStop = False
        Me.btnNextBall.Text = "Ball Completed"
        Me.btnNextBall.UseVisualStyleBackColor = True
        '
        'btnChooseBatsman
        '
        Me.btnChooseBatsman.BackColor = System.Drawing.Color.Transparent
        Me.btnChooseBatsman.Location = New System.Drawing.Point(788, 127)
        Me.btnChooseBatsman.Name = "btnChooseBatsman"
        Me.btnChooseBatsman.Size = New System.Drawing.Size(76, 41)
        Me.btnChooseBatsman.TabIndex = 93
        Me.btnChooseBatsman.TabStop = False
        Me.btnChooseBatsman.Text = "Choose Batsman"
        Me.btnChooseBatsman.UseVisualStyleBackColor = True
        '
        'lblLog
        '
        Me.lblLog.AutoSize = True
        Me.lblLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog.Location = New System.Drawing.Point(23, 451)
        Me.lblLog.Name = "lblLog"
        Me.lblLog.Size = New System.Drawing.Size(32, 13)
        Me.lblLog.TabIndex = 94
        Me.lblLog.Text = "Log:"
        Me.lblLog.Visible = False
        '
        'btnSwitchBatsman
        '
        Me.btnSwitchBatsman.BackColor = System.Drawing.Color.Transparent
        Me.btnSwitchBatsman.Location = New System.Drawing.Point(646, 127)
        Me.btnSwitchBatsman.Name = "btnSwitchBatsman"
        Me.btnSwitchBatsman.Size = New System.Drawing.Size(70, 41)
        Me.btnSwitchBatsman.TabIndex = 95
        Me.btnSwitchBatsman.TabStop = False
        Me.btnSwitchBatsman.Text = "Switch Batsman"
        Me.btnSwitchBatsman.UseVisualStyleBackColor = True
        '
        'lblCurrentBowler
        '
        Me.lblCurrentBowler.AutoSize = True
        Me.lblCurrentBowler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentBowler.Location = New System.Drawing.Point(453, 204)
        Me.lblCurrentBowler.Name = "lblCurrentBowler"
        Me.lblCurrentBowler.Size = New System.Drawing.Size(52, 13)
        Me.lblCurrentBowler.TabIndex = 96
        Me.lblCurrentBowler.Text = "Current:"
        '
        'lblScores
        '
        Me.lblScores.AutoSize = True
        Me.lblScores.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScores.Location = New System.Drawing.Point(689, 67)
        Me.lblScores.Name = "lblScores"
        Me.lblScores.Size = New System.Drawing.Size(50, 13)
        Me.lblScores.TabIndex = 97
        Me.lblScores.Text = "Scores:"
        '
        'txtTeamNameVisitor
        '
        Me.txtTeamNameVisitor.Enabled = False
        Me.txtTeamNameVisitor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTeamNameVisitor.Location = New System.Drawing.Point(745, 76)
        Me.txtTeamNameVisitor.Name = "txtTeamNameVisitor"
        Me.txtTeamNameVisitor.Size = New System.Drawing.Size(137, 20)
        Me.txtTeamNameVisitor.TabIndex = 98
        Me.txtTeamNameVisitor.Text = "Westbrook"
        '
        'txtTeamNameHome
        '
        Me.txtTeamNameHome.Enabled = False
        Me.txtTeamNameHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTeamNameHome.Location = New System.Drawing.Point(745, 50)
        Me.txtTeamNameHome.Name = "txtTeamNameHome"
        Me.txtTeamNameHome.Size = New System.Drawing.Size(137, 20)
        Me.txtTeamNameHome.TabIndex = 99
        Me.txtTeamNameHome.Text = "Eastfield"
        '
        'txtScoreHome
        '
        Me.txtScoreHome.Enabled = False
        Me.txtScoreHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScoreHome.Location = New System.Drawing.Point(888, 50)
        Me.txtScoreHome.Name = "txtScoreHome"
        Me.txtScoreHome.Size = New System.Drawing.Size(54, 20)
        Me.txtScoreHome.TabIndex = 100
        Me.txtScoreHome.Text = "999"
        Me.txtScoreHome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtScoreVisitor
        '
        Me.txtScoreVisitor.Enabled = False
        Me.txtScoreVisitor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScoreVisitor.Location = New System.Drawing.Point(888, 76)
        Me.txtScoreVisitor.Name = "txtScoreVisitor"
        Me.txtScoreVisitor.Size = New System.Drawing.Size(54, 20)
        Me.txtScoreVisitor.TabIndex = 101
        Me.txtScoreVisitor.Text = "999"
        Me.txtScoreVisitor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTeam
        '
        Me.lblTeam.AutoSize = True
        Me.lblTeam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeam.Location = New System.Drawing.Point(742, 32)
        Me.lblTeam.Name = "lblTeam"
        Me.lblTeam.Size = New System.Drawing.Size(42, 13)
        Me.lblTeam.TabIndex = 102
        Me.lblTeam.Text = "Team:"
        '
        'lblTeamScore
        '
        Me.lblTeamScore.AutoSize = True
        Me.lblTeamScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeamScore.Location = New System.Drawing.Point(885, 32)
        Me.lblTeamScore.Name = "lblTeamScore"
        Me.lblTeamScore.Size = New System.Drawing.Size(44, 13)
        Me.lblTeamScore.TabIndex = 103
        Me.lblTeamScore.Text = "Score:"
        '
        'txtTimeNow
        '
        Me.txtTimeNow.Enabled = False
        Me.txtTimeNow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeNow.Location = New System.Drawing.Point(99, 415)
        Me.txtTimeNow.Name = "txtTimeNow"
        Me.txtTimeNow.Size = New System.Drawing.Size(73, 20)
        Me.txtTimeNow.TabIndex = 105
        Me.txtTimeNow.Text = "7:15pm"
        '
        'lblTimeOfDay
        '
        Me.lblTimeOfDay.AutoSize = True
        Me.lblTimeOfDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeOfDay.Location = New System.Drawing.Point(14, 418)
        Me.lblTimeOfDay.Name = "lblTimeOfDay"
        Me.lblTimeOfDay.Size = New System.Drawing.Size(79, 13)
        Me.lblTimeOfDay.TabIndex = 104
        Me.lblTimeOfDay.Text = "Time of Day:"
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.Color.Transparent
        Me.btnStart.Location = New System.Drawing.Point(61, 443)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(72, 29)
        Me.btnStart.TabIndex = 106
        Me.btnStart.TabStop = False
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        Me.btnStart.Visible = False
        '
        'tmrReg
        '
        Me.tmrReg.Enabled = True
        Me.tmrReg.Interval = 240000
        '
        'tmrClock
        '
        Me.tmrClock.Enabled = True
        Me.tmrClock.Interval = 1000
        '
        'btnUndoLastEvent
        '
        Me.btnUndoLastEvent.BackColor = System.Drawing.Color.Transparent
        Me.btnUndoLastEvent.Enabled = False
        Me.btnUndoLastEvent.Location = New System.Drawing.Point(254, 13)
        Me.btnUndoLastEvent.Name = "btnUndoLastEvent"
        Me.btnUndoLastEvent.Size = New System.Drawing.Size(113, 28)
        Me.btnUndoLastEvent.TabIndex = 107
        Me.btnUndoLastEvent.TabStop = False
        Me.btnUndoLastEvent.Text = "Undo Last Ball"
        Me.btnUndoLastEvent.UseVisualStyleBackColor = True
        '
        'btnShowBatsmanScreen
        '
        Me.btnShowBatsmanScreen.BackColor = System.Drawing.Color.Transparent
        Me.btnShowBatsmanScreen.Location = New System.Drawing.Point(676, 487)
        Me.btnShowBatsmanScreen.Name = "btnShowBatsmanScreen"
        Me.btnShowBatsmanScreen.Size = New System.Drawing.Size(91, 40)
        Me.btnShowBatsmanScreen.TabIndex = 108
        Me.btnShowBatsmanScreen.TabStop = False
        Me.btnShowBatsmanScreen.Text = "Show Batsman Screen"
        Me.btnShowBatsmanScreen.UseVisualStyleBackColor = True
        '
        'btnShowBowlerScreen
        '
        Me.btnShowBowlerScreen.BackColor = System.Drawing.Color.Transparent
        Me.btnShowBowlerScreen.Location = New System.Drawing.Point(773, 487)
        Me.btnShowBowlerScreen.Name = "btnShowBowlerScreen"
        Me.btnShowBowlerScreen.Size = New System.Drawing.Size(91, 40)
        Me.btnShowBowlerScreen.TabIndex = 109
        Me.btnShowBowlerScreen.TabStop = False
        Me.btnShowBowlerScreen.Text = "Show Bowler Screen"
        Me.btnShowBowlerScreen.UseVisualStyleBackColor = True
        '
        'txtBowlerPrevious
        '
        Me.txtBowlerPrevious.Enabled = False
        Me.txtBowlerPrevious.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBowlerPrevious.Location = New System.Drawing.Point(549, 222)
        Me.txtBowlerPrevious.Name = "txtBowlerPrevious"
        Me.txtBowlerPrevious.Size = New System.Drawing.Size(90, 20)
        Me.txtBowlerPrevious.TabIndex = 110
        Me.txtBowlerPrevious.Text = "P. Smith"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(552, 204)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 111
        Me.Label1.Text = "Previous:"
        '
        'lblBatsmanFacingWicketed
        '
        Me.lblBatsmanFacingWicketed.AutoSize = True
        Me.lblBatsmanFacingWicketed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsmanFacingWicketed.ForeColor = System.Drawing.Color.Red
        Me.lblBatsmanFacingWicketed.Location = New System.Drawing.Point(454, 167)
        Me.lblBatsmanFacingWicketed.Name = "lblBatsmanFacingWicketed"
        Me.lblBatsmanFacingWicketed.Size = New System.Drawing.Size(61, 13)
        Me.lblBatsmanFacingWicketed.TabIndex = 112
        Me.lblBatsmanFacingWicketed.Text = "Wicketed"
        Me.lblBatsmanFacingWicketed.Visible = False
        '
        'lblBatsmanRunningWicketed
        '
        Me.lblBatsmanRunningWicketed.AutoSize = True
        Me.lblBatsmanRunningWicketed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsmanRunningWicketed.ForeColor = System.Drawing.Color.Red
        Me.lblBatsmanRunningWicketed.Location = New System.Drawing.Point(552, 167)
        Me.lblBatsmanRunningWicketed.Name = "lblBatsmanRunningWicketed"
        Me.lblBatsmanRunningWicketed.Size = New System.Drawing.Size(61, 13)
        Me.lblBatsmanRunningWicketed.TabIndex = 113
        Me.lblBatsmanRunningWicketed.Text = "Wicketed"
        Me.lblBatsmanRunningWicketed.Visible = False
        '
        'btnSwitchBowler
        '
        Me.btnSwitchBowler.BackColor = System.Drawing.Color.Transparent
        Me.btnSwitchBowler.Location = New System.Drawing.Point(722, 211)
        Me.btnSwitchBowler.Name = "btnSwitchBowler"
        Me.btnSwitchBowler.Size = New System.Drawing.Size(70, 41)
        Me.btnSwitchBowler.TabIndex = 114
        Me.btnSwitchBowler.TabStop = False
        Me.btnSwitchBowler.Text = "Switch Bowler"
        Me.btnSwitchBowler.UseVisualStyleBackColor = True
        '
        'btnSlideShowPathClear
        '
        Me.btnSlideShowPathClear.Location = New System.Drawing.Point(868, 447)
        Me.btnSlideShowPathClear.Name = "btnSlideShowPathClear"
        Me.btnSlideShowPathClear.Size = New System.Drawing.Size(66, 23)
        Me.btnSlideShowPathClear.TabIndex = 129
        Me.btnSlideShowPathClear.Text = "Clear"
        Me.btnSlideShowPathClear.UseVisualStyleBackColor = True
        '
        'lblPowerPointPath
        '
        Me.lblPowerPointPath.AutoSize = True
        Me.lblPowerPointPath.BackColor = System.Drawing.Color.Transparent
        Me.lblPowerPointPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPowerPointPath.Location = New System.Drawing.Point(703, 405)
        Me.lblPowerPointPath.Name = "lblPowerPointPath"
        Me.lblPowerPointPath.Size = New System.Drawing.Size(163, 13)
        Me.lblPowerPointPath.TabIndex = 128
        Me.lblPowerPointPath.Text = "PowerPoint slideshow path:"
        '
        'txtSlideShowPath
        '
        Me.txtSlideShowPath.Location = New System.Drawing.Point(703, 421)
        Me.txtSlideShowPath.Name = "txtSlideShowPath"
        Me.txtSlideShowPath.ReadOnly = True
        Me.txtSlideShowPath.Size = New System.Drawing.Size(231, 20)
        Me.txtSlideShowPath.TabIndex = 126
        '
        'btnSlideShowPath
        '
        Me.btnSlideShowPath.Location = New System.Drawing.Point(796, 447)
        Me.btnSlideShowPath.Name = "btnSlideShowPath"
        Me.btnSlideShowPath.Size = New System.Drawing.Size(66, 23)
        Me.btnSlideShowPath.TabIndex = 127
        Me.btnSlideShowPath.Text = "Change"
        Me.btnSlideShowPath.UseVisualStyleBackColor = True
        '
        'btnReloadSlideShow
        '
        Me.btnReloadSlideShow.BackColor = System.Drawing.Color.Transparent
        Me.btnReloadSlideShow.Location = New System.Drawing.Point(861, 356)
        Me.btnReloadSlideShow.Name = "btnReloadSlideShow"
        Me.btnReloadSlideShow.Size = New System.Drawing.Size(73, 40)
        Me.btnReloadSlideShow.TabIndex = 125
        Me.btnReloadSlideShow.TabStop = False
        Me.btnReloadSlideShow.Text = "Reload Slideshow"
        Me.btnReloadSlideShow.UseVisualStyleBackColor = True
        '
        'btnHideSlideShow
        '
        Me.btnHideSlideShow.BackColor = System.Drawing.Color.Transparent
        Me.btnHideSlideShow.Location = New System.Drawing.Point(782, 356)
        Me.btnHideSlideShow.Name = "btnHideSlideShow"
        Me.btnHideSlideShow.Size = New System.Drawing.Size(73, 40)
        Me.btnHideSlideShow.TabIndex = 124
        Me.btnHideSlideShow.TabStop = False
        Me.btnHideSlideShow.Text = "Hide Slideshow"
        Me.btnHideSlideShow.UseVisualStyleBackColor = True
        '
        'btnShowSlideShow
        '
        Me.btnShowSlideShow.BackColor = System.Drawing.Color.Transparent
        Me.btnShowSlideShow.Location = New System.Drawing.Point(703, 356)
        Me.btnShowSlideShow.Name = "btnShowSlideShow"
        Me.btnShowSlideShow.Size = New System.Drawing.Size(73, 40)
        Me.btnShowSlideShow.TabIndex = 123
        Me.btnShowSlideShow.TabStop = False
        Me.btnShowSlideShow.Text = "Show Slideshow"
        Me.btnShowSlideShow.UseVisualStyleBackColor = True
        '
        'lblScrollingTextSpeed
        '
        Me.lblScrollingTextSpeed.AutoSize = True
        Me.lblScrollingTextSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrollingTextSpeed.Location = New System.Drawing.Point(458, 415)
        Me.lblScrollingTextSpeed.Name = "lblScrollingTextSpeed"
        Me.lblScrollingTextSpeed.Size = New System.Drawing.Size(100, 13)
        Me.lblScrollingTextSpeed.TabIndex = 122
        Me.lblScrollingTextSpeed.Text = "Scrolling Speed:"
        '
        'nudScrollingTextSpeedDelay
        '
        Me.nudScrollingTextSpeedDelay.Location = New System.Drawing.Point(572, 412)
        Me.nudScrollingTextSpeedDelay.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.nudScrollingTextSpeedDelay.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudScrollingTextSpeedDelay.Name = "nudScrollingTextSpeedDelay"
        Me.nudScrollingTextSpeedDelay.Size = New System.Drawing.Size(54, 20)
        Me.nudScrollingTextSpeedDelay.TabIndex = 121
        Me.nudScrollingTextSpeedDelay.TabStop = False
        Me.nudScrollingTextSpeedDelay.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'btnClearScrollText
        '
        Me.btnClearScrollText.Location = New System.Drawing.Point(425, 382)
        Me.btnClearScrollText.Name = "btnClearScrollText"
        Me.btnClearScrollText.Size = New System.Drawing.Size(74, 23)
        Me.btnClearScrollText.TabIndex = 120
        Me.btnClearScrollText.TabStop = False
        Me.btnClearScrollText.Text = "Clear Text"
        Me.btnClearScrollText.UseVisualStyleBackColor = True
        '
        'btnHideScrollingText
        '
        Me.btnHideScrollingText.Location = New System.Drawing.Point(586, 382)
        Me.btnHideScrollingText.Name = "btnHideScrollingText"
        Me.btnHideScrollingText.Size = New System.Drawing.Size(44, 23)
        Me.btnHideScrollingText.TabIndex = 119
        Me.btnHideScrollingText.TabStop = False
        Me.btnHideScrollingText.Text = "Hide"
        Me.btnHideScrollingText.UseVisualStyleBackColor = True
        '
        'txtScrollingText
        '
        Me.txtScrollingText.Location = New System.Drawing.Point(503, 356)
        Me.txtScrollingText.Name = "txtScrollingText"
        Me.txtScrollingText.Size = New System.Drawing.Size(126, 20)
        Me.txtScrollingText.TabIndex = 118
        Me.txtScrollingText.TabStop = False
        '
        'lblScrollingText
        '
        Me.lblScrollingText.AutoSize = True
        Me.lblScrollingText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrollingText.Location = New System.Drawing.Point(403, 359)
        Me.lblScrollingText.Name = "lblScrollingText"
        Me.lblScrollingText.Size = New System.Drawing.Size(89, 13)
        Me.lblScrollingText.TabIndex = 117
        Me.lblScrollingText.Text = "Scrolling Text:"
        '
        'btnScrollText
        '
        Me.btnScrollText.Location = New System.Drawing.Point(503, 382)
        Me.btnScrollText.Name = "btnScrollText"
        Me.btnScrollText.Size = New System.Drawing.Size(80, 23)
        Me.btnScrollText.TabIndex = 116
        Me.btnScrollText.TabStop = False
        Me.btnScrollText.Text = "Scroll Once"
        Me.btnScrollText.UseVisualStyleBackColor = True
        '
        'ofdPowerPointSlides
        '
        Me.ofdPowerPointSlides.FileName = "OpenFileDialog1"
        Me.ofdPowerPointSlides.Filter = "All PowerPoint Presentations (*.pptx;*.ppt;*.pptm;*.ppsx;*.pps;*.ppsm;*.potx;*.po" & _
            "t;*.potm;*.odp)|*.PPTX;*.PPT;*.PPTM;*.PPSX;*.PPS;*.PPSM;*.POTX;*.POT;*.POTM;*.OD" & _
            "P"
        '
        'UcBall1
        '
        Me.UcBall1.Byes = CType(0, Long)
        Me.UcBall1.LegByes = CType(0, Long)
        Me.UcBall1.Location = New System.Drawing.Point(381, 277)
        Me.UcBall1.Name = "UcBall1"
        Me.UcBall1.NoBalls = CType(0, Long)
        Me.UcBall1.Score1s = CType(0, Long)
        Me.UcBall1.Score4s = CType(0, Long)
        Me.UcBall1.Score6s = CType(0, Long)
        Me.UcBall1.Size = New System.Drawing.Size(494, 59)
        Me.UcBall1.TabIndex = 92
        Me.UcBall1.Wides = CType(0, Long)
        '
        'frmController
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(952, 532)
        Me.Controls.Add(Me.btnSlideShowPathClear)
        Me.Controls.Add(Me.lblPowerPointPath)
        Me.Controls.Add(Me.txtSlideShowPath)
        Me.Controls.Add(Me.btnSlideShowPath)
        Me.Controls.Add(Me.btnReloadSlideShow)
        Me.Controls.Add(Me.btnHideSlideShow)
        Me.Controls.Add(Me.btnShowSlideShow)
        Me.Controls.Add(Me.lblScrollingTextSpeed)
        Me.Controls.Add(Me.nudScrollingTextSpeedDelay)
        Me.Controls.Add(Me.btnClearScrollText)
        Me.Controls.Add(Me.btnHideScrollingText)
        Me.Controls.Add(Me.txtScrollingText)
        Me.Controls.Add(Me.lblScrollingText)
        Me.Controls.Add(Me.btnScrollText)
        Me.Controls.Add(Me.btnSwitchBowler)
        Me.Controls.Add(Me.lblBatsmanRunningWicketed)
        Me.Controls.Add(Me.lblBatsmanFacingWicketed)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtBowlerPrevious)
        Me.Controls.Add(Me.btnShowBowlerScreen)
        Me.Controls.Add(Me.btnShowBatsmanScreen)
        Me.Controls.Add(Me.btnUndoLastEvent)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.txtTimeNow)
        Me.Controls.Add(Me.lblTimeOfDay)
        Me.Controls.Add(Me.lblTeamScore)
        Me.Controls.Add(Me.lblTeam)
        Me.Controls.Add(Me.txtScoreVisitor)
        Me.Controls.Add(Me.txtScoreHome)
        Me.Controls.Add(Me.txtTeamNameHome)
        Me.Controls.Add(Me.txtTeamNameVisitor)
        Me.Controls.Add(Me.lblScores)
        Me.Controls.Add(Me.lblCurrentBowler)
        Me.Controls.Add(Me.btnSwitchBatsman)
        Me.Controls.Add(Me.lblLog)
        Me.Controls.Add(Me.btnChooseBatsman)
        Me.Controls.Add(Me.UcBall1)
        Me.Controls.Add(Me.btnNextBall)
        Me.Controls.Add(Me.txtBattingTeam)
        Me.Controls.Add(Me.lblBattingTeam)
        Me.Controls.Add(Me.btnNextInning)
        Me.Controls.Add(Me.txtBall)
        Me.Controls.Add(Me.lblBall)
        Me.Controls.Add(Me.txtOver)
        Me.Controls.Add(Me.lblOver)
        Me.Controls.Add(Me.txtInning)
        Me.Controls.Add(Me.lblInning)
        Me.Controls.Add(Me.btnSwitchBattingTeam)
        Me.Controls.Add(Me.btnWicket)
        Me.Controls.Add(Me.btnReorderBatsman)
        Me.Controls.Add(Me.txtBatsmanRunning)
        Me.Controls.Add(Me.lblCurrent)
        Me.Controls.Add(Me.lblPrevious)
        Me.Controls.Add(Me.txtBatsmanFacing)
        Me.Controls.Add(Me.txtBowlerCurrent)
        Me.Controls.Add(Me.lblBowler)
        Me.Controls.Add(Me.lblBatsman)
        Me.Controls.Add(Me.btnSetBowler)
        Me.Controls.Add(Me.lblEvents)
        Me.Controls.Add(Me.btnLogStump)
        Me.Controls.Add(Me.btnLogTea)
        Me.Controls.Add(Me.btnLogLunch)
        Me.Controls.Add(Me.dgvTrans)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnOptions)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnNewGame)
        Me.Controls.Add(Me.MyHighlight)
        Me.Controls.Add(Me.lblCreatedBy)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmController"
        Me.Text = "Controller - Cricket Scoreboard Pro"
        CType(Me.dgvTrans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudScrollingTextSpeedDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCreatedBy As System.Windows.Forms.Label
    Friend WithEvents Highlight1 As MD.Common.Highlight
    Friend WithEvents MyHighlight As MD.Common.Highlight
    Friend WithEvents btnNewGame As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnOptions As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents dgvTrans As System.Windows.Forms.DataGridView
    Friend WithEvents btnLogLunch As System.Windows.Forms.Button
    Friend WithEvents btnLogTea As System.Windows.Forms.Button
    Friend WithEvents btnLogStump As System.Windows.Forms.Button
    Friend WithEvents lblEvents As System.Windows.Forms.Label
    Friend WithEvents btnSetBowler As System.Windows.Forms.Button
    Friend WithEvents lblBatsman As System.Windows.Forms.Label
    Friend WithEvents lblBowler As System.Windows.Forms.Label
    Friend WithEvents txtBowlerCurrent As System.Windows.Forms.TextBox
    Friend WithEvents txtBatsmanFacing As System.Windows.Forms.TextBox
    Friend WithEvents lblPrevious As System.Windows.Forms.Label
    Friend WithEvents lblCurrent As System.Windows.Forms.Label
    Friend WithEvents txtBatsmanRunning As System.Windows.Forms.TextBox
    Friend WithEvents btnReorderBatsman As System.Windows.Forms.Button
    Friend WithEvents btnWicket As System.Windows.Forms.Button
    Friend WithEvents btnSwitchBattingTeam As System.Windows.Forms.Button
    Friend WithEvents txtInning As System.Windows.Forms.TextBox
    Friend WithEvents lblInning As System.Windows.Forms.Label
    Friend WithEvents txtOver As System.Windows.Forms.TextBox
    Friend WithEvents lblOver As System.Windows.Forms.Label
    Friend WithEvents txtBall As System.Windows.Forms.TextBox
    Friend WithEvents lblBall As System.Windows.Forms.Label
    Friend WithEvents btnNextInning As System.Windows.Forms.Button
    Friend WithEvents txtBattingTeam As System.Windows.Forms.TextBox
    Friend WithEvents lblBattingTeam As System.Windows.Forms.Label
    Friend WithEvents btnNextBall As System.Windows.Forms.Button
    Friend WithEvents UcBall1 As ucBall
    Friend WithEvents btnChooseBatsman As System.Windows.Forms.Button
    Friend WithEvents lblLog As System.Windows.Forms.Label
    Friend WithEvents btnSwitchBatsman As System.Windows.Forms.Button
    Friend WithEvents lblCurrentBowler As System.Windows.Forms.Label
    Friend WithEvents lblScores As System.Windows.Forms.Label
    Friend WithEvents txtTeamNameVisitor As System.Windows.Forms.TextBox
    Friend WithEvents txtTeamNameHome As System.Windows.Forms.TextBox
    Friend WithEvents txtScoreHome As System.Windows.Forms.TextBox
    Friend WithEvents txtScoreVisitor As System.Windows.Forms.TextBox
    Friend WithEvents lblTeam As System.Windows.Forms.Label
    Friend WithEvents lblTeamScore As System.Windows.Forms.Label
    Friend WithEvents txtTimeNow As System.Windows.Forms.TextBox
    Friend WithEvents lblTimeOfDay As System.Windows.Forms.Label
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents tmrReg As System.Windows.Forms.Timer
    Friend WithEvents tmrClock As System.Windows.Forms.Timer
    Friend WithEvents btnUndoLastEvent As System.Windows.Forms.Button
    Friend WithEvents btnShowBatsmanScreen As System.Windows.Forms.Button
    Friend WithEvents btnShowBowlerScreen As System.Windows.Forms.Button
    Friend WithEvents txtBowlerPrevious As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblBatsmanFacingWicketed As System.Windows.Forms.Label
    Friend WithEvents lblBatsmanRunningWicketed As System.Windows.Forms.Label
    Friend WithEvents btnSwitchBowler As System.Windows.Forms.Button
    Friend WithEvents Inning As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BattingTeam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Over As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ball As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Score As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wickets As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Edit As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents btnSlideShowPathClear As System.Windows.Forms.Button
    Friend WithEvents lblPowerPointPath As System.Windows.Forms.Label
    Friend WithEvents txtSlideShowPath As System.Windows.Forms.TextBox
    Friend WithEvents btnSlideShowPath As System.Windows.Forms.Button
    Friend WithEvents btnReloadSlideShow As System.Windows.Forms.Button
    Friend WithEvents btnHideSlideShow As System.Windows.Forms.Button
    Friend WithEvents btnShowSlideShow As System.Windows.Forms.Button
    Friend WithEvents lblScrollingTextSpeed As System.Windows.Forms.Label
    Friend WithEvents nudScrollingTextSpeedDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnClearScrollText As System.Windows.Forms.Button
    Friend WithEvents btnHideScrollingText As System.Windows.Forms.Button
    Friend WithEvents txtScrollingText As System.Windows.Forms.TextBox
    Friend WithEvents lblScrollingText As System.Windows.Forms.Label
    Friend WithEvents btnScrollText As System.Windows.Forms.Button
    Friend WithEvents ofdPowerPointSlides As System.Windows.Forms.OpenFileDialog
End Class
