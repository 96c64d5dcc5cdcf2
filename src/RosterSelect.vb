''' <summary>
''' Shows a roster file path with a button to choose another. FileChanged is raised whenever the
''' path takes a new value, whether picked by the user or set by the owning form; frmNewGame
''' relies on this to rebuild its toss and batting lists once both files are set at load.
''' Setting the same value again (such as the designer's Nothing) raises nothing.
''' </summary>
Friend Class RosterSelect
    Private mRosterFile As String = Nothing

    Public Event FileChanged(ByRef FileName As String)

    Public Property RosterFile() As String
        Get
            Return mRosterFile
        End Get
        Set(ByVal value As String)
            If String.Equals(mRosterFile, value) Then Exit Property
            mRosterFile = value
            txtFile.Text = value
            RaiseEvent FileChanged(mRosterFile)
        End Set
    End Property

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If ofdRoster.ShowDialog(Me) = DialogResult.OK Then
            RosterFile = ofdRoster.FileName
        End If
    End Sub
End Class
