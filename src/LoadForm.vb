''' <summary>
''' Initializes the app through Form1.InitializeApp(True) on load, then hides this form after one
''' second via Timer1, while the tray icon double-click and menu items open Dialog1 or Dialog4.
''' </summary>
Public Class LoadForm

    Private Sub Load_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Form1.InitializeApp(True)
        Timer1.Interval = 1000
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Timer1 is never stopped, so Hide runs again on every one-second tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Me.Hide()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dialog1.Show()
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Dialog1.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dialog4.Show()
    End Sub
End Class
