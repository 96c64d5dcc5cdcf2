<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSB128x64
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSB128x64))
        Me.lblBatsmanWicketsToPoints = New System.Windows.Forms.Label
        Me.lblBatsmanPeriod = New System.Windows.Forms.Label
        Me.lblScrollScore = New System.Windows.Forms.Label
        Me.PanelStack1 = New MD.Common.PanelStack
        Me.pspBlank = New MD.Common.PanelStackPanel
        Me.pspBatsman = New MD.Common.PanelStackPanel
        Me.lblBatsmanPlayer2Score = New System.Windows.Forms.Label
        Me.lblBatsmanPlayer1Score = New System.Windows.Forms.Label
        Me.lblBatsmanBowlingTeamEntireScore = New System.Windows.Forms.Label
        Me.lblBatsmanPlayer2BallsFaced = New System.Windows.Forms.Label
        Me.lblBatsmanPlayer1BallsFaced = New System.Windows.Forms.Label
        Me.lblBatsman2Slash = New System.Windows.Forms.Label
        Me.lblBatsman1Slash = New System.Windows.Forms.Label
        Me.lblBF = New System.Windows.Forms.Label
        Me.lblBatsmanTeamName = New MD.Common.CharacterLabel
        Me.lblBatsmanOvers = New System.Windows.Forms.Label
        Me.lblBatsmanPlayer2Name = New MD.Common.CharacterLabel
        Me.lblBatsmanPlayer1Name = New MD.Common.CharacterLabel
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.ovlBatsmanPlayer2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.ovlBatsmanPlayer1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.pspBowler = New MD.Common.PanelStackPanel
        Me.lblBowlerBowlingTeamEntireScore = New System.Windows.Forms.Label
        Me.lblBowlerPlayer2Overs = New System.Windows.Forms.Label
        Me.lblBowlerPlayer1Overs = New System.Windows.Forms.Label
        Me.lblBowlerTeamName = New MD.Common.CharacterLabel
        Me.lblBowlerPlayer2WicketsToPoints = New System.Windows.Forms.Label
        Me.lblBowlerPlayer1WicketsToPoints = New System.Windows.Forms.Label
        Me.lblBowlerOvers = New System.Windows.Forms.Label
        Me.lblBowlerPlayer2Name = New MD.Common.CharacterLabel
        Me.lblBowlerPlayer1Name = New MD.Common.CharacterLabel
        Me.lblBowlerPeriod = New System.Windows.Forms.Label
        Me.lblBowlerWicketsToPoints = New System.Windows.Forms.Label
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.ovlBowlerPlayer2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.ovlBowlerPlayer1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.pspRoster = New MD.Common.PanelStackPanel
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblRosterTeamName = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblRosterOvers = New System.Windows.Forms.Label
        Me.lblRosterWicketsToPoints = New System.Windows.Forms.Label
        Me.pspWicketFalls = New MD.Common.PanelStackPanel
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.pspRunRate = New MD.Common.PanelStackPanel
        Me.lblRunRateTarget = New System.Windows.Forms.Label
        Me.lblRunRateRequired = New System.Windows.Forms.Label
        Me.lblRunRate = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.lblRunRateOvers = New System.Windows.Forms.Label
        Me.lblRunRateWicketsToPoints = New System.Windows.Forms.Label
        Me.pspScrollingText = New MD.Common.PanelStackPanel
        Me.ScrollText = New MD.MessageDisplay.TextScroll
        Me.pspBowlerSmaller = New MD.Common.PanelStackPanel
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.tsScrollingText = New MD.MessageDisplay.TextScroll
        Me.pspSlideShow = New MD.Common.PanelStackPanel
        Me.ppsSlideShow = New MD.Common.PowerPointShow
        Me.PanelStack1.SuspendLayout()
        Me.pspBatsman.SuspendLayout()
        Me.pspBowler.SuspendLayout()
        Me.pspRoster.SuspendLayout()
        Me.pspWicketFalls.SuspendLayout()
        Me.pspRunRate.SuspendLayout()
        Me.pspScrollingText.SuspendLayout()
        Me.pspBowlerSmaller.SuspendLayout()
        Me.pspSlideShow.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblBatsmanWicketsToPoints
        '
        Me.lblBatsmanWicketsToPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsmanWicketsToPoints.ForeColor = System.Drawing.Color.White
        Me.lblBatsmanWicketsToPoints.Location = New System.Drawing.Point(1, 90)
        Me.lblBatsmanWicketsToPoints.Name = "lblBatsmanWicketsToPoints"
        Me.lblBatsmanWicketsToPoints.Size = New System.Drawing.Size(85, 30)
        Me.lblBatsmanWicketsToPoints.TabIndex = 37
        Me.lblBatsmanWicketsToPoints.Text = "11/999"
        Me.lblBatsmanWicketsToPoints.UseMnemonic = False
        '
        'lblBatsmanPeriod
        '
        Me.lblBatsmanPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBatsmanPeriod.ForeColor = System.Drawing.Color.White
        Me.lblBatsmanPeriod.Location = New System.Drawing.Point(3, 1)
        Me.lblBatsmanPeriod.Name = "lblBatsmanPeriod"
        Me.lblBatsmanPeriod.Size = New System.Drawing.Size(52, 29)
        Me.lblBatsmanPeriod.TabIndex = 36
        Me.lblBatsmanPeriod.Text = "1ST"
        Me.lblBatsmanPeriod.UseMnemonic = False
        '
        'lblScrollScore
        '
        Me.lblScrollScore.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblScrollScore.ForeColor = System.Drawing.Color.White
        Me.lblScrollScore.Location = New System.Drawing.Point(2, 40)
        Me.lblScrollScore.Name = "lblScrollScore"
        Me.lblScrollScore.Size = New System.Drawing.Size(125, 17)
        Me.lblScrollScore.TabIndex = 15
        Me.lblScrollScore.Text = "H: 000    V: 000"
        Me.lblScrollScore.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PanelStack1
        '
        Me.PanelStack1.Controls.Add(Me.pspBlank)
        Me.PanelStack1.Controls.Add(Me.pspBatsman)
        Me.PanelStack1.Controls.Add(Me.pspBowler)
        Me.PanelStack1.Controls.Add(Me.pspRoster)
        Me.PanelStack1.Controls.Add(Me.pspWicketFalls)
        Me.PanelStack1.Controls.Add(Me.pspRunRate)
        Me.PanelStack1.Controls.Add(Me.pspScrollingText)
        Me.PanelStack1.Controls.Add(Me.pspBowlerSmaller)
        Me.PanelStack1.Controls.Add(Me.pspSlideShow)
        Me.PanelStack1.CurrentPanel = Me.pspSlideShow
        Me.PanelStack1.Location = New System.Drawing.Point(0, 0)
        Me.PanelStack1.Name = "PanelStack1"
        Me.PanelStack1.Panels = New MD.Common.PanelStackPanel() {Me.pspBlank, Me.pspBatsman, Me.pspBowler, Me.pspRoster, Me.pspWicketFalls, Me.pspRunRate, Me.pspScrollingText, Me.pspBowlerSmaller, Me.pspSlideShow}
        Me.PanelStack1.Size = New System.Drawing.Size(240, 120)
        Me.PanelStack1.TabIndex = 16
        '
        'pspBlank
        '
        Me.pspBlank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspBlank.DoubleBuffered = False
        Me.pspBlank.Location = New System.Drawing.Point(0, 0)
        Me.pspBlank.Name = "pspBlank"
        Me.pspBlank.Size = New System.Drawing.Size(240, 120)
        Me.pspBlank.TabIndex = 0
        '
        'pspBatsman
        '
        Me.pspBatsman.BackColor = System.Drawing.Color.Transparent
        Me.pspBatsman.Controls.Add(Me.lblBatsmanPlayer2Score)
        Me.pspBatsman.Controls.Add(Me.lblBatsmanPlayer1Score)
        Me.pspBatsman.Controls.Add(Me.lblBatsmanBowlingTeamEntireScore)
        Me.pspBatsman.Controls.Add(Me.lblBatsmanPlayer2BallsFaced)
        Me.pspBatsman.Controls.Add(Me.lblBatsmanPlayer1BallsFaced)
        Me.pspBatsman.Controls.Add(Me.lblBatsman2Slash)
        Me.pspBatsman.Controls.Add(Me.lblBatsman1Slash)
        Me.pspBatsman.Controls.Add(Me.lblBF)
        Me.pspBatsman.Controls.Add(Me.lblBatsmanTeamName)
        Me.pspBatsman.Controls.Add(Me.lblBatsmanOvers)
        Me.pspBatsman.Controls.Add(Me.lblBatsmanPlayer2Name)
        Me.pspBatsman.Controls.Add(Me.lblBatsmanPlayer1Name)
        Me.pspBatsman.Controls.Add(Me.lblBatsmanPeriod)
        Me.pspBatsman.Controls.Add(Me.lblBatsmanWicketsToPoints)
        Me.pspBatsman.Controls.Add(Me.ShapeContainer1)
        Me.pspBatsman.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspBatsman.DoubleBuffered = False
        Me.pspBatsman.Location = New System.Drawing.Point(0, 0)
        Me.pspBatsman.Name = "pspBatsman"
        Me.pspBatsman.Size = New System.Drawing.Size(240, 120)
        Me.pspBatsman.TabIndex = 0
        '
        'lblBatsmanPlayer2Score
        '
        Me.lblBatsmanPlayer2Score.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBatsmanPlayer2Score.ForeColor = System.Drawing.Color.Yellow
        Me.lblBatsmanPlayer2Score.Location = New System.Drawing.Point(128, 59)
        Me.lblBatsmanPlayer2Score.Name = "lblBatsmanPlayer2Score"
        Me.lblBatsmanPlayer2Score.Size = New System.Drawing.Size(49, 29)
        Me.lblBatsmanPlayer2Score.TabIndex = 42
        Me.lblBatsmanPlayer2Score.Text = "119"
        Me.lblBatsmanPlayer2Score.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblBatsmanPlayer2Score.UseMnemonic = False
        '
        'lblBatsmanPlayer1Score
        '
        Me.lblBatsmanPlayer1Score.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBatsmanPlayer1Score.ForeColor = System.Drawing.Color.Yellow
        Me.lblBatsmanPlayer1Score.Location = New System.Drawing.Point(128, 31)
        Me.lblBatsmanPlayer1Score.Name = "lblBatsmanPlayer1Score"
        Me.lblBatsmanPlayer1Score.Size = New System.Drawing.Size(49, 29)
        Me.lblBatsmanPlayer1Score.TabIndex = 41
        Me.lblBatsmanPlayer1Score.Text = "918"
        Me.lblBatsmanPlayer1Score.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblBatsmanPlayer1Score.UseMnemonic = False
        '
        'lblBatsmanBowlingTeamEntireScore
        '
        Me.lblBatsmanBowlingTeamEntireScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsmanBowlingTeamEntireScore.ForeColor = System.Drawing.Color.White
        Me.lblBatsmanBowlingTeamEntireScore.Location = New System.Drawing.Point(82, 90)
        Me.lblBatsmanBowlingTeamEntireScore.Name = "lblBatsmanBowlingTeamEntireScore"
        Me.lblBatsmanBowlingTeamEntireScore.Size = New System.Drawing.Size(55, 30)
        Me.lblBatsmanBowlingTeamEntireScore.TabIndex = 50
        Me.lblBatsmanBowlingTeamEntireScore.Text = "999"
        Me.lblBatsmanBowlingTeamEntireScore.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblBatsmanBowlingTeamEntireScore.UseMnemonic = False
        '
        'lblBatsmanPlayer2BallsFaced
        '
        Me.lblBatsmanPlayer2BallsFaced.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBatsmanPlayer2BallsFaced.ForeColor = System.Drawing.Color.Green
        Me.lblBatsmanPlayer2BallsFaced.Location = New System.Drawing.Point(192, 59)
        Me.lblBatsmanPlayer2BallsFaced.Name = "lblBatsmanPlayer2BallsFaced"
        Me.lblBatsmanPlayer2BallsFaced.Size = New System.Drawing.Size(45, 29)
        Me.lblBatsmanPlayer2BallsFaced.TabIndex = 46
        Me.lblBatsmanPlayer2BallsFaced.Text = "190"
        Me.lblBatsmanPlayer2BallsFaced.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblBatsmanPlayer2BallsFaced.UseMnemonic = False
        '
        'lblBatsmanPlayer1BallsFaced
        '
        Me.lblBatsmanPlayer1BallsFaced.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBatsmanPlayer1BallsFaced.ForeColor = System.Drawing.Color.Green
        Me.lblBatsmanPlayer1BallsFaced.Location = New System.Drawing.Point(192, 31)
        Me.lblBatsmanPlayer1BallsFaced.Name = "lblBatsmanPlayer1BallsFaced"
        Me.lblBatsmanPlayer1BallsFaced.Size = New System.Drawing.Size(45, 29)
        Me.lblBatsmanPlayer1BallsFaced.TabIndex = 45
        Me.lblBatsmanPlayer1BallsFaced.Text = "980"
        Me.lblBatsmanPlayer1BallsFaced.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblBatsmanPlayer1BallsFaced.UseMnemonic = False
        '
        'lblBatsman2Slash
        '
        Me.lblBatsman2Slash.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBatsman2Slash.ForeColor = System.Drawing.Color.White
        Me.lblBatsman2Slash.Location = New System.Drawing.Point(168, 59)
        Me.lblBatsman2Slash.Name = "lblBatsman2Slash"
        Me.lblBatsman2Slash.Size = New System.Drawing.Size(36, 29)
        Me.lblBatsman2Slash.TabIndex = 48
        Me.lblBatsman2Slash.Text = "/"
        Me.lblBatsman2Slash.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBatsman1Slash
        '
        Me.lblBatsman1Slash.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBatsman1Slash.ForeColor = System.Drawing.Color.White
        Me.lblBatsman1Slash.Location = New System.Drawing.Point(168, 31)
        Me.lblBatsman1Slash.Name = "lblBatsman1Slash"
        Me.lblBatsman1Slash.Size = New System.Drawing.Size(36, 29)
        Me.lblBatsman1Slash.TabIndex = 47
        Me.lblBatsman1Slash.Text = "/"
        Me.lblBatsman1Slash.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBF
        '
        Me.lblBF.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBF.ForeColor = System.Drawing.Color.Red
        Me.lblBF.Location = New System.Drawing.Point(203, 1)
        Me.lblBF.Name = "lblBF"
        Me.lblBF.Size = New System.Drawing.Size(36, 29)
        Me.lblBF.TabIndex = 49
        Me.lblBF.Text = "BF"
        Me.lblBF.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblBF.UseMnemonic = False
        '
        'lblBatsmanTeamName
        '
        Me.lblBatsmanTeamName.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBatsmanTeamName.ForeColor = System.Drawing.Color.White
        Me.lblBatsmanTeamName.Location = New System.Drawing.Point(55, 1)
        Me.lblBatsmanTeamName.Name = "lblBatsmanTeamName"
        Me.lblBatsmanTeamName.Size = New System.Drawing.Size(147, 29)
        Me.lblBatsmanTeamName.TabIndex = 43
        Me.lblBatsmanTeamName.Text = "Ringwood"
        Me.lblBatsmanTeamName.TextFull = "Ringwood"
        Me.lblBatsmanTeamName.UseMnemonic = False
        '
        'lblBatsmanOvers
        '
        Me.lblBatsmanOvers.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsmanOvers.ForeColor = System.Drawing.Color.Red
        Me.lblBatsmanOvers.Location = New System.Drawing.Point(131, 90)
        Me.lblBatsmanOvers.Name = "lblBatsmanOvers"
        Me.lblBatsmanOvers.Size = New System.Drawing.Size(107, 30)
        Me.lblBatsmanOvers.TabIndex = 40
        Me.lblBatsmanOvers.Text = "Ov:999.6"
        Me.lblBatsmanOvers.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblBatsmanOvers.UseMnemonic = False
        '
        'lblBatsmanPlayer2Name
        '
        Me.lblBatsmanPlayer2Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBatsmanPlayer2Name.ForeColor = System.Drawing.Color.White
        Me.lblBatsmanPlayer2Name.Location = New System.Drawing.Point(22, 59)
        Me.lblBatsmanPlayer2Name.Name = "lblBatsmanPlayer2Name"
        Me.lblBatsmanPlayer2Name.Size = New System.Drawing.Size(95, 29)
        Me.lblBatsmanPlayer2Name.TabIndex = 39
        Me.lblBatsmanPlayer2Name.Text = "M.King 1st"
        Me.lblBatsmanPlayer2Name.TextFull = "M.King 1st:"
        Me.lblBatsmanPlayer2Name.UseMnemonic = False
        '
        'lblBatsmanPlayer1Name
        '
        Me.lblBatsmanPlayer1Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBatsmanPlayer1Name.ForeColor = System.Drawing.Color.White
        Me.lblBatsmanPlayer1Name.Location = New System.Drawing.Point(22, 31)
        Me.lblBatsmanPlayer1Name.Name = "lblBatsmanPlayer1Name"
        Me.lblBatsmanPlayer1Name.Size = New System.Drawing.Size(95, 29)
        Me.lblBatsmanPlayer1Name.TabIndex = 38
        Me.lblBatsmanPlayer1Name.Text = "D.King AB"
        Me.lblBatsmanPlayer1Name.TextFull = "D.King AB CD EFG HIJ KL:"
        Me.lblBatsmanPlayer1Name.UseMnemonic = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBatsmanPlayer2, Me.ovlBatsmanPlayer1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(240, 120)
        Me.ShapeContainer1.TabIndex = 44
        Me.ShapeContainer1.TabStop = False
        '
        'ovlBatsmanPlayer2
        '
        Me.ovlBatsmanPlayer2.BorderColor = System.Drawing.Color.Transparent
        Me.ovlBatsmanPlayer2.FillColor = System.Drawing.Color.Red
        Me.ovlBatsmanPlayer2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBatsmanPlayer2.Location = New System.Drawing.Point(5, 66)
        Me.ovlBatsmanPlayer2.Name = "ovlBatsmanPlayer2"
        Me.ovlBatsmanPlayer2.Size = New System.Drawing.Size(12, 12)
        '
        'ovlBatsmanPlayer1
        '
        Me.ovlBatsmanPlayer1.BorderColor = System.Drawing.Color.Transparent
        Me.ovlBatsmanPlayer1.FillColor = System.Drawing.Color.Green
        Me.ovlBatsmanPlayer1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBatsmanPlayer1.Location = New System.Drawing.Point(5, 39)
        Me.ovlBatsmanPlayer1.Name = "ovlBatsmanPlayer1"
        Me.ovlBatsmanPlayer1.Size = New System.Drawing.Size(12, 12)
        '
        'pspBowler
        '
        Me.pspBowler.BackColor = System.Drawing.Color.Transparent
        Me.pspBowler.Controls.Add(Me.lblBowlerBowlingTeamEntireScore)
        Me.pspBowler.Controls.Add(Me.lblBowlerPlayer2Overs)
        Me.pspBowler.Controls.Add(Me.lblBowlerPlayer1Overs)
        Me.pspBowler.Controls.Add(Me.lblBowlerTeamName)
        Me.pspBowler.Controls.Add(Me.lblBowlerPlayer2WicketsToPoints)
        Me.pspBowler.Controls.Add(Me.lblBowlerPlayer1WicketsToPoints)
        Me.pspBowler.Controls.Add(Me.lblBowlerOvers)
        Me.pspBowler.Controls.Add(Me.lblBowlerPlayer2Name)
        Me.pspBowler.Controls.Add(Me.lblBowlerPlayer1Name)
        Me.pspBowler.Controls.Add(Me.lblBowlerPeriod)
        Me.pspBowler.Controls.Add(Me.lblBowlerWicketsToPoints)
        Me.pspBowler.Controls.Add(Me.ShapeContainer2)
        Me.pspBowler.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspBowler.DoubleBuffered = False
        Me.pspBowler.Location = New System.Drawing.Point(0, 0)
        Me.pspBowler.Name = "pspBowler"
        Me.pspBowler.Size = New System.Drawing.Size(240, 120)
        Me.pspBowler.TabIndex = 1
        '
        'lblBowlerBowlingTeamEntireScore
        '
        Me.lblBowlerBowlingTeamEntireScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBowlerBowlingTeamEntireScore.ForeColor = System.Drawing.Color.White
        Me.lblBowlerBowlingTeamEntireScore.Location = New System.Drawing.Point(82, 90)
        Me.lblBowlerBowlingTeamEntireScore.Name = "lblBowlerBowlingTeamEntireScore"
        Me.lblBowlerBowlingTeamEntireScore.Size = New System.Drawing.Size(55, 30)
        Me.lblBowlerBowlingTeamEntireScore.TabIndex = 58
        Me.lblBowlerBowlingTeamEntireScore.Text = "999"
        Me.lblBowlerBowlingTeamEntireScore.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblBowlerBowlingTeamEntireScore.UseMnemonic = False
        '
        'lblBowlerPlayer2Overs
        '
        Me.lblBowlerPlayer2Overs.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBowlerPlayer2Overs.ForeColor = System.Drawing.Color.White
        Me.lblBowlerPlayer2Overs.Location = New System.Drawing.Point(186, 61)
        Me.lblBowlerPlayer2Overs.Name = "lblBowlerPlayer2Overs"
        Me.lblBowlerPlayer2Overs.Size = New System.Drawing.Size(51, 28)
        Me.lblBowlerPlayer2Overs.TabIndex = 56
        Me.lblBowlerPlayer2Overs.Text = "99.6"
        Me.lblBowlerPlayer2Overs.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblBowlerPlayer2Overs.UseMnemonic = False
        '
        'lblBowlerPlayer1Overs
        '
        Me.lblBowlerPlayer1Overs.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBowlerPlayer1Overs.ForeColor = System.Drawing.Color.White
        Me.lblBowlerPlayer1Overs.Location = New System.Drawing.Point(186, 32)
        Me.lblBowlerPlayer1Overs.Name = "lblBowlerPlayer1Overs"
        Me.lblBowlerPlayer1Overs.Size = New System.Drawing.Size(51, 28)
        Me.lblBowlerPlayer1Overs.TabIndex = 55
        Me.lblBowlerPlayer1Overs.Text = "99.6"
        Me.lblBowlerPlayer1Overs.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblBowlerPlayer1Overs.UseMnemonic = False
        '
        'lblBowlerTeamName
        '
        Me.lblBowlerTeamName.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBowlerTeamName.ForeColor = System.Drawing.Color.White
        Me.lblBowlerTeamName.Location = New System.Drawing.Point(55, 2)
        Me.lblBowlerTeamName.Name = "lblBowlerTeamName"
        Me.lblBowlerTeamName.Size = New System.Drawing.Size(181, 29)
        Me.lblBowlerTeamName.TabIndex = 54
        Me.lblBowlerTeamName.Text = "Knox"
        Me.lblBowlerTeamName.TextFull = "Knox"
        Me.lblBowlerTeamName.UseMnemonic = False
        '
        'lblBowlerPlayer2WicketsToPoints
        '
        Me.lblBowlerPlayer2WicketsToPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBowlerPlayer2WicketsToPoints.ForeColor = System.Drawing.Color.White
        Me.lblBowlerPlayer2WicketsToPoints.Location = New System.Drawing.Point(111, 61)
        Me.lblBowlerPlayer2WicketsToPoints.Name = "lblBowlerPlayer2WicketsToPoints"
        Me.lblBowlerPlayer2WicketsToPoints.Size = New System.Drawing.Size(74, 28)
        Me.lblBowlerPlayer2WicketsToPoints.TabIndex = 53
        Me.lblBowlerPlayer2WicketsToPoints.Text = "99/999"
        Me.lblBowlerPlayer2WicketsToPoints.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblBowlerPlayer2WicketsToPoints.UseMnemonic = False
        '
        'lblBowlerPlayer1WicketsToPoints
        '
        Me.lblBowlerPlayer1WicketsToPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBowlerPlayer1WicketsToPoints.ForeColor = System.Drawing.Color.White
        Me.lblBowlerPlayer1WicketsToPoints.Location = New System.Drawing.Point(111, 32)
        Me.lblBowlerPlayer1WicketsToPoints.Name = "lblBowlerPlayer1WicketsToPoints"
        Me.lblBowlerPlayer1WicketsToPoints.Size = New System.Drawing.Size(74, 28)
        Me.lblBowlerPlayer1WicketsToPoints.TabIndex = 52
        Me.lblBowlerPlayer1WicketsToPoints.Text = "99/999"
        Me.lblBowlerPlayer1WicketsToPoints.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblBowlerPlayer1WicketsToPoints.UseMnemonic = False
        '
        'lblBowlerOvers
        '
        Me.lblBowlerOvers.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBowlerOvers.ForeColor = System.Drawing.Color.Red
        Me.lblBowlerOvers.Location = New System.Drawing.Point(131, 90)
        Me.lblBowlerOvers.Name = "lblBowlerOvers"
        Me.lblBowlerOvers.Size = New System.Drawing.Size(107, 30)
        Me.lblBowlerOvers.TabIndex = 51
        Me.lblBowlerOvers.Text = "Ov:999.6"
        Me.lblBowlerOvers.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblBowlerOvers.UseMnemonic = False
        '
        'lblBowlerPlayer2Name
        '
        Me.lblBowlerPlayer2Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBowlerPlayer2Name.ForeColor = System.Drawing.Color.White
        Me.lblBowlerPlayer2Name.Location = New System.Drawing.Point(22, 61)
        Me.lblBowlerPlayer2Name.Name = "lblBowlerPlayer2Name"
        Me.lblBowlerPlayer2Name.Size = New System.Drawing.Size(88, 28)
        Me.lblBowlerPlayer2Name.TabIndex = 50
        Me.lblBowlerPlayer2Name.Text = "P.Jones i"
        Me.lblBowlerPlayer2Name.TextFull = "P.Jones is:"
        Me.lblBowlerPlayer2Name.UseMnemonic = False
        '
        'lblBowlerPlayer1Name
        '
        Me.lblBowlerPlayer1Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBowlerPlayer1Name.ForeColor = System.Drawing.Color.White
        Me.lblBowlerPlayer1Name.Location = New System.Drawing.Point(22, 32)
        Me.lblBowlerPlayer1Name.Name = "lblBowlerPlayer1Name"
        Me.lblBowlerPlayer1Name.Size = New System.Drawing.Size(88, 28)
        Me.lblBowlerPlayer1Name.TabIndex = 49
        Me.lblBowlerPlayer1Name.Text = "Peter Ke"
        Me.lblBowlerPlayer1Name.TextFull = "Peter Ken"
        Me.lblBowlerPlayer1Name.UseMnemonic = False
        '
        'lblBowlerPeriod
        '
        Me.lblBowlerPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.5!)
        Me.lblBowlerPeriod.ForeColor = System.Drawing.Color.White
        Me.lblBowlerPeriod.Location = New System.Drawing.Point(3, 2)
        Me.lblBowlerPeriod.Name = "lblBowlerPeriod"
        Me.lblBowlerPeriod.Size = New System.Drawing.Size(52, 29)
        Me.lblBowlerPeriod.TabIndex = 47
        Me.lblBowlerPeriod.Text = "1ST"
        Me.lblBowlerPeriod.UseMnemonic = False
        '
        'lblBowlerWicketsToPoints
        '
        Me.lblBowlerWicketsToPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBowlerWicketsToPoints.ForeColor = System.Drawing.Color.White
        Me.lblBowlerWicketsToPoints.Location = New System.Drawing.Point(1, 90)
        Me.lblBowlerWicketsToPoints.Name = "lblBowlerWicketsToPoints"
        Me.lblBowlerWicketsToPoints.Size = New System.Drawing.Size(85, 30)
        Me.lblBowlerWicketsToPoints.TabIndex = 48
        Me.lblBowlerWicketsToPoints.Text = "11/999"
        Me.lblBowlerWicketsToPoints.UseMnemonic = False
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBowlerPlayer2, Me.ovlBowlerPlayer1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(240, 120)
        Me.ShapeContainer2.TabIndex = 57
        Me.ShapeContainer2.TabStop = False
        '
        'ovlBowlerPlayer2
        '
        Me.ovlBowlerPlayer2.BorderColor = System.Drawing.Color.Transparent
        Me.ovlBowlerPlayer2.FillColor = System.Drawing.Color.Red
        Me.ovlBowlerPlayer2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBowlerPlayer2.Location = New System.Drawing.Point(5, 67)
        Me.ovlBowlerPlayer2.Name = "ovlBowlerPlayer2"
        Me.ovlBowlerPlayer2.Size = New System.Drawing.Size(12, 12)
        '
        'ovlBowlerPlayer1
        '
        Me.ovlBowlerPlayer1.BorderColor = System.Drawing.Color.Transparent
        Me.ovlBowlerPlayer1.FillColor = System.Drawing.Color.Green
        Me.ovlBowlerPlayer1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBowlerPlayer1.Location = New System.Drawing.Point(5, 40)
        Me.ovlBowlerPlayer1.Name = "ovlBowlerPlayer1"
        Me.ovlBowlerPlayer1.Size = New System.Drawing.Size(12, 12)
        '
        'pspRoster
        '
        Me.pspRoster.BackColor = System.Drawing.Color.Transparent
        Me.pspRoster.Controls.Add(Me.Label24)
        Me.pspRoster.Controls.Add(Me.Label25)
        Me.pspRoster.Controls.Add(Me.Label26)
        Me.pspRoster.Controls.Add(Me.Label27)
        Me.pspRoster.Controls.Add(Me.Label20)
        Me.pspRoster.Controls.Add(Me.Label21)
        Me.pspRoster.Controls.Add(Me.Label22)
        Me.pspRoster.Controls.Add(Me.Label23)
        Me.pspRoster.Controls.Add(Me.Label19)
        Me.pspRoster.Controls.Add(Me.Label18)
        Me.pspRoster.Controls.Add(Me.Label17)
        Me.pspRoster.Controls.Add(Me.Label16)
        Me.pspRoster.Controls.Add(Me.lblRosterTeamName)
        Me.pspRoster.Controls.Add(Me.Label2)
        Me.pspRoster.Controls.Add(Me.Label11)
        Me.pspRoster.Controls.Add(Me.Label13)
        Me.pspRoster.Controls.Add(Me.Label14)
        Me.pspRoster.Controls.Add(Me.Label5)
        Me.pspRoster.Controls.Add(Me.Label7)
        Me.pspRoster.Controls.Add(Me.Label9)
        Me.pspRoster.Controls.Add(Me.Label10)
        Me.pspRoster.Controls.Add(Me.Label6)
        Me.pspRoster.Controls.Add(Me.Label4)
        Me.pspRoster.Controls.Add(Me.Label1)
        Me.pspRoster.Controls.Add(Me.Label3)
        Me.pspRoster.Controls.Add(Me.lblRosterOvers)
        Me.pspRoster.Controls.Add(Me.lblRosterWicketsToPoints)
        Me.pspRoster.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspRoster.DoubleBuffered = False
        Me.pspRoster.Location = New System.Drawing.Point(0, 0)
        Me.pspRoster.Name = "pspRoster"
        Me.pspRoster.Size = New System.Drawing.Size(240, 120)
        Me.pspRoster.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(210, 72)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 16)
        Me.Label24.TabIndex = 68
        Me.Label24.Text = "999"
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(210, 55)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 16)
        Me.Label25.TabIndex = 67
        Me.Label25.Text = "999"
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(210, 37)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 16)
        Me.Label26.TabIndex = 66
        Me.Label26.Text = "999"
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(210, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 16)
        Me.Label27.TabIndex = 65
        Me.Label27.Text = "999"
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(129, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 16)
        Me.Label20.TabIndex = 64
        Me.Label20.Text = "999"
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(129, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 16)
        Me.Label21.TabIndex = 63
        Me.Label21.Text = "999"
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(129, 37)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 16)
        Me.Label22.TabIndex = 62
        Me.Label22.Text = "999"
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(129, 21)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 16)
        Me.Label23.TabIndex = 61
        Me.Label23.Text = "999"
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(48, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 16)
        Me.Label19.TabIndex = 60
        Me.Label19.Text = "999"
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(48, 55)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 16)
        Me.Label18.TabIndex = 59
        Me.Label18.Text = "999"
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(48, 37)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 16)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = "999"
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(48, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 16)
        Me.Label16.TabIndex = 57
        Me.Label16.Text = "999"
        '
        'lblRosterTeamName
        '
        Me.lblRosterTeamName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRosterTeamName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.lblRosterTeamName.ForeColor = System.Drawing.Color.White
        Me.lblRosterTeamName.Location = New System.Drawing.Point(3, 2)
        Me.lblRosterTeamName.Name = "lblRosterTeamName"
        Me.lblRosterTeamName.Size = New System.Drawing.Size(234, 17)
        Me.lblRosterTeamName.TabIndex = 56
        Me.lblRosterTeamName.Text = "Ringwood"
        Me.lblRosterTeamName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(164, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 16)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "D.King:"
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(164, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 16)
        Me.Label11.TabIndex = 54
        Me.Label11.Text = "D.King:"
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(164, 38)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 16)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "D.King:"
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(164, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 16)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "D.King:"
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(83, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 16)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "D.King:"
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(83, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 16)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "D.King:"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(83, 38)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 16)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "D.King:"
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(83, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 16)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "D.King:"
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(2, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 16)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "D.King:"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(2, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 16)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "D.King:"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(2, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 16)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "D.King:"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(2, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 16)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "D.King:"
        '
        'lblRosterOvers
        '
        Me.lblRosterOvers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRosterOvers.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRosterOvers.ForeColor = System.Drawing.Color.Red
        Me.lblRosterOvers.Location = New System.Drawing.Point(114, 90)
        Me.lblRosterOvers.Name = "lblRosterOvers"
        Me.lblRosterOvers.Size = New System.Drawing.Size(123, 29)
        Me.lblRosterOvers.TabIndex = 42
        Me.lblRosterOvers.Text = "Ov:999.6"
        Me.lblRosterOvers.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblRosterWicketsToPoints
        '
        Me.lblRosterWicketsToPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRosterWicketsToPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRosterWicketsToPoints.ForeColor = System.Drawing.Color.White
        Me.lblRosterWicketsToPoints.Location = New System.Drawing.Point(3, 90)
        Me.lblRosterWicketsToPoints.Name = "lblRosterWicketsToPoints"
        Me.lblRosterWicketsToPoints.Size = New System.Drawing.Size(87, 29)
        Me.lblRosterWicketsToPoints.TabIndex = 41
        Me.lblRosterWicketsToPoints.Text = "11/999"
        '
        'pspWicketFalls
        '
        Me.pspWicketFalls.Controls.Add(Me.Label51)
        Me.pspWicketFalls.Controls.Add(Me.Label52)
        Me.pspWicketFalls.Controls.Add(Me.Label53)
        Me.pspWicketFalls.Controls.Add(Me.Label48)
        Me.pspWicketFalls.Controls.Add(Me.Label49)
        Me.pspWicketFalls.Controls.Add(Me.Label50)
        Me.pspWicketFalls.Controls.Add(Me.Label59)
        Me.pspWicketFalls.Controls.Add(Me.Label69)
        Me.pspWicketFalls.Controls.Add(Me.Label70)
        Me.pspWicketFalls.Controls.Add(Me.Label71)
        Me.pspWicketFalls.Controls.Add(Me.Label72)
        Me.pspWicketFalls.Controls.Add(Me.Label73)
        Me.pspWicketFalls.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspWicketFalls.DoubleBuffered = False
        Me.pspWicketFalls.Location = New System.Drawing.Point(0, 0)
        Me.pspWicketFalls.Name = "pspWicketFalls"
        Me.pspWicketFalls.Size = New System.Drawing.Size(240, 120)
        Me.pspWicketFalls.TabIndex = 3
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(154, 72)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(86, 24)
        Me.Label51.TabIndex = 101
        Me.Label51.Text = "B.P.Smith"
        '
        'Label52
        '
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(154, 49)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(86, 24)
        Me.Label52.TabIndex = 100
        Me.Label52.Text = "B.P.Smith"
        '
        'Label53
        '
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(154, 26)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(86, 24)
        Me.Label53.TabIndex = 99
        Me.Label53.Text = "B.P.Smith"
        '
        'Label48
        '
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(73, 72)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(80, 24)
        Me.Label48.TabIndex = 98
        Me.Label48.Text = "c:P.Jones:"
        '
        'Label49
        '
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(73, 49)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(80, 24)
        Me.Label49.TabIndex = 97
        Me.Label49.Text = "c:P.Jones:"
        '
        'Label50
        '
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(73, 26)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(80, 24)
        Me.Label50.TabIndex = 96
        Me.Label50.Text = "c:P.Jones:"
        '
        'Label59
        '
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(3, 1)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(234, 24)
        Me.Label59.TabIndex = 83
        Me.Label59.Text = "Ringwood"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label69
        '
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(2, 72)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(70, 24)
        Me.Label69.TabIndex = 73
        Me.Label69.Text = "D.King:"
        '
        'Label70
        '
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(2, 49)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(70, 24)
        Me.Label70.TabIndex = 72
        Me.Label70.Text = "D.King:"
        '
        'Label71
        '
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(2, 26)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(70, 24)
        Me.Label71.TabIndex = 71
        Me.Label71.Text = "D.King:"
        '
        'Label72
        '
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Red
        Me.Label72.Location = New System.Drawing.Point(154, 95)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(82, 24)
        Me.Label72.TabIndex = 70
        Me.Label72.Text = "Ov:999.6"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label73
        '
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(3, 95)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(65, 24)
        Me.Label73.TabIndex = 69
        Me.Label73.Text = "11/999"
        '
        'pspRunRate
        '
        Me.pspRunRate.Controls.Add(Me.lblRunRateTarget)
        Me.pspRunRate.Controls.Add(Me.lblRunRateRequired)
        Me.pspRunRate.Controls.Add(Me.lblRunRate)
        Me.pspRunRate.Controls.Add(Me.Label35)
        Me.pspRunRate.Controls.Add(Me.Label36)
        Me.pspRunRate.Controls.Add(Me.Label37)
        Me.pspRunRate.Controls.Add(Me.lblRunRateOvers)
        Me.pspRunRate.Controls.Add(Me.lblRunRateWicketsToPoints)
        Me.pspRunRate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspRunRate.DoubleBuffered = False
        Me.pspRunRate.Location = New System.Drawing.Point(0, 0)
        Me.pspRunRate.Name = "pspRunRate"
        Me.pspRunRate.Size = New System.Drawing.Size(240, 120)
        Me.pspRunRate.TabIndex = 3
        '
        'lblRunRateTarget
        '
        Me.lblRunRateTarget.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRunRateTarget.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRunRateTarget.ForeColor = System.Drawing.Color.White
        Me.lblRunRateTarget.Location = New System.Drawing.Point(89, 1)
        Me.lblRunRateTarget.Name = "lblRunRateTarget"
        Me.lblRunRateTarget.Size = New System.Drawing.Size(69, 29)
        Me.lblRunRateTarget.TabIndex = 48
        Me.lblRunRateTarget.Text = "999"
        '
        'lblRunRateRequired
        '
        Me.lblRunRateRequired.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRunRateRequired.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRunRateRequired.ForeColor = System.Drawing.Color.Red
        Me.lblRunRateRequired.Location = New System.Drawing.Point(152, 60)
        Me.lblRunRateRequired.Name = "lblRunRateRequired"
        Me.lblRunRateRequired.Size = New System.Drawing.Size(67, 29)
        Me.lblRunRateRequired.TabIndex = 47
        Me.lblRunRateRequired.Text = "999.6"
        Me.lblRunRateRequired.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRunRate
        '
        Me.lblRunRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRunRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRunRate.ForeColor = System.Drawing.Color.Red
        Me.lblRunRate.Location = New System.Drawing.Point(152, 32)
        Me.lblRunRate.Name = "lblRunRate"
        Me.lblRunRate.Size = New System.Drawing.Size(67, 29)
        Me.lblRunRate.TabIndex = 46
        Me.lblRunRate.Text = "999.6"
        Me.lblRunRate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(3, 60)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(145, 29)
        Me.Label35.TabIndex = 45
        Me.Label35.Text = "Run Rate Req:"
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(3, 32)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(145, 29)
        Me.Label36.TabIndex = 44
        Me.Label36.Text = "Run Rate:"
        '
        'Label37
        '
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(3, 1)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 29)
        Me.Label37.TabIndex = 43
        Me.Label37.Text = "Target:"
        '
        'lblRunRateOvers
        '
        Me.lblRunRateOvers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRunRateOvers.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRunRateOvers.ForeColor = System.Drawing.Color.Red
        Me.lblRunRateOvers.Location = New System.Drawing.Point(114, 90)
        Me.lblRunRateOvers.Name = "lblRunRateOvers"
        Me.lblRunRateOvers.Size = New System.Drawing.Size(123, 29)
        Me.lblRunRateOvers.TabIndex = 42
        Me.lblRunRateOvers.Text = "Ov:999.6"
        Me.lblRunRateOvers.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblRunRateWicketsToPoints
        '
        Me.lblRunRateWicketsToPoints.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRunRateWicketsToPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRunRateWicketsToPoints.ForeColor = System.Drawing.Color.White
        Me.lblRunRateWicketsToPoints.Location = New System.Drawing.Point(3, 90)
        Me.lblRunRateWicketsToPoints.Name = "lblRunRateWicketsToPoints"
        Me.lblRunRateWicketsToPoints.Size = New System.Drawing.Size(87, 29)
        Me.lblRunRateWicketsToPoints.TabIndex = 41
        Me.lblRunRateWicketsToPoints.Text = "11/999"
        '
        'pspScrollingText
        '
        Me.pspScrollingText.BackColor = System.Drawing.Color.Transparent
        Me.pspScrollingText.Controls.Add(Me.ScrollText)
        Me.pspScrollingText.Controls.Add(Me.lblScrollScore)
        Me.pspScrollingText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspScrollingText.DoubleBuffered = False
        Me.pspScrollingText.Location = New System.Drawing.Point(0, 0)
        Me.pspScrollingText.Name = "pspScrollingText"
        Me.pspScrollingText.Size = New System.Drawing.Size(240, 120)
        Me.pspScrollingText.TabIndex = 1
        '
        'ScrollText
        '
        Me.ScrollText.BackColor = System.Drawing.Color.Black
        Me.ScrollText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ScrollText.Location = New System.Drawing.Point(3, 10)
        Me.ScrollText.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ScrollText.MessageSpacing = CType(2, Long)
        Me.ScrollText.Name = "ScrollText"
        Me.ScrollText.Running = True
        Me.ScrollText.ScrollDirection = MD.MessageDisplay.TextScroll.ScrollDirectionEnum.Left
        Me.ScrollText.Size = New System.Drawing.Size(122, 22)
        Me.ScrollText.SpeedDelay = CType(85, Long)
        Me.ScrollText.SpeedDistance = CType(1, Long)
        Me.ScrollText.TabIndex = 19
        '
        'pspBowlerSmaller
        '
        Me.pspBowlerSmaller.Controls.Add(Me.Label45)
        Me.pspBowlerSmaller.Controls.Add(Me.Label46)
        Me.pspBowlerSmaller.Controls.Add(Me.Label43)
        Me.pspBowlerSmaller.Controls.Add(Me.Label44)
        Me.pspBowlerSmaller.Controls.Add(Me.Label41)
        Me.pspBowlerSmaller.Controls.Add(Me.Label42)
        Me.pspBowlerSmaller.Controls.Add(Me.Label8)
        Me.pspBowlerSmaller.Controls.Add(Me.Label12)
        Me.pspBowlerSmaller.Controls.Add(Me.Label15)
        Me.pspBowlerSmaller.Controls.Add(Me.Label31)
        Me.pspBowlerSmaller.Controls.Add(Me.Label32)
        Me.pspBowlerSmaller.Controls.Add(Me.Label33)
        Me.pspBowlerSmaller.Controls.Add(Me.Label34)
        Me.pspBowlerSmaller.Controls.Add(Me.Label38)
        Me.pspBowlerSmaller.Controls.Add(Me.Label39)
        Me.pspBowlerSmaller.Controls.Add(Me.Label40)
        Me.pspBowlerSmaller.Controls.Add(Me.ShapeContainer3)
        Me.pspBowlerSmaller.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspBowlerSmaller.DoubleBuffered = False
        Me.pspBowlerSmaller.Location = New System.Drawing.Point(0, 0)
        Me.pspBowlerSmaller.Name = "pspBowlerSmaller"
        Me.pspBowlerSmaller.Size = New System.Drawing.Size(240, 120)
        Me.pspBowlerSmaller.TabIndex = 4
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(210, 67)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(24, 17)
        Me.Label45.TabIndex = 73
        Me.Label45.Text = "99"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label46
        '
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(210, 38)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(24, 17)
        Me.Label46.TabIndex = 72
        Me.Label46.Text = "99"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(182, 67)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(24, 17)
        Me.Label43.TabIndex = 71
        Me.Label43.Text = "99"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(182, 38)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(24, 17)
        Me.Label44.TabIndex = 70
        Me.Label44.Text = "99"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(155, 67)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 17)
        Me.Label41.TabIndex = 69
        Me.Label41.Text = "99"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(155, 38)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 17)
        Me.Label42.TabIndex = 68
        Me.Label42.Text = "99"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(121, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 17)
        Me.Label8.TabIndex = 66
        Me.Label8.Text = "99.6"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(121, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 17)
        Me.Label12.TabIndex = 65
        Me.Label12.Text = "99.6"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(73, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(164, 28)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "Knox"
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(72, 67)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(47, 17)
        Me.Label31.TabIndex = 63
        Me.Label31.Text = "99/999"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(72, 38)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(47, 17)
        Me.Label32.TabIndex = 62
        Me.Label32.Text = "99/999"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Red
        Me.Label33.Location = New System.Drawing.Point(114, 90)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(123, 29)
        Me.Label33.TabIndex = 61
        Me.Label33.Text = "Ov:999.6"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(17, 67)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(53, 17)
        Me.Label34.TabIndex = 60
        Me.Label34.Text = "P.Jones:"
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(17, 38)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(53, 17)
        Me.Label38.TabIndex = 59
        Me.Label38.Text = "B.Smith:"
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(3, 2)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(64, 28)
        Me.Label39.TabIndex = 57
        Me.Label39.Text = "1STS"
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(3, 90)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(87, 29)
        Me.Label40.TabIndex = 58
        Me.Label40.Text = "11/999"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape2, Me.OvalShape1})
        Me.ShapeContainer3.Size = New System.Drawing.Size(240, 120)
        Me.ShapeContainer3.TabIndex = 67
        Me.ShapeContainer3.TabStop = False
        '
        'OvalShape2
        '
        Me.OvalShape2.BorderColor = System.Drawing.Color.Transparent
        Me.OvalShape2.FillColor = System.Drawing.Color.Red
        Me.OvalShape2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape2.Location = New System.Drawing.Point(3, 70)
        Me.OvalShape2.Name = "OvalShape2"
        Me.OvalShape2.Size = New System.Drawing.Size(9, 9)
        '
        'OvalShape1
        '
        Me.OvalShape1.BorderColor = System.Drawing.Color.Transparent
        Me.OvalShape1.FillColor = System.Drawing.Color.Green
        Me.OvalShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape1.Location = New System.Drawing.Point(3, 43)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(9, 9)
        '
        'tsScrollingText
        '
        Me.tsScrollingText.AccessibleDescription = ""
        Me.tsScrollingText.BackColor = System.Drawing.Color.Black
        Me.tsScrollingText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsScrollingText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tsScrollingText.Location = New System.Drawing.Point(3, 3)
        Me.tsScrollingText.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tsScrollingText.MessageSpacing = CType(2, Long)
        Me.tsScrollingText.Name = "tsScrollingText"
        Me.tsScrollingText.Running = True
        Me.tsScrollingText.ScrollDirection = MD.MessageDisplay.TextScroll.ScrollDirectionEnum.Left
        Me.tsScrollingText.Size = New System.Drawing.Size(234, 27)
        Me.tsScrollingText.SpeedDelay = CType(85, Long)
        Me.tsScrollingText.SpeedDistance = CType(1, Long)
        Me.tsScrollingText.TabIndex = 20
        Me.tsScrollingText.Visible = False
        '
        'pspSlideShow
        '
        Me.pspSlideShow.BackColor = System.Drawing.Color.Transparent
        Me.pspSlideShow.Controls.Add(Me.ppsSlideShow)
        Me.pspSlideShow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspSlideShow.DoubleBuffered = False
        Me.pspSlideShow.Location = New System.Drawing.Point(0, 0)
        Me.pspSlideShow.Name = "pspSlideShow"
        Me.pspSlideShow.Size = New System.Drawing.Size(240, 120)
        Me.pspSlideShow.TabIndex = 5
        '
        'ppsSlideShow
        '
        Me.ppsSlideShow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ppsSlideShow.Location = New System.Drawing.Point(0, 0)
        Me.ppsSlideShow.Name = "ppsSlideShow"
        Me.ppsSlideShow.Running = False
        Me.ppsSlideShow.Size = New System.Drawing.Size(240, 120)
        Me.ppsSlideShow.TabIndex = 21
        '
        'frmSB128x64
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(240, 120)
        Me.Controls.Add(Me.tsScrollingText)
        Me.Controls.Add(Me.PanelStack1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmSB128x64"
        Me.Text = "Small Output - Cricket Scoreboard Pro"
        Me.PanelStack1.ResumeLayout(False)
        Me.pspBatsman.ResumeLayout(False)
        Me.pspBowler.ResumeLayout(False)
        Me.pspRoster.ResumeLayout(False)
        Me.pspWicketFalls.ResumeLayout(False)
        Me.pspRunRate.ResumeLayout(False)
        Me.pspScrollingText.ResumeLayout(False)
        Me.pspBowlerSmaller.ResumeLayout(False)
        Me.pspSlideShow.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblBatsmanWicketsToPoints As System.Windows.Forms.Label
    Friend WithEvents lblBatsmanPeriod As System.Windows.Forms.Label
    Friend WithEvents lblScrollScore As System.Windows.Forms.Label
    Friend WithEvents PanelStack1 As MD.Common.PanelStack
    Friend WithEvents pspBatsman As MD.Common.PanelStackPanel
    Friend WithEvents pspScrollingText As MD.Common.PanelStackPanel
    Friend WithEvents ScrollText As MD.MessageDisplay.TextScroll
    Friend WithEvents lblBatsmanPlayer1Name As MD.Common.CharacterLabel
    Friend WithEvents lblBatsmanPlayer2Name As MD.Common.CharacterLabel
    Friend WithEvents lblBatsmanOvers As System.Windows.Forms.Label
    Friend WithEvents lblBatsmanTeamName As MD.Common.CharacterLabel
    Friend WithEvents lblBatsmanPlayer2Score As System.Windows.Forms.Label
    Friend WithEvents lblBatsmanPlayer1Score As System.Windows.Forms.Label
    Friend WithEvents pspBowler As MD.Common.PanelStackPanel
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ovlBatsmanPlayer1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents lblBatsmanPlayer2BallsFaced As System.Windows.Forms.Label
    Friend WithEvents lblBatsmanPlayer1BallsFaced As System.Windows.Forms.Label
    Friend WithEvents ovlBatsmanPlayer2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents lblBowlerPlayer2Overs As System.Windows.Forms.Label
    Friend WithEvents lblBowlerPlayer1Overs As System.Windows.Forms.Label
    Friend WithEvents lblBowlerTeamName As MD.Common.CharacterLabel
    Friend WithEvents lblBowlerPlayer2WicketsToPoints As System.Windows.Forms.Label
    Friend WithEvents lblBowlerPlayer1WicketsToPoints As System.Windows.Forms.Label
    Friend WithEvents lblBowlerOvers As System.Windows.Forms.Label
    Friend WithEvents lblBowlerPlayer2Name As MD.Common.CharacterLabel
    Friend WithEvents lblBowlerPlayer1Name As MD.Common.CharacterLabel
    Friend WithEvents lblBowlerPeriod As System.Windows.Forms.Label
    Friend WithEvents lblBowlerWicketsToPoints As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ovlBowlerPlayer2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents ovlBowlerPlayer1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents pspRoster As MD.Common.PanelStackPanel
    Friend WithEvents lblRosterOvers As System.Windows.Forms.Label
    Friend WithEvents lblRosterWicketsToPoints As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblRosterTeamName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblBatsman2Slash As System.Windows.Forms.Label
    Friend WithEvents lblBatsman1Slash As System.Windows.Forms.Label
    Friend WithEvents lblBF As System.Windows.Forms.Label
    Friend WithEvents pspRunRate As MD.Common.PanelStackPanel
    Friend WithEvents lblRunRateOvers As System.Windows.Forms.Label
    Friend WithEvents lblRunRateWicketsToPoints As System.Windows.Forms.Label
    Friend WithEvents lblRunRateTarget As System.Windows.Forms.Label
    Friend WithEvents lblRunRateRequired As System.Windows.Forms.Label
    Friend WithEvents lblRunRate As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents pspBowlerSmaller As MD.Common.PanelStackPanel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OvalShape2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents pspWicketFalls As MD.Common.PanelStackPanel
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents lblBatsmanBowlingTeamEntireScore As System.Windows.Forms.Label
    Friend WithEvents lblBowlerBowlingTeamEntireScore As System.Windows.Forms.Label
    Friend WithEvents pspBlank As MD.Common.PanelStackPanel
    Friend WithEvents tsScrollingText As MD.MessageDisplay.TextScroll
    Friend WithEvents pspSlideShow As MD.Common.PanelStackPanel
    Friend WithEvents ppsSlideShow As MD.Common.PowerPointShow
End Class
