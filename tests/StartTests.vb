Imports System.IO
Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub ProgramComesUpAndStaysUp()
        ' Launches the built executable under mono. Five seconds without exiting counts as staying
        ' up, and WaitForExit returning True fails the test.
        Dim program As Process = Process.Start("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CREOShooter.exe") & """")
        Try
            Assert.False(program.WaitForExit(5000), "the program ended on its own")
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub
End Class
