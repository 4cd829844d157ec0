''' <summary>
''' Runs the built WindowsApplication1.exe under mono with no arguments, requiring it to exit with
''' code 0 within 60 seconds and the host's captured log to show a CheckZALNOLIAUser call for
''' ConstLoginName.
''' </summary>
Public Class SignInTests
    <Fact>
    Public Sub ProgramWithNoFieldsSignsInAndExits()
        StartStandIn()
        Using program = Process.Start("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe") & """")
            Assert.True(program.WaitForExit(60000))
            Assert.Equal(0, program.ExitCode)
        End Using
        Assert.Contains("CheckZALNOLIAUser " & ConstLoginName, StandInLog.ToString())
    End Sub
End Class
