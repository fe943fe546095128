Public Class Form1

    Public Const RunKeyPath As String = "Software\Microsoft\Windows\CurrentVersion\Run"

    ''' <summary>
    ''' Fills Module1's state; with StartWatch True, Timer1 then stops each new installer about once a second.
    ''' </summary>
    Public Sub InitializeApp(ByVal StartWatch As Boolean)
        AppListFileLocation = IO.Path.Combine(Application.StartupPath, "AppList.txt")
        If IO.File.Exists(AppListFileLocation) Then
            UserWhitelist = NonBlankLines(IO.File.ReadAllLines(AppListFileLocation))
        End If
        Using RunKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.OpenSubKey(RunKeyPath)
            LoadOnStartup = RunKey IsNot Nothing AndAlso RunKey.GetValue(Application.ProductName) IsNot Nothing
        End Using
        ScanProcesses(False)
        LogViewerText = ""
        If StartWatch Then
            Timer1.Start()
        End If
    End Sub

    Friend Shared Function NonBlankLines(ByVal Lines() As String) As String()
        Return Lines.Where(Function(Line) Line.Trim() <> "").ToArray()
    End Function

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ScanProcesses(True)
    End Sub

    ''' <summary>
    ''' Sets PreviousDetectedProcessList to the names running now, one a line; with BlockInstallers True,
    ''' each installer that is new since the last scan and not on UserWhitelist is stopped first.
    ''' </summary>
    Private Sub ScanProcesses(ByVal BlockInstallers As Boolean)
        Dim Previous() As String = If(PreviousDetectedProcessList, "").Split(ControlChars.Lf)
        Dim Names As New List(Of String)
        For Each Running As Process In Process.GetProcesses()
            Try
                Dim Name As String = Running.ProcessName
                Names.Add(Name)
                If BlockInstallers AndAlso Not Previous.Contains(Name) AndAlso IsBlocked(Name) Then
                    Running.Kill()
                    Names.Remove(Name)
                    Dim Line As String = Now & " Blocked " & Name
                    LogViewerText &= Line & vbCrLf
                    LoadForm.NotifyIcon1.BalloonTipText = Line
                    LoadForm.NotifyIcon1.ShowBalloonTip(3000)
                End If
            Catch ex As InvalidOperationException
                ' The process has ended by now: pass it over.
            Catch ex As System.ComponentModel.Win32Exception
                ' The process cannot be stopped: pass it over.
            End Try
        Next
        PreviousDetectedProcessList = String.Join(ControlChars.Lf, Names)
    End Sub

    ''' <summary>
    ''' An installer (a name with "setup" or "install" in it, or msiexec) that is not on UserWhitelist.
    ''' </summary>
    Private Shared Function IsBlocked(ByVal Name As String) As Boolean
        Dim Lower As String = Name.ToLower()
        Return (Lower.Contains("setup") OrElse Lower.Contains("install") OrElse Lower = "msiexec") AndAlso
            Not (UserWhitelist IsNot Nothing AndAlso UserWhitelist.Contains(Name, StringComparer.OrdinalIgnoreCase))
    End Function
End Class
