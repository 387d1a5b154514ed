Public Class FrmEyePractice
    ''' <summary>
    ''' Frame numbers, not rates.
    ''' </summary>
    Public AllFPS
    Public NowFPS
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AxShockwaveFlash1.Movie = IO.Path.Combine(Application.StartupPath, "eeog.swf")
        AllFPS = AxShockwaveFlash1.TotalFrames
    End Sub
    ''' <summary>
    ''' Polls at the default 100 ms; closes once the playing frame, counted from zero, reaches the
    ''' movie's last frame. A frame count still zero (the movie not yet loaded) is read again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        NowFPS = AxShockwaveFlash1.FrameNum
        If AllFPS = 0 Then AllFPS = AxShockwaveFlash1.TotalFrames
        If AllFPS > 0 AndAlso NowFPS >= AllFPS - 1 Then
            Me.Close()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
