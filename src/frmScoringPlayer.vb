Friend Class frmScoringPlayer

    ''' <summary>
    ''' Returns the number of the player picked from Roster, or "" on Cancel or when none is
    ''' picked.
    ''' </summary>
    Friend Function GetScoringPlayer(ByVal Roster As Roster, ByVal OwnerForm As Form) As String
        lstPlayers.Items.Clear()
        For Index As Integer = 0 To Roster.PlayerCount - 1
            lstPlayers.Items.Add(Roster.Player(Index).Number & " - " & Roster.Player(Index).Name)
        Next

        If Me.ShowDialog(OwnerForm) = Windows.Forms.DialogResult.OK And lstPlayers.SelectedIndex <> -1 Then
            Return Roster.Player(lstPlayers.SelectedIndex).Number
        End If
        Return ""
    End Function
End Class
