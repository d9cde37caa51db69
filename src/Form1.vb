''' <summary>
''' Each button click ends every running process named "xtop", reveals the next of ten picture
''' boxes, plays a sound and shakes the window. The shot count is kept as text in lblCnt, and VB
''' converts it to and from a number implicitly. The eleventh click hides all ten pictures, resets
''' the count to 0 and plays a different sound. On closing, the form hides the pictures, shows
''' PictureBox2 and plays a sound. It then keeps handling messages for about 950 ms before the close
''' goes ahead.
''' </summary>
Public Class Form1
    Dim Buffer As Bitmap
    Dim graph As Graphics
    Dim Xtmr As Integer

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        'Kill process
        Dim processes() As System.Diagnostics.Process = System.Diagnostics.Process.GetProcessesByName("xtop")

        For Each process As System.Diagnostics.Process In processes
            ' If no process with that name is running, the array is empty and nothing is ended.
            process.Kill()
        Next

        'Set Picture
        lblCnt.Text += 1
        ' For example, after the third click the count is 3, so P3 is shown.
        If lblCnt.Text = 1 Then
            P1.Visible = True
        ElseIf lblCnt.Text = 2 Then
            P2.Visible = True
        ElseIf lblCnt.Text = 3 Then
            P3.Visible = True
        ElseIf lblCnt.Text = 4 Then
            P4.Visible = True
        ElseIf lblCnt.Text = 5 Then
            P5.Visible = True
        ElseIf lblCnt.Text = 6 Then
            P6.Visible = True
        ElseIf lblCnt.Text = 7 Then
            P7.Visible = True
        ElseIf lblCnt.Text = 8 Then
            P8.Visible = True
        ElseIf lblCnt.Text = 9 Then
            P9.Visible = True
        ElseIf lblCnt.Text = 10 Then
            P10.Visible = True
        End If

        'Play Sound
        My.Computer.Audio.Play(My.Resources.shoot, AudioPlayMode.Background)
        ' The count reaches 11 only after P1 to P10 are all visible. Resetting it to 0 makes the
        ' next click show P1 again.
        If lblCnt.Text = 11 Then
            P1.Visible = False
            P2.Visible = False
            P3.Visible = False
            P4.Visible = False
            P5.Visible = False
            P6.Visible = False
            P7.Visible = False
            P8.Visible = False
            P9.Visible = False
            P10.Visible = False
            lblCnt.Text = 0
            My.Computer.Audio.Play(My.Resources.magout, AudioPlayMode.Background)
        End If

        boing()

    End Sub

    Public Sub boing()
        Dim n As Integer = 5
        Dim x As Integer
        ' Each pass moves the form by n pixels and straight back, ten times for each size. The
        ' size shrinks from 5 to 0, and the form ends where it started.
        For n = 5 To 0 Step -1
            For x = 1 To 10
                Top += n
                Left += n
                Top -= n
                Left -= n
            Next x
        Next n
    End Sub

    Private Sub Form1_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        P1.Visible = False
        P2.Visible = False
        P3.Visible = False
        P4.Visible = False
        P5.Visible = False
        P6.Visible = False
        P7.Visible = False
        P8.Visible = False
        P9.Visible = False
        P10.Visible = False
        PictureBox2.Visible = True
        PictureBox2.Enabled = True

        My.Computer.Audio.Play(My.Resources.shoot02, AudioPlayMode.Background)
        Dim start As Date
        start = Now()
        ' DoEvents keeps the form repainting and responsive during the wait.
        Do Until (Now - start).TotalMilliseconds > 950
            Application.DoEvents()
        Loop

    End Sub
End Class
