' Stand-in for the maker's shared options library, written from this program's callers.
Namespace Options

    ''' <summary>
    ''' A label and a text box. Text is the box's text, and TextChanged and KeyPress are raised
    ''' from the box with the box's own event args, so a KeyPress handler that sets e.Handled keeps
    ''' the character out of the box.
    ''' </summary>
    Public Class TextSelect
        Inherits UserControl

        Private lblText As New Label
        Private WithEvents txtText As New TextBox
        Private m_LabelWidth As Integer = 100
        Private m_BoxWidth As Integer = 100

        Public Shadows Event TextChanged As EventHandler
        Public Shadows Event KeyPress As KeyPressEventHandler

        Public Sub New()
            lblText.TextAlign = ContentAlignment.MiddleLeft
            Controls.Add(lblText)
            Controls.Add(txtText)
            Arrange()
        End Sub

        Public Overrides Property Text As String
            Get
                ' The base constructor reads Text before the box is made.
                If txtText Is Nothing Then Return ""
                Return txtText.Text
            End Get
            Set(ByVal value As String)
                txtText.Text = value
            End Set
        End Property

        Public Property TextLabel As String
            Get
                Return lblText.Text
            End Get
            Set(ByVal value As String)
                lblText.Text = value
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return txtText.MaxLength
            End Get
            Set(ByVal value As Integer)
                txtText.MaxLength = value
            End Set
        End Property

        Public Property LabelWidth As Integer
            Get
                Return m_LabelWidth
            End Get
            Set(ByVal value As Integer)
                m_LabelWidth = value
                Arrange()
            End Set
        End Property

        Public Property BoxWidth As Integer
            Get
                Return m_BoxWidth
            End Get
            Set(ByVal value As Integer)
                m_BoxWidth = value
                Arrange()
            End Set
        End Property

        Private Sub Arrange()
            lblText.SetBounds(0, 0, m_LabelWidth, Height)
            txtText.SetBounds(m_LabelWidth, 0, m_BoxWidth, Height)
        End Sub

        Private Sub TextSelect_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
            Arrange()
        End Sub

        Private Sub txtText_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtText.TextChanged
            RaiseEvent TextChanged(Me, e)
        End Sub

        Private Sub txtText_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtText.KeyPress
            RaiseEvent KeyPress(Me, e)
        End Sub

    End Class

End Namespace
