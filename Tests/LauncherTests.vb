Imports System.IO

Public Class LauncherTests
    <Fact>
    Public Sub StartShowsTheTrialStatusThenDocksTheLauncherAtTheRight()
        ' Without the lock file the launcher starts a fresh trial, so the status dialog shows the
        ' full 30 days.
        File.Delete(Path.Combine(Application.StartupPath, "VBOLOCK.ID"))
        Using launcher As New JalbeVo.frmmain
            ' Modals answers the status dialog raised during Show and returns the text it showed.
            Dim status As String = Modals(Sub() launcher.Show())

            Assert.Matches("Registration Number:   \d+", status)
            Assert.Contains("This is a unregistered version", status)
            Assert.Contains("Number of days remaining for this trial:    30", status)
            Dim screen As System.Drawing.Rectangle = System.Windows.Forms.Screen.PrimaryScreen.Bounds
            Assert.Equal(screen.Width - launcher.Width, launcher.Left)
            ' Centred vertically, allowing a pixel either way for the rounding of the halved gap.
            Assert.InRange(launcher.Top, (screen.Height - launcher.Height) \ 2 - 1, (screen.Height - launcher.Height) \ 2 + 1)
            ' "Time: ..." comes with the first tick of the one-second timer.
            Dim tick As Date = Now.AddSeconds(2)
            ' Waits at most two seconds, pumping messages so the timer can fire.
            Do While launcher.Label1.Text = "" AndAlso Now < tick
                Application.DoEvents()
            Loop
            Assert.StartsWith("Time: ", launcher.Label1.Text)
            Assert.Equal("Today's date is " & Format(Today, "MMM d yyyy"), launcher.Label2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachButtonOpensItsWindow()
        Dim launcher As JalbeVo.frmmain = Ui.Launcher()
        ' Each launcher button against the name its window has in Application.OpenForms.
        Dim buttons As New Dictionary(Of Button, String) From {
            {launcher.Linear, "frmExpansion"}, {launcher.Geometric, "frmGeo"},
            {launcher.Conversion, "frmConversion"}, {launcher.weight, "frm_Weight"},
            {launcher.Gear, "frmGear"}, {launcher.Loans, "frmLoan"}, {launcher.Calendar, "Cal"},
            {launcher.btn_About, "AboutBox1"}}
        For Each button In buttons
            Dim window As Form = Open(button.Key, button.Value)
            ' Open yields Nothing when no open form has that name; the window name serves as the
            ' failure message.
            Assert.True(window IsNot Nothing AndAlso window.Visible, button.Value)
            window.Close()
        Next
    End Sub

    <Fact>
    Public Sub MinimizingHidesTheLauncher()
        Using launcher As New JalbeVo.frmmain
            Modals(Sub() launcher.Show())
            launcher.WindowState = FormWindowState.Minimized
            ' The window manager's answer can take more than one pass of the message loop.
            Dim answered As Date = Now.AddSeconds(2)
            Do While launcher.Visible AndAlso Now < answered
                Application.DoEvents()
            Loop

            Assert.False(launcher.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' An icon left to its finalizer takes itself out of the tray after the display has closed,
    ''' which crashes or hangs the exit where there is a system tray.
    ''' </summary>
    <Fact>
    Public Sub ClosingTheLauncherDisposesItsTrayIcon()
        Dim launcher As New JalbeVo.frmmain
        Modals(Sub() launcher.Show())
        ' NotifyIcon1 is not public, so it is read by reflection as a non-public instance
        ' property.
        Dim icon As NotifyIcon = CType(GetType(JalbeVo.frmmain).GetProperty("NotifyIcon1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(launcher), NotifyIcon)
        Dim disposed As Boolean = False
        AddHandler icon.Disposed, Sub() disposed = True

        ' Close alone, with no Dispose call on the form, must dispose the icon.
        launcher.Close()

        ' The Disposed handler sets the flag only if closing the launcher disposed the icon.
        Assert.True(disposed)
    End Sub

    <Fact>
    Public Sub TheTrayMenuRestoresTheHiddenLauncher()
        Dim launcher As JalbeVo.frmmain = Ui.Launcher()
        ' Uses the shared launcher, so the test ends with it visible and in the normal state again
        ' for the tests after it.
        launcher.mnu_Hide.PerformClick()
        Assert.False(launcher.Visible)

        launcher.mnu_Restore.PerformClick()

        Assert.True(launcher.Visible)
        Assert.Equal(FormWindowState.Normal, launcher.WindowState)
    End Sub
End Class
