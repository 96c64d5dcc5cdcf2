''' <summary>
''' Starts the program and checks that the controller form is visible and that two options hold the
''' expected key and text values.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub ControllerLoadsWithOptionsAndTrial()
        StartProgram()
        UI(Sub()
               Assert.True(Forms.frmController.Visible)
               Assert.Equal(Keys.C, SBOptions("BallCompleted"))
               Assert.Equal("Home Team", SBOptions.Text("TeamNameHome"))
               ' Startup registration verification may return any result except Quit.
               Assert.NotEqual(MD.Registration.RegMain.VerifyRegReturn.Quit, Forms.frmController.MyReg.VerifyRegStartUp)
           End Sub)
    End Sub
End Class
