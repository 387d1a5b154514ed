''' <summary>
''' Shows a blink reminder near a fixed screen spot, pairing one of five picture files with a
''' matching tip chosen at random on load; Timer1 later closes the form, and closing disposes the
''' shown picture.
''' </summary>
Public Class FrmSEye

    Private Sub FrmSEye_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fixed pixel position, honored because StartPosition is Manual.
        Me.Top = 700
        Me.Left = 800
        Dim Rd As Integer
        ' Rnd is in [0, 1), so this yields 1 to 5; 0.83 gives Int(5.15) = 5.
        Rd = Int((5 * Rnd) + 1)
        Select Case Rd
            Case 1
                ' Image.FromFile keeps the PNG file open while the image lives, and throws if the
                ' file is missing from the startup folder; this holds for every case.
                PictureBox1.Image = Image.FromFile(IO.Path.Combine(Application.StartupPath, "1.png"))
                Label1.Text = "眼睛累了，多眨眼滋润下吧！"
            Case 2
                PictureBox1.Image = Image.FromFile(IO.Path.Combine(Application.StartupPath, "2.png"))
                Label1.Text = "Come on！跟我一起多眨眼！"
            Case 3
                PictureBox1.Image = Image.FromFile(IO.Path.Combine(Application.StartupPath, "3.png"))
                Label1.Text = "别揉眼睛了，多眨眨吧！"
            Case 4
                PictureBox1.Image = Image.FromFile(IO.Path.Combine(Application.StartupPath, "4.png"))
                Label1.Text = "好视力是革命之本，记得多眨眼哦！"
            Case 5
                PictureBox1.Image = Image.FromFile(IO.Path.Combine(Application.StartupPath, "5.png"))
                Label1.Text = "小明提示您：记得多眨眼哦！"
        End Select
    End Sub

    ''' <summary>
    ''' Interval is 10000 ms, so the tip closes after ten seconds.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Closing raises FormClosed, which disposes the picture.
        Me.Close()
    End Sub

    Private Sub FrmSEye_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Rd always falls in 1 to 5, so some case has set Image; disposing it frees the bitmap and
        ' the file handle that FromFile opened.
        PictureBox1.Image.Dispose()
    End Sub
End Class
