''' <summary>
''' Shows the shared log and lets the user edit the whitelist and the start-at-login flag. OK writes
''' them back to the shared state, the whitelist file and the per-user Run key. Cancel closes with
''' nothing changed.
''' </summary>
Public Class Dialog1

    Private Sub Dialog1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LogTextBox.Text = LogViewerText
        If UserWhitelist IsNot Nothing Then
            WhitelistTextBox.Lines = UserWhitelist
        End If
        LoadOnStartupCheckBox.Checked = LoadOnStartup
    End Sub

    ''' <summary>
    ''' Saves the whitelist to AppListFileLocation and adds or removes the program's Run value, then closes.
    ''' </summary>
    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        ' Blank and whitespace-only lines are dropped, so an empty box gives an empty list and an
        ' empty file.
        UserWhitelist = Form1.NonBlankLines(WhitelistTextBox.Lines)
        IO.File.WriteAllLines(AppListFileLocation, UserWhitelist)
        LoadOnStartup = LoadOnStartupCheckBox.Checked
        Using RunKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(Form1.RunKeyPath)
            If LoadOnStartup Then
                RunKey.SetValue(Application.ProductName, Application.ExecutablePath)
            Else
                ' False makes a missing value no error, so unticking works when the value was
                ' never set.
                RunKey.DeleteValue(Application.ProductName, False)
            End If
        End Using
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub
End Class
