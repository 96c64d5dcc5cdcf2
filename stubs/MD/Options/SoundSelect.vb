' Stand-in for the maker's shared options library, written from this program's callers.
Namespace Options

    ''' <summary>
    ''' A label over a box with a sound file's name, and Change, Clear and Default buttons.
    ''' SoundChanged is raised whenever Sound takes a new value, from the buttons or from code.
    ''' Default only raises DefaultClicked: the form looks up the default and sets Sound.
    ''' </summary>
    Public Class SoundSelect
        Inherits UserControl

        Private lblSound As New Label
        Private txtFileName As New TextBox
        Private WithEvents btnChange As New Button
        Private WithEvents btnClear As New Button
        Private WithEvents btnDefault As New Button
        Private m_Sound As String
        Private m_FileNameWidth As Long

        Public Event SoundChanged(ByRef sender As SoundSelect, ByVal NewSound As String)
        Public Event DefaultClicked(ByRef sender As SoundSelect)

        Public Sub New()
            lblSound.SetBounds(0, 0, 300, 15)
            txtFileName.ReadOnly = True
            btnChange.Text = "Change"
            btnClear.Text = "Clear"
            btnDefault.Text = "Default"
            Controls.Add(lblSound)
            Controls.Add(txtFileName)
            Controls.Add(btnChange)
            Controls.Add(btnClear)
            Controls.Add(btnDefault)
            FileNameWidth = 100
        End Sub

        ''' <summary>
        ''' The sound file's path, or "" for none. The box shows only the file's name.
        ''' </summary>
        Public Property Sound As String
            Get
                Return m_Sound
            End Get
            Set(ByVal value As String)
                If value = m_Sound Then Exit Property
                m_Sound = value
                txtFileName.Text = IO.Path.GetFileName(value)
                RaiseEvent SoundChanged(Me, value)
            End Set
        End Property

        Public Property SoundLabel As String
            Get
                Return lblSound.Text
            End Get
            Set(ByVal value As String)
                lblSound.Text = value
            End Set
        End Property

        ''' <summary>
        ''' The width of the file name box. The buttons sit to its right.
        ''' </summary>
        Public Property FileNameWidth As Long
            Get
                Return m_FileNameWidth
            End Get
            Set(ByVal value As Long)
                m_FileNameWidth = value
                txtFileName.SetBounds(0, 17, value, 20)
                btnChange.SetBounds(value + 3, 16, 75, 23)
                btnClear.SetBounds(value + 81, 16, 75, 23)
                btnDefault.SetBounds(value + 159, 16, 75, 23)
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

        Public Property DefaultButtonText As String
            Get
                Return btnDefault.Text
            End Get
            Set(ByVal value As String)
                btnDefault.Text = value
            End Set
        End Property

        Private Sub btnChange_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnChange.Click
            Using Dialog As New OpenFileDialog
                Dialog.Filter = "Sounds (*.wav)|*.wav|All files|*.*"
                If Dialog.ShowDialog(Me) = DialogResult.OK Then Sound = Dialog.FileName
            End Using
        End Sub

        Private Sub btnClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClear.Click
            Sound = ""
        End Sub

        Private Sub btnDefault_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDefault.Click
            RaiseEvent DefaultClicked(Me)
        End Sub

    End Class

End Namespace
