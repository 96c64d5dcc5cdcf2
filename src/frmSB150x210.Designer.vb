<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSB150x210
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSB150x210))
        Me.lblBatsmanWicketsToPoints = New System.Windows.Forms.Label()
        Me.psMain = New MD.Common.PanelStack()
        Me.pspBlank = New MD.Common.PanelStackPanel()
        Me.pspScores = New MD.Common.PanelStackPanel()
        Me.lblBatsmanTeamName = New MD.Common.CharacterLabel()
        Me.psScoresTop = New MD.Common.PanelStack()
        Me.pspScoresTopNormal = New MD.Common.PanelStackPanel()
        Me.lblTimeOfDay = New System.Windows.Forms.Label()
        Me.lblBatsmanOvers = New System.Windows.Forms.Label()
        Me.pspScoresTopScrollingText = New MD.Common.PanelStackPanel()
        Me.tsScrollingText = New MD.MessageDisplay.TextScroll()
        Me.lblBowlerPlayer2Name = New MD.Common.CharacterLabel()
        Me.lblBowlerPlayer1Name = New MD.Common.CharacterLabel()
        Me.lblBowlerPlayer2WicketsToPoints = New System.Windows.Forms.Label()
        Me.lblBowlerPlayer1WicketsToPoints = New System.Windows.Forms.Label()
        Me.lblBowlingTeamEntireScore = New System.Windows.Forms.Label()
        Me.lblBowlerTeamName = New MD.Common.CharacterLabel()
        Me.lblBatsmanPlayer2Score = New System.Windows.Forms.Label()
        Me.lblBatsmanPlayer1Score = New System.Windows.Forms.Label()
        Me.lblBatsmanPlayer2Name = New MD.Common.CharacterLabel()
        Me.lblBatsmanPlayer1Name = New MD.Common.CharacterLabel()
        Me.pspSlideShow = New MD.Common.PanelStackPanel()
        Me.ppsSlideShow = New MD.Common.PowerPointShow()
        Me.psMain.SuspendLayout()
        Me.pspScores.SuspendLayout()
        Me.psScoresTop.SuspendLayout()
        Me.pspScoresTopNormal.SuspendLayout()
        Me.pspScoresTopScrollingText.SuspendLayout()
        Me.pspSlideShow.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblBatsmanWicketsToPoints
        '
        Me.lblBatsmanWicketsToPoints.BackColor = System.Drawing.Color.Transparent
        Me.lblBatsmanWicketsToPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsmanWicketsToPoints.ForeColor = System.Drawing.Color.White
        Me.lblBatsmanWicketsToPoints.Location = New System.Drawing.Point(87, 32)
        Me.lblBatsmanWicketsToPoints.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBatsmanWicketsToPoints.Name = "lblBatsmanWicketsToPoints"
        Me.lblBatsmanWicketsToPoints.Size = New System.Drawing.Size(73, 32)
        Me.lblBatsmanWicketsToPoints.TabIndex = 37
        Me.lblBatsmanWicketsToPoints.Text = "9/999"
        Me.lblBatsmanWicketsToPoints.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBatsmanWicketsToPoints.UseMnemonic = False
        '
        'psMain
        '
        Me.psMain.BackColor = System.Drawing.Color.Transparent
        Me.psMain.Controls.Add(Me.pspBlank)
        Me.psMain.Controls.Add(Me.pspScores)
        Me.psMain.Controls.Add(Me.pspSlideShow)
        Me.psMain.CurrentPanel = Me.pspScores
        Me.psMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.psMain.Location = New System.Drawing.Point(0, 0)
        Me.psMain.Name = "psMain"
        Me.psMain.Panels = New MD.Common.PanelStackPanel() {Me.pspBlank, Me.pspScores, Me.pspSlideShow}
        Me.psMain.Size = New System.Drawing.Size(160, 224)
        Me.psMain.TabIndex = 16
        '
        'pspBlank
        '
        Me.pspBlank.BackColor = System.Drawing.Color.Orange
        Me.pspBlank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspBlank.DoubleBuffered = False
        Me.pspBlank.Location = New System.Drawing.Point(0, 0)
        Me.pspBlank.Name = "pspBlank"
        Me.pspBlank.Size = New System.Drawing.Size(160, 224)
        Me.pspBlank.TabIndex = 0
        '
        'pspScores
        '
        Me.pspScores.BackColor = System.Drawing.Color.Black
        Me.pspScores.Controls.Add(Me.lblBatsmanTeamName)
        Me.pspScores.Controls.Add(Me.psScoresTop)
        Me.pspScores.Controls.Add(Me.lblBowlerPlayer2Name)
        Me.pspScores.Controls.Add(Me.lblBowlerPlayer1Name)
        Me.pspScores.Controls.Add(Me.lblBowlerPlayer2WicketsToPoints)
        Me.pspScores.Controls.Add(Me.lblBowlerPlayer1WicketsToPoints)
        Me.pspScores.Controls.Add(Me.lblBowlingTeamEntireScore)
        Me.pspScores.Controls.Add(Me.lblBowlerTeamName)
        Me.pspScores.Controls.Add(Me.lblBatsmanPlayer2Score)
        Me.pspScores.Controls.Add(Me.lblBatsmanPlayer1Score)
        Me.pspScores.Controls.Add(Me.lblBatsmanWicketsToPoints)
        Me.pspScores.Controls.Add(Me.lblBatsmanPlayer2Name)
        Me.pspScores.Controls.Add(Me.lblBatsmanPlayer1Name)
        Me.pspScores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspScores.DoubleBuffered = False
        Me.pspScores.Location = New System.Drawing.Point(0, 0)
        Me.pspScores.Name = "pspScores"
        Me.pspScores.Size = New System.Drawing.Size(160, 224)
        Me.pspScores.TabIndex = 0
        '
        'lblBatsmanTeamName
        '
        Me.lblBatsmanTeamName.BackColor = System.Drawing.Color.Transparent
        Me.lblBatsmanTeamName.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsmanTeamName.ForeColor = System.Drawing.Color.White
        Me.lblBatsmanTeamName.Location = New System.Drawing.Point(0, 32)
        Me.lblBatsmanTeamName.Name = "lblBatsmanTeamName"
        Me.lblBatsmanTeamName.Size = New System.Drawing.Size(90, 32)
        Me.lblBatsmanTeamName.TabIndex = 43
        Me.lblBatsmanTeamName.Text = "E'vale"
        Me.lblBatsmanTeamName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBatsmanTeamName.TextFull = "E'vale"
        Me.lblBatsmanTeamName.UseMnemonic = False
        '
        'psScoresTop
        '
        Me.psScoresTop.BackColor = System.Drawing.Color.Transparent
        Me.psScoresTop.Controls.Add(Me.pspScoresTopNormal)
        Me.psScoresTop.Controls.Add(Me.pspScoresTopScrollingText)
        Me.psScoresTop.CurrentPanel = Me.pspScoresTopNormal
        Me.psScoresTop.Location = New System.Drawing.Point(0, 0)
        Me.psScoresTop.Name = "psScoresTop"
        Me.psScoresTop.Panels = New MD.Common.PanelStackPanel() {Me.pspScoresTopNormal, Me.pspScoresTopScrollingText}
        Me.psScoresTop.Size = New System.Drawing.Size(160, 32)
        Me.psScoresTop.TabIndex = 67
        '
        'pspScoresTopNormal
        '
        Me.pspScoresTopNormal.BackColor = System.Drawing.Color.Transparent
        Me.pspScoresTopNormal.Controls.Add(Me.lblTimeOfDay)
        Me.pspScoresTopNormal.Controls.Add(Me.lblBatsmanOvers)
        Me.pspScoresTopNormal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspScoresTopNormal.DoubleBuffered = False
        Me.pspScoresTopNormal.Location = New System.Drawing.Point(0, 0)
        Me.pspScoresTopNormal.Name = "pspScoresTopNormal"
        Me.pspScoresTopNormal.Size = New System.Drawing.Size(160, 32)
        Me.pspScoresTopNormal.TabIndex = 0
        '
        'lblTimeOfDay
        '
        Me.lblTimeOfDay.BackColor = System.Drawing.Color.Transparent
        Me.lblTimeOfDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeOfDay.ForeColor = System.Drawing.Color.White
        Me.lblTimeOfDay.Location = New System.Drawing.Point(0, 0)
        Me.lblTimeOfDay.Name = "lblTimeOfDay"
        Me.lblTimeOfDay.Size = New System.Drawing.Size(75, 32)
        Me.lblTimeOfDay.TabIndex = 59
        Me.lblTimeOfDay.Text = "23:59"
        Me.lblTimeOfDay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTimeOfDay.UseMnemonic = False
        '
        'lblBatsmanOvers
        '
        Me.lblBatsmanOvers.BackColor = System.Drawing.Color.Transparent
        Me.lblBatsmanOvers.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsmanOvers.ForeColor = System.Drawing.Color.White
        Me.lblBatsmanOvers.Location = New System.Drawing.Point(70, 0)
        Me.lblBatsmanOvers.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBatsmanOvers.Name = "lblBatsmanOvers"
        Me.lblBatsmanOvers.Size = New System.Drawing.Size(90, 32)
        Me.lblBatsmanOvers.TabIndex = 40
        Me.lblBatsmanOvers.Text = "ov  999"
        Me.lblBatsmanOvers.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBatsmanOvers.UseMnemonic = False
        '
        'pspScoresTopScrollingText
        '
        Me.pspScoresTopScrollingText.BackColor = System.Drawing.Color.Transparent
        Me.pspScoresTopScrollingText.Controls.Add(Me.tsScrollingText)
        Me.pspScoresTopScrollingText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspScoresTopScrollingText.DoubleBuffered = False
        Me.pspScoresTopScrollingText.Location = New System.Drawing.Point(0, 0)
        Me.pspScoresTopScrollingText.Name = "pspScoresTopScrollingText"
        Me.pspScoresTopScrollingText.Size = New System.Drawing.Size(160, 32)
        Me.pspScoresTopScrollingText.TabIndex = 1
        '
        'tsScrollingText
        '
        Me.tsScrollingText.AccessibleDescription = ""
        Me.tsScrollingText.BackColor = System.Drawing.Color.Black
        Me.tsScrollingText.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsScrollingText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tsScrollingText.Location = New System.Drawing.Point(0, 0)
        Me.tsScrollingText.Margin = New System.Windows.Forms.Padding(4)
        Me.tsScrollingText.MessageSpacing = CType(2, Long)
        Me.tsScrollingText.Name = "tsScrollingText"
        Me.tsScrollingText.Running = True
        Me.tsScrollingText.ScrollDirection = MD.MessageDisplay.TextScroll.ScrollDirectionEnum.Left
        Me.tsScrollingText.Size = New System.Drawing.Size(160, 32)
        Me.tsScrollingText.SpeedDelay = CType(85, Long)
        Me.tsScrollingText.SpeedDistance = CType(1, Long)
        Me.tsScrollingText.TabIndex = 21
        '
        'lblBowlerPlayer2Name
        '
        Me.lblBowlerPlayer2Name.BackColor = System.Drawing.Color.Transparent
        Me.lblBowlerPlayer2Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBowlerPlayer2Name.ForeColor = System.Drawing.Color.White
        Me.lblBowlerPlayer2Name.Location = New System.Drawing.Point(0, 192)
        Me.lblBowlerPlayer2Name.Name = "lblBowlerPlayer2Name"
        Me.lblBowlerPlayer2Name.Size = New System.Drawing.Size(100, 32)
        Me.lblBowlerPlayer2Name.TabIndex = 50
        Me.lblBowlerPlayer2Name.Text = "P.Brown"
        Me.lblBowlerPlayer2Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBowlerPlayer2Name.TextFull = "P.Brown is:"
        Me.lblBowlerPlayer2Name.UseMnemonic = False
        '
        'lblBowlerPlayer1Name
        '
        Me.lblBowlerPlayer1Name.BackColor = System.Drawing.Color.Transparent
        Me.lblBowlerPlayer1Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBowlerPlayer1Name.ForeColor = System.Drawing.Color.Yellow
        Me.lblBowlerPlayer1Name.Location = New System.Drawing.Point(0, 160)
        Me.lblBowlerPlayer1Name.Name = "lblBowlerPlayer1Name"
        Me.lblBowlerPlayer1Name.Size = New System.Drawing.Size(100, 32)
        Me.lblBowlerPlayer1Name.TabIndex = 49
        Me.lblBowlerPlayer1Name.Text = "Alan T"
        Me.lblBowlerPlayer1Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBowlerPlayer1Name.TextFull = "Alan Tod"
        Me.lblBowlerPlayer1Name.UseMnemonic = False
        '
        'lblBowlerPlayer2WicketsToPoints
        '
        Me.lblBowlerPlayer2WicketsToPoints.BackColor = System.Drawing.Color.Transparent
        Me.lblBowlerPlayer2WicketsToPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBowlerPlayer2WicketsToPoints.ForeColor = System.Drawing.Color.White
        Me.lblBowlerPlayer2WicketsToPoints.Location = New System.Drawing.Point(100, 192)
        Me.lblBowlerPlayer2WicketsToPoints.Name = "lblBowlerPlayer2WicketsToPoints"
        Me.lblBowlerPlayer2WicketsToPoints.Size = New System.Drawing.Size(60, 32)
        Me.lblBowlerPlayer2WicketsToPoints.TabIndex = 64
        Me.lblBowlerPlayer2WicketsToPoints.Text = "9/99"
        Me.lblBowlerPlayer2WicketsToPoints.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBowlerPlayer2WicketsToPoints.UseMnemonic = False
        '
        'lblBowlerPlayer1WicketsToPoints
        '
        Me.lblBowlerPlayer1WicketsToPoints.BackColor = System.Drawing.Color.Transparent
        Me.lblBowlerPlayer1WicketsToPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBowlerPlayer1WicketsToPoints.ForeColor = System.Drawing.Color.Yellow
        Me.lblBowlerPlayer1WicketsToPoints.Location = New System.Drawing.Point(100, 160)
        Me.lblBowlerPlayer1WicketsToPoints.Name = "lblBowlerPlayer1WicketsToPoints"
        Me.lblBowlerPlayer1WicketsToPoints.Size = New System.Drawing.Size(60, 32)
        Me.lblBowlerPlayer1WicketsToPoints.TabIndex = 63
        Me.lblBowlerPlayer1WicketsToPoints.Text = "9/99"
        Me.lblBowlerPlayer1WicketsToPoints.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBowlerPlayer1WicketsToPoints.UseMnemonic = False
        '
        'lblBowlingTeamEntireScore
        '
        Me.lblBowlingTeamEntireScore.BackColor = System.Drawing.Color.Transparent
        Me.lblBowlingTeamEntireScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBowlingTeamEntireScore.ForeColor = System.Drawing.Color.White
        Me.lblBowlingTeamEntireScore.Location = New System.Drawing.Point(105, 128)
        Me.lblBowlingTeamEntireScore.Name = "lblBowlingTeamEntireScore"
        Me.lblBowlingTeamEntireScore.Size = New System.Drawing.Size(55, 32)
        Me.lblBowlingTeamEntireScore.TabIndex = 50
        Me.lblBowlingTeamEntireScore.Text = "999"
        Me.lblBowlingTeamEntireScore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBowlingTeamEntireScore.UseMnemonic = False
        '
        'lblBowlerTeamName
        '
        Me.lblBowlerTeamName.BackColor = System.Drawing.Color.Transparent
        Me.lblBowlerTeamName.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBowlerTeamName.ForeColor = System.Drawing.Color.White
        Me.lblBowlerTeamName.Location = New System.Drawing.Point(0, 128)
        Me.lblBowlerTeamName.Name = "lblBowlerTeamName"
        Me.lblBowlerTeamName.Size = New System.Drawing.Size(105, 32)
        Me.lblBowlerTeamName.TabIndex = 54
        Me.lblBowlerTeamName.Text = "Dale"
        Me.lblBowlerTeamName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBowlerTeamName.TextFull = "Dale"
        Me.lblBowlerTeamName.UseMnemonic = False
        '
        'lblBatsmanPlayer2Score
        '
        Me.lblBatsmanPlayer2Score.BackColor = System.Drawing.Color.Transparent
        Me.lblBatsmanPlayer2Score.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsmanPlayer2Score.ForeColor = System.Drawing.Color.White
        Me.lblBatsmanPlayer2Score.Location = New System.Drawing.Point(105, 96)
        Me.lblBatsmanPlayer2Score.Name = "lblBatsmanPlayer2Score"
        Me.lblBatsmanPlayer2Score.Size = New System.Drawing.Size(55, 32)
        Me.lblBatsmanPlayer2Score.TabIndex = 42
        Me.lblBatsmanPlayer2Score.Text = "199"
        Me.lblBatsmanPlayer2Score.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBatsmanPlayer2Score.UseMnemonic = False
        '
        'lblBatsmanPlayer1Score
        '
        Me.lblBatsmanPlayer1Score.BackColor = System.Drawing.Color.Transparent
        Me.lblBatsmanPlayer1Score.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsmanPlayer1Score.ForeColor = System.Drawing.Color.Yellow
        Me.lblBatsmanPlayer1Score.Location = New System.Drawing.Point(105, 64)
        Me.lblBatsmanPlayer1Score.Name = "lblBatsmanPlayer1Score"
        Me.lblBatsmanPlayer1Score.Size = New System.Drawing.Size(55, 32)
        Me.lblBatsmanPlayer1Score.TabIndex = 41
        Me.lblBatsmanPlayer1Score.Text = "199"
        Me.lblBatsmanPlayer1Score.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBatsmanPlayer1Score.UseMnemonic = False
        '
        'lblBatsmanPlayer2Name
        '
        Me.lblBatsmanPlayer2Name.BackColor = System.Drawing.Color.Transparent
        Me.lblBatsmanPlayer2Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsmanPlayer2Name.ForeColor = System.Drawing.Color.White
        Me.lblBatsmanPlayer2Name.Location = New System.Drawing.Point(0, 96)
        Me.lblBatsmanPlayer2Name.Name = "lblBatsmanPlayer2Name"
        Me.lblBatsmanPlayer2Name.Size = New System.Drawing.Size(105, 32)
        Me.lblBatsmanPlayer2Name.TabIndex = 39
        Me.lblBatsmanPlayer2Name.Text = "M.Reed "
        Me.lblBatsmanPlayer2Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBatsmanPlayer2Name.TextFull = "M.Reed 1st:"
        Me.lblBatsmanPlayer2Name.UseMnemonic = False
        '
        'lblBatsmanPlayer1Name
        '
        Me.lblBatsmanPlayer1Name.BackColor = System.Drawing.Color.Transparent
        Me.lblBatsmanPlayer1Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsmanPlayer1Name.ForeColor = System.Drawing.Color.Yellow
        Me.lblBatsmanPlayer1Name.Location = New System.Drawing.Point(0, 64)
        Me.lblBatsmanPlayer1Name.Name = "lblBatsmanPlayer1Name"
        Me.lblBatsmanPlayer1Name.Size = New System.Drawing.Size(105, 32)
        Me.lblBatsmanPlayer1Name.TabIndex = 38
        Me.lblBatsmanPlayer1Name.Text = "D.Reed "
        Me.lblBatsmanPlayer1Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBatsmanPlayer1Name.TextFull = "D.Reed AB CD EFG HIJ KL:"
        Me.lblBatsmanPlayer1Name.UseMnemonic = False
        '
        'pspSlideShow
        '
        Me.pspSlideShow.BackColor = System.Drawing.Color.Transparent
        Me.pspSlideShow.Controls.Add(Me.ppsSlideShow)
        Me.pspSlideShow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspSlideShow.DoubleBuffered = False
        Me.pspSlideShow.Location = New System.Drawing.Point(0, 0)
        Me.pspSlideShow.Name = "pspSlideShow"
        Me.pspSlideShow.Size = New System.Drawing.Size(160, 224)
        Me.pspSlideShow.TabIndex = 1
        '
        'ppsSlideShow
        '
        Me.ppsSlideShow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ppsSlideShow.Location = New System.Drawing.Point(0, 0)
        Me.ppsSlideShow.Name = "ppsSlideShow"
        Me.ppsSlideShow.Running = False
        Me.ppsSlideShow.Size = New System.Drawing.Size(160, 224)
        Me.ppsSlideShow.TabIndex = 22
        '
        'frmSB150x210
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(160, 224)
        Me.Controls.Add(Me.psMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmSB150x210"
        Me.Text = "Small Output - Cricket Scoreboard Pro"
        Me.psMain.ResumeLayout(False)
        Me.pspScores.ResumeLayout(False)
        Me.psScoresTop.ResumeLayout(False)
        Me.pspScoresTopNormal.ResumeLayout(False)
        Me.pspScoresTopScrollingText.ResumeLayout(False)
        Me.pspSlideShow.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblBatsmanWicketsToPoints As System.Windows.Forms.Label
    Friend WithEvents psMain As MD.Common.PanelStack
    Friend WithEvents pspScores As MD.Common.PanelStackPanel
    Friend WithEvents lblBatsmanPlayer1Name As MD.Common.CharacterLabel
    Friend WithEvents lblBatsmanPlayer2Name As MD.Common.CharacterLabel
    Friend WithEvents lblBatsmanOvers As System.Windows.Forms.Label
    Friend WithEvents lblBatsmanTeamName As MD.Common.CharacterLabel
    Friend WithEvents lblBatsmanPlayer2Score As System.Windows.Forms.Label
    Friend WithEvents lblBatsmanPlayer1Score As System.Windows.Forms.Label
    Friend WithEvents lblBowlerTeamName As MD.Common.CharacterLabel
    Friend WithEvents lblBowlerPlayer2Name As MD.Common.CharacterLabel
    Friend WithEvents lblBowlerPlayer1Name As MD.Common.CharacterLabel
    Friend WithEvents lblBowlingTeamEntireScore As System.Windows.Forms.Label
    Friend WithEvents pspBlank As MD.Common.PanelStackPanel
    Friend WithEvents lblTimeOfDay As System.Windows.Forms.Label
    Friend WithEvents lblBowlerPlayer2WicketsToPoints As System.Windows.Forms.Label
    Friend WithEvents lblBowlerPlayer1WicketsToPoints As System.Windows.Forms.Label
    Friend WithEvents psScoresTop As MD.Common.PanelStack
    Friend WithEvents pspScoresTopNormal As MD.Common.PanelStackPanel
    Friend WithEvents pspScoresTopScrollingText As MD.Common.PanelStackPanel
    Friend WithEvents tsScrollingText As MD.MessageDisplay.TextScroll
    Friend WithEvents pspSlideShow As MD.Common.PanelStackPanel
    Friend WithEvents ppsSlideShow As MD.Common.PowerPointShow
End Class
