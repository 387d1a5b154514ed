''' <summary>
''' One class, so that xunit shows the forms one after another, never side by side.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub Start_KeepsRunningWithNoException()
        ' The built program is looked for beside the test assembly and started under mono, with
        ' both output streams redirected so they can be read afterwards.
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "视轻松提示器.exe")
        Dim info As New ProcessStartInfo("mono", """" & exe & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using program As Process = Process.Start(info)
            ' The test passes only if the process is still alive four seconds after it starts.
            Threading.Thread.Sleep(4000)
            Dim running As Boolean = Not program.HasExited
            If running Then program.Kill()
            program.WaitForExit()
            ' Both streams are read only after the process has ended. The combined text becomes
            ' the failure message, and any mention of Exception fails the test.
            Dim output As String = program.StandardOutput.ReadToEnd() & program.StandardError.ReadToEnd()
            Assert.True(running, output)
            Assert.DoesNotContain("Exception", output)
        End Using
    End Sub

    <Fact>
    Public Sub BlinkTip_StandsAt800x700WithATipAndClosesAfterTenSeconds()
        Dim form As New FrmSEye()
        form.Show()
        Assert.Equal(New Drawing.Point(800, 700), form.Location)
        Assert.NotEqual("", form.Label1.Text)
        Assert.NotNull(form.PictureBox1.Image)
        ' A lower bound of 9.5 s and an upper bound of 15 s leave slack around the ten-second
        ' close.
        Assert.InRange(PumpUntilClosed(form, 15), 9.5, 15)
    End Sub

    <Fact>
    Public Sub BlinkTip_EachOfTheFiveTipsHasItsPicture()
        Dim tips As New HashSet(Of String)
        ' Tips are picked at random, so fresh forms are shown until five distinct label texts have
        ' been seen. The loop stops after 200 attempts.
        For attempt As Integer = 1 To 200
            Using form As New FrmSEye()
                form.Show()
                Assert.NotNull(form.PictureBox1.Image)
                tips.Add(form.Label1.Text)
            End Using
            If tips.Count = 5 Then Exit For
        Next
        Assert.Equal(5, tips.Count)
    End Sub

    <Fact>
    Public Sub EyeExercises_ClosesOnceTheMovieHasPlayed()
        Dim form As New FrmEyePractice()
        ' At 36 frames and 12 frames a second, the movie lasts 3 s, which falls inside the 1.5–10
        ' s window.
        form.Show()
        ' The placeholder eeog.swf is 36 frames at 12 frames a second.
        Assert.InRange(PumpUntilClosed(form, 10), 1.5, 10)
    End Sub

    <Fact>
    Public Sub EyeExercises_SkipClosesAtOnce()
        Dim form As New FrmEyePractice()
        form.Show()
        form.Button1.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub About_OkClosesIt()
        Dim form As New FrmAbout()
        form.Show()
        form.Button1.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    ''' <summary>
    ''' Pumps messages until the form has closed, or the bound has passed; returns the seconds waited.
    ''' </summary>
    Private Shared Function PumpUntilClosed(ByVal form As Form, ByVal bound As Double) As Double
        Dim clock As Stopwatch = Stopwatch.StartNew()
        Do Until form.IsDisposed OrElse clock.Elapsed.TotalSeconds > bound
            ' DoEvents lets the form's timers fire on this thread, and the 10 ms sleep stops the
            ' loop from spinning.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.True(form.IsDisposed, "still open after " & bound & " s")
        Return clock.Elapsed.TotalSeconds
    End Function
End Class
