''' <summary>
''' Runs the program as a notification-area icon with no main window. Main builds the icon and its
''' three-item menu, starts a timer, and then enters a message loop that lasts until the exit item
''' calls Application.Exit. Each timer tick shows the default FrmSEye instance.
''' </summary>
Module Start

    Private NotifyIcon1 As New System.Windows.Forms.NotifyIcon
    Private WithEvents Timer1 As New System.Windows.Forms.Timer

    ''' <summary>
    ''' Sits in the notification area with its menu and pops the blink tip every 20 minutes.
    ''' </summary>
    Sub Main()
        Randomize()
        ' The tray icon is read from the FrmSEye form's resources, so that form must keep its
        ' $this.Icon entry.
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(FrmSEye))
        NotifyIcon1.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        NotifyIcon1.Text = "视轻松提示器"
        NotifyIcon1.ContextMenuStrip = New ContextMenuStrip()
        NotifyIcon1.ContextMenuStrip.Items.Add("眼保健操", Nothing, Sub() FrmEyePractice.Show())
        NotifyIcon1.ContextMenuStrip.Items.Add("关于", Nothing, Sub() FrmAbout.Show())
        NotifyIcon1.ContextMenuStrip.Items.Add("退出", Nothing, Sub()
                                                                  NotifyIcon1.Visible = False
                                                                  Application.Exit()
                                                              End Sub)
        NotifyIcon1.Visible = True
        Timer1.Interval = 20 * 60 * 1000
        Timer1.Start()
        ' Run without a form keeps the message loop, and so the timer, alive until
        ' Application.Exit.
        Application.Run()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        FrmSEye.Show()
    End Sub
End Module
