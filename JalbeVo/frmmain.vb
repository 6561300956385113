' Main launcher window for a set of tool forms, and the place where trial licensing is enforced.
' On load it styles every form with the skin component, runs the trial check, docks itself to the
' right edge of the screen, and puts its icon in the tray. A timer and the Activated event keep a
' clock and date display current. The LockIt1 component raises events when the license is expired,
' illegal, missing, verified, over its run count, or back-dated, and most of those end the
' program. Minimizing hides the window to the tray, and the tray menu or a double-click on the
' icon restores it.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Public Class frmmain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tool button shows its form modelessly through the form's default instance, so repeated
    ''' clicks bring back the same window instead of opening copies.
    ''' </summary>
    Private Sub btn_About_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_About.Click
        AboutBox1.Show()
    End Sub

    Private Sub btn_Exit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Exit.Click
        ' Application.Exit closes every open form, not only this one.
        Application.Exit()

    End Sub
    Private Sub Calendar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Calendar.Click
        Cal.Show()
    End Sub

    Private Sub Conversion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Conversion.Click
        frmConversion.Show()

    End Sub

    Private Sub Gear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Gear.Click
        frmGear.Show()
    End Sub

    Private Sub Geometric_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Geometric.Click
        frmGeo.Show()
    End Sub

    Private Sub Linear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Linear.Click
        frmExpansion.Show()
    End Sub

    Private Sub Loans_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Loans.Click
        frmLoan.Show()
    End Sub

    Private Sub weight_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles weight.Click
        frm_Weight.Show()
    End Sub

    ''' <summary>
    ''' Shared by Trialware and LockIt1_OnExpired, and replaced with a new dialog each time one of
    ''' them shows it.
    ''' </summary>
    Dim Status As frmStatus
    Private Sub frmmain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The skin is configured and applied before Active is set, and SkinAllForm extends it to
        ' every form, not just this one.
        SkinEngine1.SerialNumber = "YOUR_IRISSKIN_SERIAL_NUMBER"
        SkinEngine1.SkinAllForm = True
        SkinEngine1.ApplyMainBuiltInSkin()
        SkinEngine1.Active = True
        ' The license dialog inside Trialware is modal, so the rest of Load, including
        ' positioning, waits until the user dismisses it.
        Trialware() 'call function to start trialware

        ' The twips round-trip cancels out, so Left is the screen width minus the form width,
        ' which puts the form against the right edge; for example, a 1920x1080 screen and a
        ' 300x400 form give Left 1620.
        Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Width)))
        ' Top centers the form vertically; with the same numbers, (1080 - 400) / 2 gives Top 340.
        Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Height)) / 2)
        NotifyIcon1.Icon = Me.Icon
    End Sub

    Private Sub frmmain_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' Activated fills the labels at once, so they do not show stale text while waiting for the
        ' first timer tick.
        Me.Label1.Text = "Time: " & Format(Now, "Medium time")
        Me.Label2.Text = "Today's date is " & Format(Today, "MMM d yyyy")

    End Sub


    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Label1.Text = "Time: " & Format(Now, "Medium time")
        Label2.Text = "Today's date is " & Format(Today, "MMM d yyyy")
    End Sub


    ''' <summary>
    ''' Configures LockIt1 in a fixed order and then reads its status; UseBios is set before any
    ''' trial values are read.
    ''' </summary>
    Private Sub Trialware()
        'Call this function to start trialware mode.
        'This must be done before calling any other methods.
        LockIt1.AntiDump() 'call AntiDump to help prevent lockit library from
        'being dumped from memory
        LockIt1.Visible = False 'hide the OCX
        LockIt1.SetPath(Application.StartupPath) 'tell lockit what directory to
        'hide the VBOLOCK.ID file in.
        LockIt1.Hidden = True 'hide that file with LockIt
        LockIt1.AntiCode(True) 'call the "AntiCode" method to obfusicate program
        'execution. This will help prevent the protection from being
        'removed.
        LockIt1.UseBios(1) 'call this method before invoking the "TrialDays"
        'method so that VBOLock will track time using the bios of the
        'computer. This will help eliminate someone from tinkering with
        'the system clock to prevent the product from expiring.
        Dim sDays, sDate As String
        ' With Option Strict Off, the result is narrowed into Int16 at run time.
        Dim iStatus As Int16 = CInt(LockIt1.GetTrialStatus)
        Dim sUser As String = LockIt1.GetUserName
        sDate = LockIt1.GetRegNumber
        sDays = LockIt1.DaysRemaining


        ' Only an unregistered user gets the status dialog, and it shows the registration number
        ' and the number of days left.
        If sUser = "Not Registered" Then
            Status = New frmStatus
            Status.MainForm = Me
            Status.Label1.Text = "Registration Number:   " & sDate
            Status.Label2.Text = "This is a unregistered version"
            Status.Label3.Text = "Number of days remaining for this trial:    " & LockIt1.DaysRemaining
            Status.ShowDialog()
        End If
    End Sub


    Private Sub LockIt1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockIt1.Enter

    End Sub

    Private Sub LockIt1_OnExpired(ByVal sender As Object, ByVal e As System.EventArgs) Handles LockIt1.OnExpired

        Dim user As String = ""
        Dim sNumber As String = ""
        If user = "Not Registered" Then
            Status = New frmStatus
            Status.MainForm = Me
            Status.Label1.Text = "Registration Number: " & sNumber
            Status.Label2.Text = "This is a unregistered version"
            Status.Label3.Text = "Number of days remaining for this trial   " & LockIt1.DaysRemaining
            Status.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' End stops the process at once, so closing events on the other forms do not run; the missing
    ''' and back-date handlers do the same.
    ''' </summary>
    Private Sub LockIt1_OnIllegal(ByVal sender As Object, ByVal e As System.EventArgs) Handles LockIt1.OnIllegal
        MessageBox.Show("Your license file is illegal." & Environment.NewLine & _
                             "This application has now been disabled.", "Trialware Status", _
                              MessageBoxButtons.OK, MessageBoxIcon.Error)
        End
    End Sub

    Private Sub LockIt1_OnVerified(ByVal sender As Object, ByVal e As System.EventArgs) Handles LockIt1.OnVerified
        MessageBox.Show("Thank you for Registering!!", "Information", MessageBoxButtons.OK)

    End Sub

    Private Sub LockIt1_OnMissing(ByVal sender As Object, ByVal e As System.EventArgs) Handles LockIt1.OnMissing
        MessageBox.Show("Your license file is missing. This application has now been disabled.", "Error", MessageBoxButtons.OK)
        End
    End Sub

    ''' <summary>
    ''' Unlike the other failure handlers, this one shows no message and exits through
    ''' Application.Exit.
    ''' </summary>
    Private Sub LockIt1_OnMaxtimes(ByVal sender As Object, ByVal e As System.EventArgs) Handles LockIt1.OnMaxtimes
        Application.Exit()
    End Sub

    Private Sub LockIt1_OnBackDate(ByVal sender As Object, ByVal e As System.EventArgs) Handles LockIt1.OnBackDate
        MessageBox.Show("Your system clock has been tempered. This application has now been disabled.", "Error", MessageBoxButtons.OK)
        End
    End Sub

    Private Sub frmmain_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Minimizing leaves only the tray icon; mnu_Restore or a double-click on the icon brings the
        ' window back.
        If WindowState = FormWindowState.Minimized Then
            Me.Hide()

        End If
    End Sub


    ''' <summary>
    ''' Show comes before restoring the state, because a minimized window that was hidden must be
    ''' made visible again to return to normal size.
    ''' </summary>
    Private Sub mnu_Restore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Restore.Click
        Me.Show()
        WindowState = FormWindowState.Normal

    End Sub

    Private Sub mnu_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Exit.Click
        Application.Exit()
    End Sub

    Private Sub NotifyIcon1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        Me.Show()
        WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' After hiding, the tray icon and its menu are the only way back to the window.
    ''' </summary>
    Private Sub mnu_Hide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Hide.Click
        Me.Hide()
    End Sub

    Private Sub mnu_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Close.Click
        Me.Close()
    End Sub
End Class
