' Stand-in for the maker's shared options library, written from this program's callers.
Namespace Options

    ''' <summary>
    ''' A label over a colour swatch and a button that opens a ColorDialog. ColorChanged is raised
    ''' only when the user picks a colour; setting SelectedColor in code raises nothing.
    ''' </summary>
    Public Class ColorSelect
        Inherits UserControl

        Private lblColor As New Label
        Private pnlSwatch As New Panel
        Private WithEvents btnChange As New Button
        Private m_SelectedColor As System.Drawing.Color = System.Drawing.Color.Empty

        Public Event ColorChanged(ByVal sender As ColorSelect, ByVal NewColor As System.Drawing.Color)

        Public Sub New()
            lblColor.SetBounds(0, 0, 200, 15)
            pnlSwatch.SetBounds(0, 16, 23, 23)
            pnlSwatch.BorderStyle = BorderStyle.FixedSingle
            btnChange.SetBounds(26, 16, 64, 23)
            btnChange.Text = "Change"
            Controls.Add(lblColor)
            Controls.Add(pnlSwatch)
            Controls.Add(btnChange)
        End Sub

        Public Property ColorLabel As String
            Get
                Return lblColor.Text
            End Get
            Set(ByVal value As String)
                lblColor.Text = value
            End Set
        End Property

        Public Property ChangeButtonText As String
            Get
                Return btnChange.Text
            End Get
            Set(ByVal value As String)
                btnChange.Text = value
            End Set
        End Property

        Public Property SelectedColor As System.Drawing.Color
            Get
                Return m_SelectedColor
            End Get
            Set(ByVal value As System.Drawing.Color)
                m_SelectedColor = value
                pnlSwatch.BackColor = value
            End Set
        End Property

        Private Sub btnChange_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnChange.Click
            Using Dialog As New ColorDialog
                Dialog.Color = SelectedColor
                If Dialog.ShowDialog(Me) = DialogResult.OK Then
                    SelectedColor = Dialog.Color
                    RaiseEvent ColorChanged(Me, Dialog.Color)
                End If
            End Using
        End Sub

    End Class

End Namespace
