''' <summary>
''' Checks that starting the program shows the splash screen and then makes a visible Form1 the main
''' form.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheProgramShowsTheSplashScreenThenForm1()
        Using program As New TheProgram()
            Assert.True(program.SawSplashScreen)
            Assert.IsType(Of Kayak_Journal.Form1)(program.Application.ApplicationContext.MainForm)
            Assert.True(program.Run(Function() program.Form1.Visible))
        End Using
    End Sub
End Class
