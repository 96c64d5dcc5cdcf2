''' <summary>
''' Edits one ball in a modal dialog. EditBall loads the ball's scores into UcBall1 and its wickets
''' into two batsman slots, shows the form, and on OK copies the seven score fields back onto the
''' same object. Wicket removals and additions act on the ball at once, so they remain even if the
''' user cancels. RefreshWickets runs after each wicket change to keep the slots and buttons in
''' step.
''' </summary>
Friend Class frmBallBowled
    Dim mBall As XMLClasses.Ball

    ''' <summary>
    ''' Returns the instance passed in; its score fields change only when the dialog ends with OK.
    ''' </summary>
    Friend Function EditBall(ByVal Ball As XMLClasses.Ball, ByVal OwnerForm As Form) As XMLClasses.Ball
        mBall = Ball
        UcBall1.SetValuesFromBall(Ball)
        RefreshWickets()
        ' Blocks until Save or Cancel sets DialogResult and closes the form.
        Me.ShowDialog(OwnerForm)

        If (Me.DialogResult = Windows.Forms.DialogResult.OK) Then
            Ball.Score6s = UcBall1.Score6s
            Ball.Score4s = UcBall1.Score4s
            Ball.Score1s = UcBall1.Score1s
            Ball.NoBalls = UcBall1.NoBalls
            Ball.Wides = UcBall1.Wides
            Ball.LegByes = UcBall1.LegByes
            Ball.Byes = UcBall1.Byes
        End If

        Return Ball

    End Function

    Private Sub RefreshWickets()
        Dim BatsmanOut As XMLClasses.Player
        ' Names come from looking up each wicket's player number in the batting roster, reached
        ' through the over and half-inning; only the first two wickets are shown.
        If mBall.Wickets.Count > 0 Then
            btnWicket1Remove.Enabled = True
            BatsmanOut = mBall.ParentOver _
                            .ParentHalfInning _
                            .BattingTeamRoster() _
                            .PlayerByNumber(mBall.Wickets(0).BatsmanOutPlayerNumber)
            txtBatsman1.Text = BatsmanOut.Name
        Else
            btnWicket1Remove.Enabled = False
            txtBatsman1.Text = "N/A"
        End If

        If mBall.Wickets.Count > 1 Then
            btnWicket2Remove.Enabled = True
            BatsmanOut = mBall.ParentOver _
                            .ParentHalfInning _
                            .BattingTeamRoster() _
                            .PlayerByNumber(mBall.Wickets(1).BatsmanOutPlayerNumber)
            txtBatsman2.Text = BatsmanOut.Name
        Else
            btnWicket2Remove.Enabled = False
            txtBatsman2.Text = "N/A"
        End If

        ' A new wicket can be added only while fewer than two are recorded.
        If mBall.Wickets.Count >= 2 Then
            btnBatsmanOut.Enabled = False
        Else
            btnBatsmanOut.Enabled = True
        End If
    End Sub

    Private Sub btnWicket1Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWicket1Remove.Click
        ' With two wickets, removing index 0 moves the second into the first slot.
        mBall.Wickets.RemoveAt(0)
        RefreshWickets()
    End Sub

    Private Sub btnWicket2Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWicket2Remove.Click
        If mBall.Wickets.Count = 2 Then
            mBall.Wickets.RemoveAt(1)
        End If
        RefreshWickets()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnBatsmanOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBatsmanOut.Click
        Dim NewWkt As XMLClasses.Wicket = frmBatsmanOut.AddWicket(mBall, Me)
        ' Nothing means no wicket was added, so the display is left as it is.
        If Not IsNothing(NewWkt) Then
            RefreshWickets()
        End If
    End Sub
End Class
