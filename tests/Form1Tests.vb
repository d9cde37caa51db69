Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    ''' <summary>
    ''' Shows a new form and pumps pending window messages once, so load and show handlers have run
    ''' before a test touches its controls.
    ''' </summary>
    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Holes are returned in order with P1 first, and the tests compare their Visible flags as a
    ''' sequence of ten booleans.
    ''' </summary>
    Private Shared Function Holes(form As Form1) As PictureBox()
        Return {form.P1, form.P2, form.P3, form.P4, form.P5, form.P6, form.P7, form.P8, form.P9, form.P10}
    End Function

    <Fact>
    Public Sub PressEndsXtopCountsAndShowsHoleOne()
        Dim form As Form1 = ShownForm()
        ' Runs xtop.sh from the test output folder through sh, and the path is quoted so spaces in
        ' it survive.
        Dim standIn As Process = Process.Start("sh", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "xtop.sh") & """")
        Try
            ' The one-second wait lets the script bring up a process named xtop before the test
            ' checks that it exists.
            Threading.Thread.Sleep(1000)
            Assert.NotEmpty(Process.GetProcessesByName("xtop"))
            Dim where As Drawing.Point = form.Location
            form.Button1.PerformClick()
            Assert.True(standIn.WaitForExit(2000), "xtop was not ended")
            Assert.Equal("1", form.lblCnt.Text)
            Assert.Equal({True, False, False, False, False, False, False, False, False, False}, Holes(form).Select(Function(p) p.Visible))
            Assert.Equal(where, form.Location)
        Finally
            ' This runs even when an assert fails, so no xtop process outlives the test.
            For Each xtop As Process In Process.GetProcessesByName("xtop")
                xtop.Kill()
            Next
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TenPressesShowHolesInTurnAndTheEleventhReloads()
        Dim form As Form1 = ShownForm()
        Try
            For count As Integer = 1 To 10
                ' The loop value is copied so the lambda below sees this pass's value. On pass 3,
                ' the expected flags are three True followed by seven False.
                Dim shot As Integer = count
                form.Button1.PerformClick()
                Assert.Equal(shot.ToString(), form.lblCnt.Text)
                Assert.Equal(Enumerable.Range(1, 10).Select(Function(n) n <= shot), Holes(form).Select(Function(p) p.Visible))
            Next
            form.Button1.PerformClick()
            Assert.Equal("0", form.lblCnt.Text)
            Assert.DoesNotContain(Holes(form), Function(p) p.Visible)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ClosingShowsTheLastPictureAndIsHeld()
        Dim form As Form1 = ShownForm()
        form.Button1.PerformClick()
        Dim holeShown As Boolean = True, lastPictureShown As Boolean
        ' Visibility is read inside the Closing handler, while the form is still open.
        AddHandler form.Closing, Sub()
                                     holeShown = Holes(form).Any(Function(p) p.Visible)
                                     lastPictureShown = form.PictureBox2.Visible
                                 End Sub
        ' Times Close itself, and the 950 to 3000 ms range expects closing to be held for about a
        ' second.
        Dim watch As Stopwatch = Stopwatch.StartNew()
        form.Close()
        Assert.InRange(watch.ElapsedMilliseconds, 950, 3000)
        Assert.False(holeShown)
        Assert.True(lastPictureShown)
    End Sub

    <Fact>
    Public Sub TheSoundsThatTheFormPlaysAreEmbeddedWaves()
        For Each sound As Stream In {Global.CREOShooter.My.Resources.shoot, Global.CREOShooter.My.Resources.magout, Global.CREOShooter.My.Resources.shoot02}
            Assert.NotNull(sound)
            Dim header(3) As Byte
            sound.Read(header, 0, 4)
            ' RIFF in the first four bytes marks the container format that WAV files use.
            Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(header))
        Next
    End Sub
End Class
