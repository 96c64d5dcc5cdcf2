Friend Class frmBatsmanOut

    ''' <summary>
    ''' Offers the facing and the running batsman of the ball's half inning, how he is out (the
    ''' list follows HowOutEnum's order) and a fielder of the bowling team when the dismissal has
    ''' one. OK with a batsman picked adds the wicket to Ball and returns it; otherwise nothing is
    ''' added and Nothing is returned.
    ''' </summary>
    Friend Function AddWicket(ByVal Ball As Ball, ByVal OwnerForm As Form) As Wicket
        Dim Half As InningHalf = Ball.ParentOver.ParentHalfInning
        Dim BowlingRoster As Roster = Half.BowlingTeamRoster()
        Dim Batsmen As New List(Of Player)

        lstBatsman.Items.Clear()
        If Half.BatsmanCurrent IsNot Nothing Then
            Batsmen.Add(Half.BatsmanCurrent)
            lstBatsman.Items.Add("Facing: " & Half.BatsmanCurrent.Name)
        End If
        If Half.BatsmanPrevious IsNot Nothing Then
            Batsmen.Add(Half.BatsmanPrevious)
            lstBatsman.Items.Add("Running: " & Half.BatsmanPrevious.Name)
        End If
        If Batsmen.Count > 0 Then lstBatsman.SelectedIndex = 0

        lstFielder.Items.Clear()
        For Index As Integer = 0 To BowlingRoster.PlayerCount - 1
            lstFielder.Items.Add(BowlingRoster.Player(Index).Number & " - " & BowlingRoster.Player(Index).Name)
        Next
        cboHowOut.SelectedIndex = HowOutEnum.Bowled
        cboHowOut_SelectedIndexChanged(Nothing, Nothing)

        If Me.ShowDialog(OwnerForm) <> Windows.Forms.DialogResult.OK Or lstBatsman.SelectedIndex = -1 Then Return Nothing

        Dim NewWicket As Wicket = Ball.AddNewWicket()
        NewWicket.BatsmanOutPlayerNumber = Batsmen(lstBatsman.SelectedIndex).Number
        NewWicket.HowOut = cboHowOut.SelectedIndex
        If lstFielder.Enabled And lstFielder.SelectedIndex <> -1 Then
            NewWicket.FielderPlayerNumber = Val(BowlingRoster.Player(lstFielder.SelectedIndex).Number)
        End If
        Return NewWicket
    End Function

    Private Sub cboHowOut_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboHowOut.SelectedIndexChanged
        Select Case cboHowOut.SelectedIndex
            Case HowOutEnum.Caught, HowOutEnum.RunOut, HowOutEnum.Stumped
                lstFielder.Enabled = True
            Case Else
                lstFielder.Enabled = False
        End Select
    End Sub
End Class
