Public Class FrmEyePractice
    Public AllFrames
    Public NowFrame
    Private Sub FrmEyePractice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AxShockwaveFlash1.Movie = IO.Path.Combine(Application.StartupPath, "eeog.swf")
        AllFrames = AxShockwaveFlash1.TotalFrames
    End Sub
    ''' <summary>
    ''' Polls at the default 100 ms; closes once the playing frame, counted from zero, reaches the
    ''' movie's last frame. A frame count still zero (the movie not yet loaded) is read again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        NowFrame = AxShockwaveFlash1.FrameNum
        If AllFrames = 0 Then AllFrames = AxShockwaveFlash1.TotalFrames
        If AllFrames > 0 AndAlso NowFrame >= AllFrames - 1 Then
            Me.Close()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
