' Stand-in for the maker's shared options library, written from this program's callers.
Namespace Options

    ''' <summary>
    ''' A label over a preview of a picture file, with buttons to choose another file or clear it.
    ''' PictureChanged is raised whenever Picture takes a new value, from the buttons or from code.
    ''' </summary>
    Public Class PictureSelect
        Inherits UserControl

        Private lblPicture As New Label
        Private picPreview As New PictureBox
        Private WithEvents btnChange As New Button
        Private WithEvents btnClear As New Button
        Private m_Picture As String

        Public Event PictureChanged(ByRef sender As PictureSelect, ByVal NewPicture As String)

        Public Sub New()
            lblPicture.SetBounds(0, 0, 200, 15)
            picPreview.BorderStyle = BorderStyle.FixedSingle
            picPreview.SizeMode = PictureBoxSizeMode.Zoom
            btnChange.Text = "Change"
            btnClear.Text = "Clear"
            Controls.Add(lblPicture)
            Controls.Add(picPreview)
            Controls.Add(btnChange)
            Controls.Add(btnClear)
            PictureSize = New Size(75, 75)
        End Sub

        ''' <summary>
        ''' The picture file's path, or "" for none.
        ''' </summary>
        Public Property Picture As String
            Get
                Return m_Picture
            End Get
            Set(ByVal value As String)
                If value = m_Picture Then Exit Property
                m_Picture = value
                picPreview.ImageLocation = value
                RaiseEvent PictureChanged(Me, value)
            End Set
        End Property

        Public Property PictureLabel As String
            Get
                Return lblPicture.Text
            End Get
            Set(ByVal value As String)
                lblPicture.Text = value
            End Set
        End Property

        ''' <summary>
        ''' The preview's size. The buttons sit to its right.
        ''' </summary>
        Public Property PictureSize As Size
            Get
                Return picPreview.Size
            End Get
            Set(ByVal value As Size)
                picPreview.SetBounds(0, 16, value.Width, value.Height)
                btnChange.SetBounds(value.Width + 3, 16, 60, 23)
                btnClear.SetBounds(value.Width + 3, 45, 60, 23)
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

        Public Property ClearButtonText As String
            Get
                Return btnClear.Text
            End Get
            Set(ByVal value As String)
                btnClear.Text = value
            End Set
        End Property

        Private Sub btnChange_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnChange.Click
            Using Dialog As New OpenFileDialog
                Dialog.Filter = "Pictures|*.bmp;*.gif;*.jpg;*.jpeg;*.png|All files|*.*"
                If Dialog.ShowDialog(Me) = DialogResult.OK Then Picture = Dialog.FileName
            End Using
        End Sub

        Private Sub btnClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClear.Click
            Picture = ""
        End Sub

    End Class

End Namespace
