<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScoreboard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScoreboard))
        Me.ledtRunningTime = New MD.LED.LEDTime
        Me.ledtTimeOfDay = New MD.LED.LEDTime
        Me.lednPeriod = New MD.LED.LEDNumber
        Me.lednGoalsH = New MD.LED.LEDNumber
        Me.lednGoalsV = New MD.LED.LEDNumber
        Me.lednBehindsH = New MD.LED.LEDNumber
        Me.lednBehindsV = New MD.LED.LEDNumber
        Me.lednPointsH = New MD.LED.LEDNumber
        Me.lednPointsV = New MD.LED.LEDNumber
        Me.ledtPeriodTime = New MD.LED.LEDTime
        Me.picTeamLogoH = New System.Windows.Forms.PictureBox
        Me.picTeamLogoV = New System.Windows.Forms.PictureBox
        Me.lblTeamNameV = New System.Windows.Forms.Label
        Me.lblTeamNameH = New System.Windows.Forms.Label
        Me.lblQuarter = New System.Windows.Forms.Label
        Me.lblCreatedBy = New System.Windows.Forms.Label
        Me.MyHighlight = New MD.Common.Highlight
        Me.PanelStack1 = New MD.Common.PanelStack
        Me.pspMain = New MD.Common.PanelStackPanel
        Me.pspScrollingText = New MD.Common.PanelStackPanel
        Me.lblScrollScore = New System.Windows.Forms.Label
        Me.ScrollText = New MD.MessageDisplay.TextScroll
        CType(Me.picTeamLogoH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTeamLogoV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelStack1.SuspendLayout()
        Me.pspMain.SuspendLayout()
        Me.pspScrollingText.SuspendLayout()
        Me.SuspendLayout()
        '
        'ledtRunningTime
        '
        Me.ledtRunningTime.BackColor = System.Drawing.Color.Black
        Me.ledtRunningTime.DigitType = MD.LED.LEDTypeEnum.Segments
        Me.ledtRunningTime.FontSize = 50
        Me.ledtRunningTime.ForeColor = System.Drawing.Color.Red
        Me.ledtRunningTime.Location = New System.Drawing.Point(173, 9)
        Me.ledtRunningTime.Name = "ledtRunningTime"
        Me.ledtRunningTime.PaddingHoriz = 7
        Me.ledtRunningTime.PaddingSeparator = 10
        Me.ledtRunningTime.PaddingVertical = 7
        Me.ledtRunningTime.Parts = New Long() {CType(99, Long), CType(99, Long)}
        Me.ledtRunningTime.SeparatorColor = System.Drawing.Color.White
        Me.ledtRunningTime.ShowSeparators = True
        Me.ledtRunningTime.Size = New System.Drawing.Size(182, 64)
        Me.ledtRunningTime.Spacing = 15
        Me.ledtRunningTime.TabIndex = 0
        Me.ledtRunningTime.Text = "1:23.45"
        Me.ledtRunningTime.TextMode = MD.LED.LEDTime.TextModeEnum.Interpreted
        '
        'ledtTimeOfDay
        '
        Me.ledtTimeOfDay.BackColor = System.Drawing.Color.Black
        Me.ledtTimeOfDay.DigitType = MD.LED.LEDTypeEnum.Segments
        Me.ledtTimeOfDay.FontSize = 50
        Me.ledtTimeOfDay.ForeColor = System.Drawing.Color.Red
        Me.ledtTimeOfDay.Location = New System.Drawing.Point(730, 460)
        Me.ledtTimeOfDay.Name = "ledtTimeOfDay"
        Me.ledtTimeOfDay.PaddingHoriz = 7
        Me.ledtTimeOfDay.PaddingSeparator = 10
        Me.ledtTimeOfDay.PaddingVertical = 7
        Me.ledtTimeOfDay.Parts = New Long() {CType(99, Long), CType(99, Long)}
        Me.ledtTimeOfDay.SeparatorColor = System.Drawing.Color.White
        Me.ledtTimeOfDay.ShowSeparators = True
        Me.ledtTimeOfDay.Size = New System.Drawing.Size(182, 64)
        Me.ledtTimeOfDay.Spacing = 15
        Me.ledtTimeOfDay.TabIndex = 11
        Me.ledtTimeOfDay.TabStop = False
        Me.ledtTimeOfDay.Text = "1:23.45"
        Me.ledtTimeOfDay.TextMode = MD.LED.LEDTime.TextModeEnum.Interpreted
        '
        'lednPeriod
        '
        Me.lednPeriod.BackColor = System.Drawing.Color.Black
        Me.lednPeriod.DigitType = MD.LED.LEDTypeEnum.Segments
        Me.lednPeriod.FontSize = 50
        Me.lednPeriod.ForeColor = System.Drawing.Color.Red
        Me.lednPeriod.Location = New System.Drawing.Point(168, 460)
        Me.lednPeriod.MaxValue = CType(9, Long)
        Me.lednPeriod.Name = "lednPeriod"
        Me.lednPeriod.PaddingHoriz = 7
        Me.lednPeriod.PaddingVertical = 7
        Me.lednPeriod.Size = New System.Drawing.Size(42, 64)
        Me.lednPeriod.Spacing = 15
        Me.lednPeriod.TabIndex = 6
        Me.lednPeriod.Text = "8"
        '
        'lednGoalsH
        '
        Me.lednGoalsH.BackColor = System.Drawing.Color.Black
        Me.lednGoalsH.DigitType = MD.LED.LEDTypeEnum.Segments
        Me.lednGoalsH.FontSize = 90
        Me.lednGoalsH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lednGoalsH.Location = New System.Drawing.Point(236, 156)
        Me.lednGoalsH.MaxValue = CType(99, Long)
        Me.lednGoalsH.Name = "lednGoalsH"
        Me.lednGoalsH.PaddingHoriz = 7
        Me.lednGoalsH.PaddingVertical = 7
        Me.lednGoalsH.Size = New System.Drawing.Size(129, 104)
        Me.lednGoalsH.Spacing = 15
        Me.lednGoalsH.TabIndex = 2
        Me.lednGoalsH.Text = "18"
        '
        'lednGoalsV
        '
        Me.lednGoalsV.BackColor = System.Drawing.Color.Black
        Me.lednGoalsV.DigitType = MD.LED.LEDTypeEnum.Segments
        Me.lednGoalsV.FontSize = 90
        Me.lednGoalsV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lednGoalsV.Location = New System.Drawing.Point(236, 343)
        Me.lednGoalsV.MaxValue = CType(99, Long)
        Me.lednGoalsV.Name = "lednGoalsV"
        Me.lednGoalsV.PaddingHoriz = 7
        Me.lednGoalsV.PaddingVertical = 7
        Me.lednGoalsV.Size = New System.Drawing.Size(129, 104)
        Me.lednGoalsV.Spacing = 15
        Me.lednGoalsV.TabIndex = 4
        Me.lednGoalsV.Text = "18"
        '
        'lednBehindsH
        '
        Me.lednBehindsH.BackColor = System.Drawing.Color.Black
        Me.lednBehindsH.DigitType = MD.LED.LEDTypeEnum.Segments
        Me.lednBehindsH.FontSize = 90
        Me.lednBehindsH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lednBehindsH.Location = New System.Drawing.Point(484, 156)
        Me.lednBehindsH.MaxValue = CType(99, Long)
        Me.lednBehindsH.Name = "lednBehindsH"
        Me.lednBehindsH.PaddingHoriz = 7
        Me.lednBehindsH.PaddingVertical = 7
        Me.lednBehindsH.Size = New System.Drawing.Size(129, 104)
        Me.lednBehindsH.Spacing = 15
        Me.lednBehindsH.TabIndex = 3
        Me.lednBehindsH.Text = "8"
        '
        'lednBehindsV
        '
        Me.lednBehindsV.BackColor = System.Drawing.Color.Black
        Me.lednBehindsV.DigitType = MD.LED.LEDTypeEnum.Segments
        Me.lednBehindsV.FontSize = 90
        Me.lednBehindsV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lednBehindsV.Location = New System.Drawing.Point(484, 343)
        Me.lednBehindsV.MaxValue = CType(99, Long)
        Me.lednBehindsV.Name = "lednBehindsV"
        Me.lednBehindsV.PaddingHoriz = 7
        Me.lednBehindsV.PaddingVertical = 7
        Me.lednBehindsV.Size = New System.Drawing.Size(129, 104)
        Me.lednBehindsV.Spacing = 15
        Me.lednBehindsV.TabIndex = 5
        Me.lednBehindsV.Text = "8"
        '
        'lednPointsH
        '
        Me.lednPointsH.BackColor = System.Drawing.Color.Black
        Me.lednPointsH.DigitType = MD.LED.LEDTypeEnum.Segments
        Me.lednPointsH.FontSize = 90
        Me.lednPointsH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lednPointsH.Location = New System.Drawing.Point(720, 156)
        Me.lednPointsH.MaxValue = CType(999, Long)
        Me.lednPointsH.Name = "lednPointsH"
        Me.lednPointsH.PaddingHoriz = 7
        Me.lednPointsH.PaddingVertical = 7
        Me.lednPointsH.Size = New System.Drawing.Size(194, 104)
        Me.lednPointsH.Spacing = 15
        Me.lednPointsH.TabIndex = 4
        Me.lednPointsH.TabStop = False
        Me.lednPointsH.Text = "116"
        '
        'lednPointsV
        '
        Me.lednPointsV.BackColor = System.Drawing.Color.Black
        Me.lednPointsV.DigitType = MD.LED.LEDTypeEnum.Segments
        Me.lednPointsV.FontSize = 90
        Me.lednPointsV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lednPointsV.Location = New System.Drawing.Point(720, 343)
        Me.lednPointsV.MaxValue = CType(999, Long)
        Me.lednPointsV.Name = "lednPointsV"
        Me.lednPointsV.PaddingHoriz = 7
        Me.lednPointsV.PaddingVertical = 7
        Me.lednPointsV.Size = New System.Drawing.Size(194, 104)
        Me.lednPointsV.Spacing = 15
        Me.lednPointsV.TabIndex = 7
        Me.lednPointsV.TabStop = False
        Me.lednPointsV.Text = "116"
        '
        'ledtPeriodTime
        '
        Me.ledtPeriodTime.BackColor = System.Drawing.Color.Black
        Me.ledtPeriodTime.DigitType = MD.LED.LEDTypeEnum.Segments
        Me.ledtPeriodTime.FontSize = 50
        Me.ledtPeriodTime.ForeColor = System.Drawing.Color.Red
        Me.ledtPeriodTime.Location = New System.Drawing.Point(606, 9)
        Me.ledtPeriodTime.Name = "ledtPeriodTime"
        Me.ledtPeriodTime.PaddingHoriz = 7
        Me.ledtPeriodTime.PaddingSeparator = 10
        Me.ledtPeriodTime.PaddingVertical = 7
        Me.ledtPeriodTime.Parts = New Long() {CType(99, Long), CType(99, Long)}
        Me.ledtPeriodTime.SeparatorColor = System.Drawing.Color.White
        Me.ledtPeriodTime.ShowSeparators = True
        Me.ledtPeriodTime.Size = New System.Drawing.Size(182, 64)
        Me.ledtPeriodTime.Spacing = 15
        Me.ledtPeriodTime.TabIndex = 1
        Me.ledtPeriodTime.Text = "1:23.45"
        Me.ledtPeriodTime.TextMode = MD.LED.LEDTime.TextModeEnum.Interpreted
        '
        'picTeamLogoH
        '
        Me.picTeamLogoH.ErrorImage = Nothing
        Me.picTeamLogoH.Location = New System.Drawing.Point(27, 86)
        Me.picTeamLogoH.Name = "picTeamLogoH"
        Me.picTeamLogoH.Size = New System.Drawing.Size(170, 172)
        Me.picTeamLogoH.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picTeamLogoH.TabIndex = 10
        Me.picTeamLogoH.TabStop = False
        '
        'picTeamLogoV
        '
        Me.picTeamLogoV.ErrorImage = Nothing
        Me.picTeamLogoV.Location = New System.Drawing.Point(27, 275)
        Me.picTeamLogoV.Name = "picTeamLogoV"
        Me.picTeamLogoV.Size = New System.Drawing.Size(170, 172)
        Me.picTeamLogoV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picTeamLogoV.TabIndex = 11
        Me.picTeamLogoV.TabStop = False
        '
        'lblTeamNameV
        '
        Me.lblTeamNameV.Font = New System.Drawing.Font("Arial", 47.0!, System.Drawing.FontStyle.Bold)
        Me.lblTeamNameV.ForeColor = System.Drawing.Color.White
        Me.lblTeamNameV.Location = New System.Drawing.Point(214, 264)
        Me.lblTeamNameV.Name = "lblTeamNameV"
        Me.lblTeamNameV.Size = New System.Drawing.Size(740, 77)
        Me.lblTeamNameV.TabIndex = 12
        Me.lblTeamNameV.Text = "Northvale"
        Me.lblTeamNameV.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTeamNameH
        '
        Me.lblTeamNameH.Font = New System.Drawing.Font("Arial", 47.0!, System.Drawing.FontStyle.Bold)
        Me.lblTeamNameH.ForeColor = System.Drawing.Color.White
        Me.lblTeamNameH.Location = New System.Drawing.Point(214, 77)
        Me.lblTeamNameH.Name = "lblTeamNameH"
        Me.lblTeamNameH.Size = New System.Drawing.Size(740, 77)
        Me.lblTeamNameH.TabIndex = 13
        Me.lblTeamNameH.Text = "Eastbrook"
        Me.lblTeamNameH.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblQuarter
        '
        Me.lblQuarter.AutoSize = True
        Me.lblQuarter.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuarter.ForeColor = System.Drawing.Color.White
        Me.lblQuarter.Location = New System.Drawing.Point(49, 467)
        Me.lblQuarter.Name = "lblQuarter"
        Me.lblQuarter.Size = New System.Drawing.Size(113, 51)
        Me.lblQuarter.TabIndex = 14
        Me.lblQuarter.Text = "QTR"
        '
        'lblCreatedBy
        '
        Me.lblCreatedBy.AutoSize = True
        Me.lblCreatedBy.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreatedBy.ForeColor = System.Drawing.Color.White
        Me.lblCreatedBy.Location = New System.Drawing.Point(275, 477)
        Me.lblCreatedBy.Name = "lblCreatedBy"
        Me.lblCreatedBy.Size = New System.Drawing.Size(392, 37)
        Me.lblCreatedBy.TabIndex = 15
        Me.lblCreatedBy.Text = "BelnoDex.com"
        '
        'MyHighlight
        '
        Me.MyHighlight.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MyHighlight.HideHighlight = False
        Me.MyHighlight.Location = New System.Drawing.Point(388, 185)
        Me.MyHighlight.Name = "MyHighlight"
        Me.MyHighlight.Size = New System.Drawing.Size(24, 30)
        Me.MyHighlight.TabIndex = 16
        Me.MyHighlight.TabStop = False
        Me.MyHighlight.Thickness = CType(0, Long)
        Me.MyHighlight.ThicknessProportion = 1.0!
        '
        'PanelStack1
        '
        Me.PanelStack1.BackColor = System.Drawing.Color.Transparent
        Me.PanelStack1.Controls.Add(Me.pspMain)
        Me.PanelStack1.Controls.Add(Me.pspScrollingText)
        Me.PanelStack1.CurrentPanel = Me.pspScrollingText
        Me.PanelStack1.Location = New System.Drawing.Point(0, 0)
        Me.PanelStack1.Name = "PanelStack1"
        Me.PanelStack1.Panels = New MD.Common.PanelStackPanel() {Me.pspMain, Me.pspScrollingText}
        Me.PanelStack1.Size = New System.Drawing.Size(952, 532)
        Me.PanelStack1.TabIndex = 23
        '
        'pspMain
        '
        Me.pspMain.BackColor = System.Drawing.Color.Transparent
        Me.pspMain.Controls.Add(Me.picTeamLogoH)
        Me.pspMain.Controls.Add(Me.ledtRunningTime)
        Me.pspMain.Controls.Add(Me.ledtTimeOfDay)
        Me.pspMain.Controls.Add(Me.lednPeriod)
        Me.pspMain.Controls.Add(Me.lednGoalsH)
        Me.pspMain.Controls.Add(Me.lednGoalsV)
        Me.pspMain.Controls.Add(Me.lednBehindsH)
        Me.pspMain.Controls.Add(Me.MyHighlight)
        Me.pspMain.Controls.Add(Me.lednBehindsV)
        Me.pspMain.Controls.Add(Me.lblCreatedBy)
        Me.pspMain.Controls.Add(Me.lednPointsH)
        Me.pspMain.Controls.Add(Me.lblQuarter)
        Me.pspMain.Controls.Add(Me.lednPointsV)
        Me.pspMain.Controls.Add(Me.lblTeamNameH)
        Me.pspMain.Controls.Add(Me.ledtPeriodTime)
        Me.pspMain.Controls.Add(Me.lblTeamNameV)
        Me.pspMain.Controls.Add(Me.picTeamLogoV)
        Me.pspMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspMain.Location = New System.Drawing.Point(0, 0)
        Me.pspMain.Name = "pspMain"
        Me.pspMain.Size = New System.Drawing.Size(952, 532)
        Me.pspMain.TabIndex = 0
        '
        'pspScrollingText
        '
        Me.pspScrollingText.BackColor = System.Drawing.Color.Transparent
        Me.pspScrollingText.Controls.Add(Me.lblScrollScore)
        Me.pspScrollingText.Controls.Add(Me.ScrollText)
        Me.pspScrollingText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pspScrollingText.Location = New System.Drawing.Point(0, 0)
        Me.pspScrollingText.Name = "pspScrollingText"
        Me.pspScrollingText.Size = New System.Drawing.Size(952, 532)
        Me.pspScrollingText.TabIndex = 1
        '
        'lblScrollScore
        '
        Me.lblScrollScore.Font = New System.Drawing.Font("Arial", 80.0!, System.Drawing.FontStyle.Bold)
        Me.lblScrollScore.ForeColor = System.Drawing.Color.White
        Me.lblScrollScore.Location = New System.Drawing.Point(12, 322)
        Me.lblScrollScore.Name = "lblScrollScore"
        Me.lblScrollScore.Size = New System.Drawing.Size(927, 140)
        Me.lblScrollScore.TabIndex = 19
        Me.lblScrollScore.Text = "H: 000    V: 000"
        Me.lblScrollScore.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ScrollText
        '
        Me.ScrollText.BackColor = System.Drawing.Color.Black
        Me.ScrollText.Font = New System.Drawing.Font("Microsoft Sans Serif", 74.0!)
        Me.ScrollText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ScrollText.Location = New System.Drawing.Point(13, 71)
        Me.ScrollText.Margin = New System.Windows.Forms.Padding(28, 25, 28, 25)
        Me.ScrollText.MessageSpacing = CType(2, Long)
        Me.ScrollText.Name = "ScrollText"
        Me.ScrollText.Running = True
        Me.ScrollText.ScrollDirection = MD.MessageDisplay.TextScroll.ScrollDirectionEnum.Left
        Me.ScrollText.Size = New System.Drawing.Size(927, 166)
        Me.ScrollText.SpeedDelay = CType(50, Long)
        Me.ScrollText.SpeedDistance = CType(5, Long)
        Me.ScrollText.TabIndex = 18
        '
        'frmScoreboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(952, 532)
        Me.Controls.Add(Me.PanelStack1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmScoreboard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scoreboard - Cricket Scoreboard Pro"
        CType(Me.picTeamLogoH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTeamLogoV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelStack1.ResumeLayout(False)
        Me.pspMain.ResumeLayout(False)
        Me.pspMain.PerformLayout()
        Me.pspScrollingText.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ledtRunningTime As MD.LED.LEDTime
    Friend WithEvents ledtTimeOfDay As MD.LED.LEDTime
    Friend WithEvents lednPeriod As MD.LED.LEDNumber
    Friend WithEvents lednGoalsH As MD.LED.LEDNumber
    Friend WithEvents lednGoalsV As MD.LED.LEDNumber
    Friend WithEvents lednBehindsH As MD.LED.LEDNumber
    Friend WithEvents lednBehindsV As MD.LED.LEDNumber
    Friend WithEvents lednPointsH As MD.LED.LEDNumber
    Friend WithEvents lednPointsV As MD.LED.LEDNumber
    Friend WithEvents ledtPeriodTime As MD.LED.LEDTime
    Friend WithEvents picTeamLogoH As System.Windows.Forms.PictureBox
    Friend WithEvents picTeamLogoV As System.Windows.Forms.PictureBox
    Friend WithEvents lblTeamNameV As System.Windows.Forms.Label
    Friend WithEvents lblTeamNameH As System.Windows.Forms.Label
    Friend WithEvents lblQuarter As System.Windows.Forms.Label
    Friend WithEvents lblCreatedBy As System.Windows.Forms.Label
    Friend WithEvents MyHighlight As MD.Common.Highlight
    Friend WithEvents PanelStack1 As MD.Common.PanelStack
    Friend WithEvents pspMain As MD.Common.PanelStackPanel
    Friend WithEvents pspScrollingText As MD.Common.PanelStackPanel
    Friend WithEvents lblScrollScore As System.Windows.Forms.Label
    Friend WithEvents ScrollText As MD.MessageDisplay.TextScroll

End Class
