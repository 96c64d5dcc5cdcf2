<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBallBowled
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBallBowled))
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblBatsman = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtBatsman2 = New System.Windows.Forms.TextBox
        Me.txtBatsman1 = New System.Windows.Forms.TextBox
        Me.btnWicket1Remove = New System.Windows.Forms.Button
        Me.btnWicket2Remove = New System.Windows.Forms.Button
        Me.btnBatsmanOut = New System.Windows.Forms.Button
        Me.UcBall1 = New Cricket_Scoreboard_Pro.ucBall
        Me.SuspendLayout()
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(462, 257)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(28, 257)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblBatsman
        '
        Me.lblBatsman.AutoSize = True
        Me.lblBatsman.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsman.Location = New System.Drawing.Point(270, 154)
        Me.lblBatsman.Name = "lblBatsman"
        Me.lblBatsman.Size = New System.Drawing.Size(83, 13)
        Me.lblBatsman.TabIndex = 72
        Me.lblBatsman.Text = "Batsman Out:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(270, 193)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Batsman Out:"
        '
        'txtBatsman2
        '
        Me.txtBatsman2.Enabled = False
        Me.txtBatsman2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBatsman2.Location = New System.Drawing.Point(359, 190)
        Me.txtBatsman2.Name = "txtBatsman2"
        Me.txtBatsman2.Size = New System.Drawing.Size(97, 20)
        Me.txtBatsman2.TabIndex = 79
        Me.txtBatsman2.Text = "B. Smith"
        '
        'txtBatsman1
        '
        Me.txtBatsman1.Enabled = False
        Me.txtBatsman1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBatsman1.Location = New System.Drawing.Point(359, 151)
        Me.txtBatsman1.Name = "txtBatsman1"
        Me.txtBatsman1.Size = New System.Drawing.Size(97, 20)
        Me.txtBatsman1.TabIndex = 78
        Me.txtBatsman1.Text = "J. Smith"
        '
        'btnWicket1Remove
        '
        Me.btnWicket1Remove.BackColor = System.Drawing.Color.Transparent
        Me.btnWicket1Remove.Location = New System.Drawing.Point(462, 149)
        Me.btnWicket1Remove.Name = "btnWicket1Remove"
        Me.btnWicket1Remove.Size = New System.Drawing.Size(75, 23)
        Me.btnWicket1Remove.TabIndex = 80
        Me.btnWicket1Remove.Text = "Remove"
        Me.btnWicket1Remove.UseVisualStyleBackColor = True
        '
        'btnWicket2Remove
        '
        Me.btnWicket2Remove.BackColor = System.Drawing.Color.Transparent
        Me.btnWicket2Remove.Location = New System.Drawing.Point(462, 188)
        Me.btnWicket2Remove.Name = "btnWicket2Remove"
        Me.btnWicket2Remove.Size = New System.Drawing.Size(75, 23)
        Me.btnWicket2Remove.TabIndex = 81
        Me.btnWicket2Remove.Text = "Remove"
        Me.btnWicket2Remove.UseVisualStyleBackColor = True
        '
        'btnBatsmanOut
        '
        Me.btnBatsmanOut.BackColor = System.Drawing.Color.Transparent
        Me.btnBatsmanOut.Location = New System.Drawing.Point(95, 163)
        Me.btnBatsmanOut.Name = "btnBatsmanOut"
        Me.btnBatsmanOut.Size = New System.Drawing.Size(90, 29)
        Me.btnBatsmanOut.TabIndex = 82
        Me.btnBatsmanOut.TabStop = False
        Me.btnBatsmanOut.Text = "Batsman Out"
        Me.btnBatsmanOut.UseVisualStyleBackColor = True
        '
        'UcBall1
        '
        Me.UcBall1.Byes = CType(0, Long)
        Me.UcBall1.LegByes = CType(0, Long)
        Me.UcBall1.Location = New System.Drawing.Point(28, 57)
        Me.UcBall1.Name = "UcBall1"
        Me.UcBall1.NoBalls = CType(0, Long)
        Me.UcBall1.Score1s = CType(0, Long)
        Me.UcBall1.Score4s = CType(0, Long)
        Me.UcBall1.Score6s = CType(0, Long)
        Me.UcBall1.Size = New System.Drawing.Size(509, 59)
        Me.UcBall1.TabIndex = 4
        Me.UcBall1.Wides = CType(0, Long)
        '
        'frmBallBowled
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(565, 305)
        Me.Controls.Add(Me.btnBatsmanOut)
        Me.Controls.Add(Me.btnWicket2Remove)
        Me.Controls.Add(Me.btnWicket1Remove)
        Me.Controls.Add(Me.txtBatsman2)
        Me.Controls.Add(Me.txtBatsman1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblBatsman)
        Me.Controls.Add(Me.UcBall1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBallBowled"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ball Bowled"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents UcBall1 As Cricket_Scoreboard_Pro.ucBall
    Friend WithEvents lblBatsman As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBatsman2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBatsman1 As System.Windows.Forms.TextBox
    Friend WithEvents btnWicket1Remove As System.Windows.Forms.Button
    Friend WithEvents btnWicket2Remove As System.Windows.Forms.Button
    Friend WithEvents btnBatsmanOut As System.Windows.Forms.Button
End Class
