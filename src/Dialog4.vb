Public Class Dialog4

    Private Sub Dialog4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TitleLabel.Text = My.Application.Info.Title
        VersionLabel.Text = "Version " & My.Application.Info.Version.ToString()
        CopyrightLabel.Text = My.Application.Info.Copyright
    End Sub

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub
End Class
