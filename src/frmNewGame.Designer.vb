<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewGame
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewGame))
        Me.tsTeamNameHome = New GALRARIX.Options.TextSelect
        Me.tsTeamNameVisitor = New GALRARIX.Options.TextSelect
        Me.psTeamLogoHome = New GALRARIX.Options.PictureSelect
        Me.psTeamLogoVisitor = New GALRARIX.Options.PictureSelect
        Me.tsGameName = New GALRARIX.Options.TextSelect
        Me.lblRosterFileVisitorLabel = New System.Windows.Forms.Label
        Me.lblRosterFileHomeLabel = New System.Windows.Forms.Label
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.tsUmpires = New GALRARIX.Options.TextSelect
        Me.tsTeamCaptainHome = New GALRARIX.Options.TextSelect
        Me.tsTeamCaptainVisitor = New GALRARIX.Options.TextSelect
        Me.lstTossWonBy = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextSelect1 = New GALRARIX.Options.TextSelect
        Me.TextSelect2 = New GALRARIX.Options.TextSelect
        Me.lstBattingFirst = New System.Windows.Forms.ListBox
        Me.rsRosterVisitor = New Cricket_Scoreboard_Pro.RosterSelect
        Me.rsRosterHome = New Cricket_Scoreboard_Pro.RosterSelect
        Me.SuspendLayout()
        '
        'tsTeamNameHome
        '
        Me.tsTeamNameHome.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.tsTeamNameHome.BackColor = System.Drawing.Color.Transparent
        Me.tsTeamNameHome.BoxWidth = 225
        Me.tsTeamNameHome.LabelWidth = 130
        Me.tsTeamNameHome.Location = New System.Drawing.Point(28, 61)
        Me.tsTeamNameHome.MaxLength = 13
        Me.tsTeamNameHome.Name = "tsTeamNameHome"
        Me.tsTeamNameHome.Size = New System.Drawing.Size(355, 20)
        Me.tsTeamNameHome.TabIndex = 2
        Me.tsTeamNameHome.Text = Nothing
        Me.tsTeamNameHome.TextLabel = "Home team name:"
        '
        'tsTeamNameVisitor
        '
        Me.tsTeamNameVisitor.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.tsTeamNameVisitor.BackColor = System.Drawing.Color.Transparent
        Me.tsTeamNameVisitor.BoxWidth = 225
        Me.tsTeamNameVisitor.LabelWidth = 130
        Me.tsTeamNameVisitor.Location = New System.Drawing.Point(418, 61)
        Me.tsTeamNameVisitor.MaxLength = 13
        Me.tsTeamNameVisitor.Name = "tsTeamNameVisitor"
        Me.tsTeamNameVisitor.Size = New System.Drawing.Size(355, 20)
        Me.tsTeamNameVisitor.TabIndex = 8
        Me.tsTeamNameVisitor.Text = Nothing
        Me.tsTeamNameVisitor.TextLabel = "Visitor team name:"
        '
        'psTeamLogoHome
        '
        Me.psTeamLogoHome.BackColor = System.Drawing.Color.Transparent
        Me.psTeamLogoHome.ChangeButtonText = "Change"
        Me.psTeamLogoHome.ClearButtonText = "Clear"
        Me.psTeamLogoHome.Location = New System.Drawing.Point(142, 415)
        Me.psTeamLogoHome.Name = "psTeamLogoHome"
        Me.psTeamLogoHome.Picture = Nothing
        Me.psTeamLogoHome.PictureLabel = "Picture:"
        Me.psTeamLogoHome.PictureSize = New System.Drawing.Size(75, 75)
        Me.psTeamLogoHome.Size = New System.Drawing.Size(138, 91)
        Me.psTeamLogoHome.TabIndex = 3
        '
        'psTeamLogoVisitor
        '
        Me.psTeamLogoVisitor.BackColor = System.Drawing.Color.Transparent
        Me.psTeamLogoVisitor.ChangeButtonText = "Change"
        Me.psTeamLogoVisitor.ClearButtonText = "Clear"
        Me.psTeamLogoVisitor.Location = New System.Drawing.Point(519, 415)
        Me.psTeamLogoVisitor.Name = "psTeamLogoVisitor"
        Me.psTeamLogoVisitor.Picture = Nothing
        Me.psTeamLogoVisitor.PictureLabel = "Picture:"
        Me.psTeamLogoVisitor.PictureSize = New System.Drawing.Size(75, 75)
        Me.psTeamLogoVisitor.Size = New System.Drawing.Size(138, 91)
        Me.psTeamLogoVisitor.TabIndex = 9
        '
        'tsGameName
        '
        Me.tsGameName.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.tsGameName.BackColor = System.Drawing.Color.Transparent
        Me.tsGameName.BoxWidth = 400
        Me.tsGameName.LabelWidth = 95
        Me.tsGameName.Location = New System.Drawing.Point(246, 613)
        Me.tsGameName.MaxLength = 32767
        Me.tsGameName.Name = "tsGameName"
        Me.tsGameName.Size = New System.Drawing.Size(495, 20)
        Me.tsGameName.TabIndex = 1
        Me.tsGameName.Text = Nothing
        Me.tsGameName.TextLabel = "Game name:"
        '
        'lblRosterFileVisitorLabel
        '
        Me.lblRosterFileVisitorLabel.AutoSize = True
        Me.lblRosterFileVisitorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRosterFileVisitorLabel.Location = New System.Drawing.Point(419, 101)
        Me.lblRosterFileVisitorLabel.Name = "lblRosterFileVisitorLabel"
        Me.lblRosterFileVisitorLabel.Size = New System.Drawing.Size(133, 13)
        Me.lblRosterFileVisitorLabel.TabIndex = 10
        Me.lblRosterFileVisitorLabel.Text = "Visitor team sheet file:"
        '
        'lblRosterFileHomeLabel
        '
        Me.lblRosterFileHomeLabel.AutoSize = True
        Me.lblRosterFileHomeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRosterFileHomeLabel.Location = New System.Drawing.Point(29, 101)
        Me.lblRosterFileHomeLabel.Name = "lblRosterFileHomeLabel"
        Me.lblRosterFileHomeLabel.Size = New System.Drawing.Size(130, 13)
        Me.lblRosterFileHomeLabel.TabIndex = 4
        Me.lblRosterFileHomeLabel.Text = "Home team sheet file:"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(374, 247)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 14
        Me.btnOk.Text = "&OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(455, 247)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(807, 295)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 400
        Me.LineShape1.X2 = 400
        Me.LineShape1.Y1 = 47
        Me.LineShape1.Y2 = 175
        '
        'tsUmpires
        '
        Me.tsUmpires.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.tsUmpires.BackColor = System.Drawing.Color.Transparent
        Me.tsUmpires.BoxWidth = 400
        Me.tsUmpires.LabelWidth = 95
        Me.tsUmpires.Location = New System.Drawing.Point(246, 641)
        Me.tsUmpires.MaxLength = 32767
        Me.tsUmpires.Name = "tsUmpires"
        Me.tsUmpires.Size = New System.Drawing.Size(495, 20)
        Me.tsUmpires.TabIndex = 18
        Me.tsUmpires.Text = Nothing
        Me.tsUmpires.TextLabel = "Umpire names:"
        '
        'tsTeamCaptainHome
        '
        Me.tsTeamCaptainHome.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.tsTeamCaptainHome.BackColor = System.Drawing.Color.Transparent
        Me.tsTeamCaptainHome.BoxWidth = 225
        Me.tsTeamCaptainHome.LabelWidth = 130
        Me.tsTeamCaptainHome.Location = New System.Drawing.Point(29, 525)
        Me.tsTeamCaptainHome.MaxLength = 24
        Me.tsTeamCaptainHome.Name = "tsTeamCaptainHome"
        Me.tsTeamCaptainHome.Size = New System.Drawing.Size(355, 20)
        Me.tsTeamCaptainHome.TabIndex = 19
        Me.tsTeamCaptainHome.Text = Nothing
        Me.tsTeamCaptainHome.TextLabel = "Home captain name:"
        '
        'tsTeamCaptainVisitor
        '
        Me.tsTeamCaptainVisitor.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.tsTeamCaptainVisitor.BackColor = System.Drawing.Color.Transparent
        Me.tsTeamCaptainVisitor.BoxWidth = 225
        Me.tsTeamCaptainVisitor.LabelWidth = 130
        Me.tsTeamCaptainVisitor.Location = New System.Drawing.Point(422, 525)
        Me.tsTeamCaptainVisitor.MaxLength = 24
        Me.tsTeamCaptainVisitor.Name = "tsTeamCaptainVisitor"
        Me.tsTeamCaptainVisitor.Size = New System.Drawing.Size(355, 20)
        Me.tsTeamCaptainVisitor.TabIndex = 20
        Me.tsTeamCaptainVisitor.Text = Nothing
        Me.tsTeamCaptainVisitor.TextLabel = "Visitor captain name:"
        '
        'lstTossWonBy
        '
        Me.lstTossWonBy.FormattingEnabled = True
        Me.lstTossWonBy.Items.AddRange(New Object() {"Home Team (Oakbridge)", "Visitor Team (Elmhurst)"})
        Me.lstTossWonBy.Location = New System.Drawing.Point(343, 370)
        Me.lstTossWonBy.Name = "lstTossWonBy"
        Me.lstTossWonBy.Size = New System.Drawing.Size(202, 30)
        Me.lstTossWonBy.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(255, 370)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Toss won by:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(261, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Batting first:"
        '
        'TextSelect1
        '
        Me.TextSelect1.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.TextSelect1.BackColor = System.Drawing.Color.Transparent
        Me.TextSelect1.BoxWidth = 225
        Me.TextSelect1.LabelWidth = 130
        Me.TextSelect1.Location = New System.Drawing.Point(419, 566)
        Me.TextSelect1.MaxLength = 24
        Me.TextSelect1.Name = "TextSelect1"
        Me.TextSelect1.Size = New System.Drawing.Size(355, 20)
        Me.TextSelect1.TabIndex = 26
        Me.TextSelect1.Text = Nothing
        Me.TextSelect1.TextLabel = "Visitor wicket keeper:"
        '
        'TextSelect2
        '
        Me.TextSelect2.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.TextSelect2.BackColor = System.Drawing.Color.Transparent
        Me.TextSelect2.BoxWidth = 225
        Me.TextSelect2.LabelWidth = 130
        Me.TextSelect2.Location = New System.Drawing.Point(29, 566)
        Me.TextSelect2.MaxLength = 24
        Me.TextSelect2.Name = "TextSelect2"
        Me.TextSelect2.Size = New System.Drawing.Size(355, 20)
        Me.TextSelect2.TabIndex = 25
        Me.TextSelect2.Text = Nothing
        Me.TextSelect2.TextLabel = "Home wicket keeper:"
        '
        'lstBattingFirst
        '
        Me.lstBattingFirst.FormattingEnabled = True
        Me.lstBattingFirst.Items.AddRange(New Object() {"Home Team (Oakbridge)", "Visitor Team (Elmhurst)"})
        Me.lstBattingFirst.Location = New System.Drawing.Point(343, 200)
        Me.lstBattingFirst.Name = "lstBattingFirst"
        Me.lstBattingFirst.Size = New System.Drawing.Size(202, 30)
        Me.lstBattingFirst.TabIndex = 27
        '
        'rsRosterVisitor
        '
        Me.rsRosterVisitor.Location = New System.Drawing.Point(556, 101)
        Me.rsRosterVisitor.Name = "rsRosterVisitor"
        Me.rsRosterVisitor.RosterFile = Nothing
        Me.rsRosterVisitor.Size = New System.Drawing.Size(200, 44)
        Me.rsRosterVisitor.TabIndex = 17
        '
        'rsRosterHome
        '
        Me.rsRosterHome.Location = New System.Drawing.Point(166, 101)
        Me.rsRosterHome.Name = "rsRosterHome"
        Me.rsRosterHome.RosterFile = Nothing
        Me.rsRosterHome.Size = New System.Drawing.Size(200, 44)
        Me.rsRosterHome.TabIndex = 16
        '
        'frmNewGame
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(807, 295)
        Me.Controls.Add(Me.lstBattingFirst)
        Me.Controls.Add(Me.TextSelect1)
        Me.Controls.Add(Me.TextSelect2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lstTossWonBy)
        Me.Controls.Add(Me.tsTeamCaptainVisitor)
        Me.Controls.Add(Me.tsTeamCaptainHome)
        Me.Controls.Add(Me.tsUmpires)
        Me.Controls.Add(Me.rsRosterVisitor)
        Me.Controls.Add(Me.rsRosterHome)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblRosterFileHomeLabel)
        Me.Controls.Add(Me.lblRosterFileVisitorLabel)
        Me.Controls.Add(Me.tsGameName)
        Me.Controls.Add(Me.psTeamLogoVisitor)
        Me.Controls.Add(Me.psTeamLogoHome)
        Me.Controls.Add(Me.tsTeamNameVisitor)
        Me.Controls.Add(Me.tsTeamNameHome)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewGame"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "New Game - Cricket Scoreboard Pro"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsTeamNameHome As GALRARIX.Options.TextSelect
    Friend WithEvents tsTeamNameVisitor As GALRARIX.Options.TextSelect
    Friend WithEvents psTeamLogoHome As GALRARIX.Options.PictureSelect
    Friend WithEvents psTeamLogoVisitor As GALRARIX.Options.PictureSelect
    Friend WithEvents tsGameName As GALRARIX.Options.TextSelect
    Friend WithEvents lblRosterFileVisitorLabel As System.Windows.Forms.Label
    Friend WithEvents lblRosterFileHomeLabel As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents rsRosterHome As Cricket_Scoreboard_Pro.RosterSelect
    Friend WithEvents rsRosterVisitor As Cricket_Scoreboard_Pro.RosterSelect
    Friend WithEvents tsUmpires As GALRARIX.Options.TextSelect
    Friend WithEvents tsTeamCaptainHome As GALRARIX.Options.TextSelect
    Friend WithEvents tsTeamCaptainVisitor As GALRARIX.Options.TextSelect
    Friend WithEvents lstTossWonBy As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextSelect1 As GALRARIX.Options.TextSelect
    Friend WithEvents TextSelect2 As GALRARIX.Options.TextSelect
    Friend WithEvents lstBattingFirst As System.Windows.Forms.ListBox
End Class
