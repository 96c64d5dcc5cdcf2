<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBall
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.btn6 = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.lbl1s = New System.Windows.Forms.Label
        Me.lblWides = New System.Windows.Forms.Label
        Me.lblNoBalls = New System.Windows.Forms.Label
        Me.lblByes = New System.Windows.Forms.Label
        Me.lblLegByes = New System.Windows.Forms.Label
        Me.nud6s = New System.Windows.Forms.NumericUpDown
        Me.nud4s = New System.Windows.Forms.NumericUpDown
        Me.nud1s = New System.Windows.Forms.NumericUpDown
        Me.nudWides = New System.Windows.Forms.NumericUpDown
        Me.nudNoBalls = New System.Windows.Forms.NumericUpDown
        Me.nudByes = New System.Windows.Forms.NumericUpDown
        Me.nudLegByes = New System.Windows.Forms.NumericUpDown
        Me.SuspendLayout()
        '
        'btn6
        '
        Me.btn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Location = New System.Drawing.Point(0, 3)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(64, 25)
        Me.btn6.TabIndex = 0
        Me.btn6.TabStop = False
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Location = New System.Drawing.Point(70, 3)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(64, 25)
        Me.btn4.TabIndex = 2
        Me.btn4.TabStop = False
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'lbl1s
        '
        Me.lbl1s.Location = New System.Drawing.Point(140, 10)
        Me.lbl1s.Name = "lbl1s"
        Me.lbl1s.Size = New System.Drawing.Size(64, 15)
        Me.lbl1s.TabIndex = 4
        Me.lbl1s.Text = "1s"
        Me.lbl1s.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWides
        '
        Me.lblWides.Location = New System.Drawing.Point(210, 10)
        Me.lblWides.Name = "lblWides"
        Me.lblWides.Size = New System.Drawing.Size(64, 15)
        Me.lblWides.TabIndex = 6
        Me.lblWides.Text = "Wides"
        Me.lblWides.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNoBalls
        '
        Me.lblNoBalls.Location = New System.Drawing.Point(280, 10)
        Me.lblNoBalls.Name = "lblNoBalls"
        Me.lblNoBalls.Size = New System.Drawing.Size(64, 15)
        Me.lblNoBalls.TabIndex = 8
        Me.lblNoBalls.Text = "No Balls"
        Me.lblNoBalls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblByes
        '
        Me.lblByes.Location = New System.Drawing.Point(350, 10)
        Me.lblByes.Name = "lblByes"
        Me.lblByes.Size = New System.Drawing.Size(64, 15)
        Me.lblByes.TabIndex = 10
        Me.lblByes.Text = "Byes"
        Me.lblByes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLegByes
        '
        Me.lblLegByes.Location = New System.Drawing.Point(420, 10)
        Me.lblLegByes.Name = "lblLegByes"
        Me.lblLegByes.Size = New System.Drawing.Size(64, 15)
        Me.lblLegByes.TabIndex = 12
        Me.lblLegByes.Text = "Leg Byes"
        Me.lblLegByes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nud6s
        '
        Me.nud6s.Location = New System.Drawing.Point(0, 33)
        Me.nud6s.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nud6s.Name = "nud6s"
        Me.nud6s.Size = New System.Drawing.Size(64, 20)
        Me.nud6s.TabIndex = 1
        Me.nud6s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nud4s
        '
        Me.nud4s.Location = New System.Drawing.Point(70, 33)
        Me.nud4s.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nud4s.Name = "nud4s"
        Me.nud4s.Size = New System.Drawing.Size(64, 20)
        Me.nud4s.TabIndex = 3
        Me.nud4s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nud1s
        '
        Me.nud1s.Location = New System.Drawing.Point(140, 33)
        Me.nud1s.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nud1s.Name = "nud1s"
        Me.nud1s.Size = New System.Drawing.Size(64, 20)
        Me.nud1s.TabIndex = 5
        Me.nud1s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudWides
        '
        Me.nudWides.Location = New System.Drawing.Point(210, 33)
        Me.nudWides.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudWides.Name = "nudWides"
        Me.nudWides.Size = New System.Drawing.Size(64, 20)
        Me.nudWides.TabIndex = 7
        Me.nudWides.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudNoBalls
        '
        Me.nudNoBalls.Location = New System.Drawing.Point(280, 33)
        Me.nudNoBalls.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudNoBalls.Name = "nudNoBalls"
        Me.nudNoBalls.Size = New System.Drawing.Size(64, 20)
        Me.nudNoBalls.TabIndex = 9
        Me.nudNoBalls.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudByes
        '
        Me.nudByes.Location = New System.Drawing.Point(350, 33)
        Me.nudByes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudByes.Name = "nudByes"
        Me.nudByes.Size = New System.Drawing.Size(64, 20)
        Me.nudByes.TabIndex = 11
        Me.nudByes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudLegByes
        '
        Me.nudLegByes.Location = New System.Drawing.Point(420, 33)
        Me.nudLegByes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudLegByes.Name = "nudLegByes"
        Me.nudLegByes.Size = New System.Drawing.Size(64, 20)
        Me.nudLegByes.TabIndex = 13
        Me.nudLegByes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ucBall
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.Controls.Add(Me.nudLegByes)
        Me.Controls.Add(Me.nudByes)
        Me.Controls.Add(Me.nudNoBalls)
        Me.Controls.Add(Me.nudWides)
        Me.Controls.Add(Me.nud1s)
        Me.Controls.Add(Me.nud4s)
        Me.Controls.Add(Me.nud6s)
        Me.Controls.Add(Me.lblLegByes)
        Me.Controls.Add(Me.lblByes)
        Me.Controls.Add(Me.lblNoBalls)
        Me.Controls.Add(Me.lblWides)
        Me.Controls.Add(Me.lbl1s)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn6)
        Me.Name = "ucBall"
        Me.Size = New System.Drawing.Size(494, 59)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents lbl1s As System.Windows.Forms.Label
    Friend WithEvents lblWides As System.Windows.Forms.Label
    Friend WithEvents lblNoBalls As System.Windows.Forms.Label
    Friend WithEvents lblByes As System.Windows.Forms.Label
    Friend WithEvents lblLegByes As System.Windows.Forms.Label
    Friend WithEvents nud6s As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud4s As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud1s As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudWides As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudNoBalls As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudByes As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudLegByes As System.Windows.Forms.NumericUpDown

End Class
