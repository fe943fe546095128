''' <summary>
''' Runs the program's forms on the test thread as My.Application joins them: LoadForm's Load starts the app and
''' its watch, and the tray menu opens the dialogs. Installers are copies of /bin/sleep under an installer's name.
''' </summary>
<TestFixture>
Public Class ProgramTests

    ''' <summary>
    ''' InitializeApp reads this path and Dialog1's OK writes it; CleanUp deletes it, so each test
    ''' starts with no whitelist file.
    ''' </summary>
    Private ReadOnly AppList As String = IO.Path.Combine(Application.StartupPath, "AppList.txt")
    ''' <summary>
    ''' Holds every process a test starts, so CleanUp can stop the ones the watch leaves running.
    ''' </summary>
    Private ReadOnly Started As New List(Of Process)

    Private Shared ReadOnly Property Forms As WindowsApplication1.My.MyProject.MyForms
        Get
            Return WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    Private Shared ReadOnly Property RunValue As Object
        Get
            ' Reads the program's value under the HKCU Run key straight from the registry, giving
            ' Nothing when it is absent.
            Return Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\" & Form1.RunKeyPath, Application.ProductName, Nothing)
        End Get
    End Property

    <SetUp>
    Public Sub ShowProgram()
        ' CleanUp runs here as well as at teardown, so each test starts with no whitelist file,
        ' Run value or started process.
        CleanUp()
        Module1.UserWhitelist = Nothing
        ' Each test starts from whatever LoadForm's Load sets up; the first test checks that
        ' Timer1 is already enabled right after this call.
        Forms.LoadForm.Show()
    End Sub

    <TearDown>
    Public Sub CleanUp()
        For Each Running As Process In Started
            ' The HasExited check guards Kill, which throws for a process that has already ended,
            ' as the watch's targets have.
            If Not Running.HasExited Then
                Running.Kill()
                Running.WaitForExit()
            End If
        Next
        Started.Clear()
        ' File.Delete passes over a missing file, and DeleteValue with False passes over a missing
        ' value, so CleanUp also works when nothing is left.
        IO.File.Delete(AppList)
        Using RunKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(Form1.RunKeyPath)
            RunKey.DeleteValue(Application.ProductName, False)
        End Using
    End Sub

    ''' <summary>
    ''' Pumps the message loop, so that the program's timers tick, for Seconds or until Done.
    ''' </summary>
    Private Shared Sub Pump(ByVal Seconds As Double, Optional ByVal Done As Func(Of Boolean) = Nothing)
        ' Each pass handles pending messages, timer ticks included, then sleeps 20 ms; Pump(1.5)
        ' makes at most about 75 passes, fewer if Done turns true.
        Dim Deadline As Date = Now.AddSeconds(Seconds)
        Do While Now < Deadline AndAlso (Done Is Nothing OrElse Not Done())
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Private Function StartProcess(ByVal Name As String) As Process
        Dim Path As String = IO.Path.Combine(IO.Path.GetTempPath(), Name)
        ' Copying once per name lets tests reuse the file; only its name makes it look like an
        ' installer to the watch.
        If Not IO.File.Exists(Path) Then IO.File.Copy("/bin/sleep", Path)
        ' The argument 30 keeps each copy alive well past any Pump wait, so only the watch or
        ' CleanUp ends it early.
        Started.Add(Process.Start(New ProcessStartInfo(Path, "30") With {.UseShellExecute = False}))
        Return Started.Last()
    End Function

    <Test, Order(1)>
    Public Sub LoadForm_InitializesTheAppAndItsWatch_ThenHidesTheSplash()
        Assert.That(Module1.AppListFileLocation, [Is].EqualTo(AppList))
        ' The runner's own process was running at the first scan, so its name must be among the
        ' line-feed-joined names.
        Assert.That(Module1.PreviousDetectedProcessList.Split(ControlChars.Lf), Does.Contain(Process.GetCurrentProcess().ProcessName))
        Assert.That(Module1.LogViewerText, [Is].Empty)
        Assert.That(Forms.Form1.Timer1.Enabled, [Is].True)
        Pump(1.5)
        Assert.That(Forms.LoadForm.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub InitializeApp_ReadsTheWhitelistFileAndTheRunValue()
        ' Blank and whitespace-only lines must be dropped with case kept, and any non-null Run
        ' value counts as on.
        IO.File.WriteAllLines(AppList, {"alpha", "", "  ", "Beta"})
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\" & Form1.RunKeyPath, Application.ProductName, "x")
        Forms.Form1.InitializeApp(False)
        Assert.That(Module1.UserWhitelist, [Is].EqualTo({"alpha", "Beta"}))
        Assert.That(Module1.LoadOnStartup, [Is].True)

        CleanUp()
        ' InitializeApp sets the whitelist only when the file exists, so the old list is cleared
        ' by hand first.
        Module1.UserWhitelist = Nothing
        Forms.Form1.InitializeApp(False)
        Assert.That(Module1.UserWhitelist, [Is].Null)
        Assert.That(Module1.LoadOnStartup, [Is].False)
    End Sub

    <Test>
    Public Sub Watch_StopsEachNewInstaller_AndLeavesOtherProcessesRunning()
        Pump(1.2) ' a scan, so that processes stopped before this test don't count as running
        Dim Other As Process = StartProcess("other_test")
        Dim Setup As Process = StartProcess("setup_test")
        ' Pump stops as soon as the copy exits; 3 s caps the wait at about three ticks.
        Pump(3, Function() Setup.HasExited)
        Assert.That(Setup.HasExited, [Is].True)
        Assert.That(Module1.LogViewerText, Does.Contain(" Blocked setup_test" & vbCrLf))
        Assert.That(Forms.LoadForm.NotifyIcon1.BalloonTipText, Does.EndWith(" Blocked setup_test"))

        ' A stopped installer no longer counts as running, so the next one of that name is stopped too.
        Dim Again As Process = StartProcess("setup_test")
        Pump(3, Function() Again.HasExited)
        Assert.That(Again.HasExited, [Is].True)
        ' "other_test" has neither "setup" nor "install" in its name, so it survives every scan.
        Assert.That(Other.HasExited, [Is].False)
    End Sub

    <Test>
    Public Sub Watch_LeavesWhitelistedAndAlreadySeenInstallersRunning()
        Pump(1.2) ' a scan, so that processes stopped before this test don't count as running
        ' Whitelist matching ignores case, so "SETUP_TEST" covers setup_test; 2.5 s spans at least
        ' two ticks.
        Module1.UserWhitelist = {"SETUP_TEST"}
        Dim Setup As Process = StartProcess("setup_test")
        Pump(2.5)
        Assert.That(Setup.HasExited, [Is].False)

        ' With the whitelist cleared the copy is still not new, since the earlier scans recorded
        ' its name, so the watch leaves it be.
        Module1.UserWhitelist = Nothing
        Pump(2.5)
        Assert.That(Setup.HasExited, [Is].False)
    End Sub

    <Test>
    Public Sub Open_ShowsTheLog_AndOkSavesTheWhitelistAndTheStart()
        Module1.LogViewerText = "12:00 Blocked setup_x" & vbCrLf
        Forms.LoadForm.OpenToolStripMenuItem.PerformClick()
        Dim Dialog As Dialog1 = Forms.Dialog1
        Assert.That(Dialog.Visible, [Is].True)
        Assert.That(Dialog.LogTextBox.Text, [Is].EqualTo(Module1.LogViewerText))
        ' UserWhitelist is Nothing after SetUp, so Load leaves the box empty.
        Assert.That(Dialog.WhitelistTextBox.Text, [Is].Empty)
        ' The empty middle line checks that OK drops blanks before both the file and the shared
        ' list get the lines.
        Dialog.WhitelistTextBox.Text = "alpha" & vbCrLf & vbCrLf & "beta"
        Dialog.LoadOnStartupCheckBox.Checked = True
        Dialog.OK_Button.PerformClick()
        Assert.That(Dialog.Visible, [Is].False)
        Assert.That(IO.File.ReadAllLines(AppList), [Is].EqualTo({"alpha", "beta"}))
        Assert.That(Module1.UserWhitelist, [Is].EqualTo({"alpha", "beta"}))
        ' Ticking the box makes OK store the executable path under the product name.
        Assert.That(RunValue, [Is].EqualTo(Application.ExecutablePath))

        Forms.LoadForm.OpenToolStripMenuItem.PerformClick()
        Dialog = Forms.Dialog1
        ' Reopening must show the saved list and the ticked box, read back at Load from the shared
        ' state.
        Assert.That(Dialog.WhitelistTextBox.Lines, [Is].EqualTo({"alpha", "beta"}))
        Assert.That(Dialog.LoadOnStartupCheckBox.Checked, [Is].True)
        Dialog.LoadOnStartupCheckBox.Checked = False
        Dialog.OK_Button.PerformClick()
        Assert.That(Module1.LoadOnStartup, [Is].False)
        ' Unticking and pressing OK deletes the Run value, so the registry read gives Nothing.
        Assert.That(RunValue, [Is].Null)
    End Sub

    <Test>
    Public Sub Open_WithAnEmptyBoxWhitelistsNothing_AndCancelChangesNothing()
        Module1.UserWhitelist = {"alpha"}
        Forms.LoadForm.OpenToolStripMenuItem.PerformClick()
        Forms.Dialog1.WhitelistTextBox.Text = ""
        Forms.Dialog1.OK_Button.PerformClick()
        ' An empty box saves an empty array, not Nothing, and writes an empty file.
        Assert.That(Module1.UserWhitelist, [Is].Empty)
        Assert.That(IO.File.ReadAllText(AppList), [Is].Empty)

        Forms.LoadForm.OpenToolStripMenuItem.PerformClick()
        Dim Dialog As Dialog1 = Forms.Dialog1
        Dialog.WhitelistTextBox.Text = "beta"
        Dialog.LoadOnStartupCheckBox.Checked = True
        ' Cancel must discard both the edited box and the tick, leaving the shared state, the file
        ' and the Run value unchanged.
        Dialog.Cancel_Button.PerformClick()
        Assert.That(Dialog.Visible, [Is].False)
        Assert.That(Module1.UserWhitelist, [Is].Empty)
        Assert.That(IO.File.ReadAllText(AppList), [Is].Empty)
        Assert.That(Module1.LoadOnStartup, [Is].False)
        Assert.That(RunValue, [Is].Null)
    End Sub

    <Test>
    Public Sub About_ShowsTheRunningProgramsVersion()
        Forms.LoadForm.AboutToolStripMenuItem.PerformClick()
        Dim About As Dialog4 = Forms.Dialog4
        Assert.That(About.Visible, [Is].True)
        ' The version is taken from the entry assembly, the running program, rather than compared
        ' with a fixed string.
        Assert.That(About.VersionLabel.Text, Does.Contain(Reflection.Assembly.GetEntryAssembly().GetName().Version.ToString()))
        About.OK_Button.PerformClick()
        Assert.That(About.Visible, [Is].False)
    End Sub
End Class
