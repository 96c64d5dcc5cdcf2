''' <summary>
''' Shows a fixed guide to scoring a game with the program's keys. Its one method runs when the form
''' loads and writes the whole guide into a text box as a single string, so changing the guide means
''' editing that string. The sections follow the order in which a game is scored: starting, each
''' ball, batsmen and bowlers, innings, then other keys.
''' </summary>
Friend Class frmHelp

    ''' <summary>
    ''' The keys named here are the defaults; they can be changed in Options (F2).
    ''' </summary>
    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each line ends with vbCrLf, the Windows line break a multi-line text box needs. A
        ' doubled vbCrLf leaves a blank line before each heading, and each entry under a heading
        ' starts with two spaces. The keys in brackets are part of the text and are not read from
        ' the options, so a key changed in Options still shows here by its default.
        txtHelp.Text = _
            "HOW TO SCORE A GAME" & vbCrLf & vbCrLf & _
            "Starting" & vbCrLf & _
            "  New Game (N): enter the game name, the team names and logos, each team's team sheet (roster) file, who won the toss and who bats first, then click OK." & vbCrLf & _
            "  Choose Bowler (O): pick the bowler from the bowling team. A ball cannot be completed until a bowler is chosen." & vbCrLf & vbCrLf & _
            "Each ball" & vbCrLf & _
            "  Enter the runs in the ball box: click 6 or 4 to score a six or a four (this completes the ball at once), or set the counts of 1s, Wides, No Balls, Byes and Leg Byes." & vbCrLf & _
            "  Wicket (W): choose the batsman who is out, how he is out and, when caught, run out or stumped, the fielder. The next batsman in the batting order comes in when the ball is completed." & vbCrLf & _
            "  Ball Completed (C): saves the ball and goes to the next one; after six balls a new over starts." & vbCrLf & _
            "  Undo Last Ball (U): removes the last saved ball." & vbCrLf & _
            "  Each saved ball is listed in the grid: click Edit on its row to change its runs or wickets." & vbCrLf & vbCrLf & _
            "Batsmen and bowlers" & vbCrLf & _
            "  Switch Batsman (S): swaps the facing and the running batsman." & vbCrLf & _
            "  Choose Batsman (A): picks a new facing batsman; the one facing before becomes the running batsman." & vbCrLf & _
            "  Reorder Batsman (R): changes the batting order of the batting team and saves it to its team sheet file." & vbCrLf & _
            "  Switch Bowler (D): swaps the current and the previous bowler." & vbCrLf & _
            "  Show Batsman Screen / Show Bowler Screen: choose what the scoreboard shows." & vbCrLf & vbCrLf & _
            "Innings" & vbCrLf & _
            "  Switch Batting Team (T): the other team bats in this inning." & vbCrLf & _
            "  Next Inning (I): starts the next inning." & vbCrLf & vbCrLf & _
            "Other keys" & vbCrLf & _
            "  B: buzzer, sounding while the key is held." & vbCrLf & _
            "  F1: this help.   F2: options, where the keys can be changed.   F11: full screen." & vbCrLf & _
            "  Keys typed in the scrolling text box are not taken as shortcuts."
    End Sub
End Class
