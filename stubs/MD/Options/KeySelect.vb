' Stand-in for the maker's shared options library, written from this program's callers.
Namespace Options

    ''' <summary>
    ''' A label and a box that shows a key's name. Click the box (it turns BackColorActive), then
    ''' press a key: KeyChanging is raised first, and the key is taken only if no handler cancels.
    ''' Setting KeyCode in code raises nothing.
    ''' </summary>
    Public Class KeySelect
        Inherits UserControl

        Private lblKey As New Label
        Private WithEvents txtKey As New TextBox
        Private m_KeyCode As Keys = Keys.None
        Private m_BackColorActive As System.Drawing.Color = System.Drawing.Color.Yellow
        Private m_LabelWidth As Long = 150
        Private m_BoxWidth As Long = 100

        Public Event KeyChanging(ByVal sender As KeySelect, ByVal NewKey As Keys, ByRef Cancel As Boolean)

        ''' <summary>
        ''' The action's name, used in messages about this key.
        ''' </summary>
        Public Property KeyName As String = ""

        Public Sub New()
            lblKey.TextAlign = ContentAlignment.MiddleLeft
            txtKey.ReadOnly = True
            txtKey.BackColor = SystemColors.Window
            Controls.Add(lblKey)
            Controls.Add(txtKey)
            Arrange()
        End Sub

        Public Property KeyCode As Keys
            Get
                Return m_KeyCode
            End Get
            Set(ByVal value As Keys)
                m_KeyCode = value
                txtKey.Text = value.ToString()
            End Set
        End Property

        Public Property KeyLabel As String
            Get
                Return lblKey.Text
            End Get
            Set(ByVal value As String)
                lblKey.Text = value
            End Set
        End Property

        Public Property BackColorActive As System.Drawing.Color
            Get
                Return m_BackColorActive
            End Get
            Set(ByVal value As System.Drawing.Color)
                m_BackColorActive = value
            End Set
        End Property

        Public Property LabelWidth As Long
            Get
                Return m_LabelWidth
            End Get
            Set(ByVal value As Long)
                m_LabelWidth = value
                Arrange()
            End Set
        End Property

        Public Property BoxWidth As Long
            Get
                Return m_BoxWidth
            End Get
            Set(ByVal value As Long)
                m_BoxWidth = value
                Arrange()
            End Set
        End Property

        Private Sub Arrange()
            lblKey.SetBounds(0, 0, m_LabelWidth, Height)
            txtKey.SetBounds(m_LabelWidth, 0, m_BoxWidth, Height)
        End Sub

        Private Sub KeySelect_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
            Arrange()
        End Sub

        Private Sub txtKey_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtKey.Enter
            txtKey.BackColor = m_BackColorActive
        End Sub

        Private Sub txtKey_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtKey.Leave
            txtKey.BackColor = SystemColors.Window
        End Sub

        Private Sub txtKey_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtKey.KeyDown
            Dim Cancel As Boolean = False
            e.SuppressKeyPress = True
            RaiseEvent KeyChanging(Me, e.KeyCode, Cancel)
            If Not Cancel Then KeyCode = e.KeyCode
        End Sub

    End Class

End Namespace
