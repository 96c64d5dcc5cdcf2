<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBatsmanOut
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBatsmanOut))
        Me.lblBatsman = New System.Windows.Forms.Label
        Me.lstBatsman = New System.Windows.Forms.ListBox
        Me.lblHowOut = New System.Windows.Forms.Label
        Me.cboHowOut = New System.Windows.Forms.ComboBox
        Me.lblFielder = New System.Windows.Forms.Label
        Me.lstFielder = New System.Windows.Forms.ListBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblBatsman
        '
        Me.lblBatsman.AutoSize = True
        Me.lblBatsman.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatsman.Location = New System.Drawing.Point(12, 9)
        Me.lblBatsman.Name = "lblBatsman"
        Me.lblBatsman.Size = New System.Drawing.Size(83, 13)
        Me.lblBatsman.TabIndex = 6
        Me.lblBatsman.Text = "Batsman Out:"
        '
        'lstBatsman
        '
        Me.lstBatsman.FormattingEnabled = True
        Me.lstBatsman.Location = New System.Drawing.Point(12, 25)
        Me.lstBatsman.Name = "lstBatsman"
        Me.lstBatsman.Size = New System.Drawing.Size(276, 30)
        Me.lstBatsman.TabIndex = 0
        '
        'lblHowOut
        '
        Me.lblHowOut.AutoSize = True
        Me.lblHowOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHowOut.Location = New System.Drawing.Point(12, 64)
        Me.lblHowOut.Name = "lblHowOut"
        Me.lblHowOut.Size = New System.Drawing.Size(57, 13)
        Me.lblHowOut.TabIndex = 7
        Me.lblHowOut.Text = "How Out:"
        '
        'cboHowOut
        '
        Me.cboHowOut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHowOut.FormattingEnabled = True
        Me.cboHowOut.Items.AddRange(New Object() {"Caught", "Bowled", "Run Out", "Leg Before Wicket", "Caught and Bowled", "Stumped"})
        Me.cboHowOut.Location = New System.Drawing.Point(12, 80)
        Me.cboHowOut.Name = "cboHowOut"
        Me.cboHowOut.Size = New System.Drawing.Size(276, 21)
        Me.cboHowOut.TabIndex = 1
        '
        'lblFielder
        '
        Me.lblFielder.AutoSize = True
        Me.lblFielder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFielder.Location = New System.Drawing.Point(12, 110)
        Me.lblFielder.Name = "lblFielder"
        Me.lblFielder.Size = New System.Drawing.Size(50, 13)
        Me.lblFielder.TabIndex = 8
        Me.lblFielder.Text = "Fielder:"
        '
        'lstFielder
        '
        Me.lstFielder.FormattingEnabled = True
        Me.lstFielder.Location = New System.Drawing.Point(12, 126)
        Me.lstFielder.Name = "lstFielder"
        Me.lstFielder.Size = New System.Drawing.Size(276, 160)
        Me.lstFielder.TabIndex = 2
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(132, 295)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(213, 295)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmBatsmanOut
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(300, 330)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lstFielder)
        Me.Controls.Add(Me.lblFielder)
        Me.Controls.Add(Me.cboHowOut)
        Me.Controls.Add(Me.lblHowOut)
        Me.Controls.Add(Me.lstBatsman)
        Me.Controls.Add(Me.lblBatsman)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBatsmanOut"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Batsman Out"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblBatsman As System.Windows.Forms.Label
    Friend WithEvents lstBatsman As System.Windows.Forms.ListBox
    Friend WithEvents lblHowOut As System.Windows.Forms.Label
    Friend WithEvents cboHowOut As System.Windows.Forms.ComboBox
    Friend WithEvents lblFielder As System.Windows.Forms.Label
    Friend WithEvents lstFielder As System.Windows.Forms.ListBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
