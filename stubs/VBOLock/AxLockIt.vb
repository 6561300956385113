' Stand-in for AxVBOLock.AxLockIt, a trialware ActiveX control that can't be had here. The trial
' stays in force: no user is ever registered, and no key, setting or date lets it pass.
Imports System.ComponentModel
Imports System.Globalization
Imports System.IO
Imports System.Windows.Forms

''' <summary>
''' Keeps the first-run date and a registration number in the VBOLOCK.ID file of the folder given
''' to SetPath, and counts a 30-day trial down from that date.
''' </summary>
Public Class AxLockIt
    Inherits Control
    Implements ISupportInitialize

    Private Const TrialDays As Integer = 30
    Private Const IdFileName As String = "VBOLOCK.ID"

    Private folder As String = ""
    Private firstRun As Date
    Private registration As String = ""

    Public Event OnExpired As EventHandler
    Public Event OnIllegal As EventHandler
    Public Event OnVerified As EventHandler
    Public Event OnMissing As EventHandler
    Public Event OnMaxtimes As EventHandler
    Public Event OnBackDate As EventHandler

    Public Property OcxState As AxHost.State

    ''' <summary>Sets the VBOLOCK.ID file's hidden attribute when it is written.</summary>
    Public Property Hidden As Boolean

    ' AntiDump, AntiCode and UseBios guard the native control against tampering on Windows;
    ' here the trial is read from the file and the system clock alone.
    Public Sub AntiDump()
    End Sub

    Public Sub AntiCode(ByVal enable As Boolean)
    End Sub

    Public Sub UseBios(ByVal mode As Integer)
    End Sub

    Public Sub SetPath(ByVal path As String)
        folder = path
    End Sub

    ''' <summary>
    ''' Reads VBOLOCK.ID, writing it on the first run, and raises OnBackDate when the clock is
    ''' before the first run or OnExpired when no days are left. Returns 1 while days are left,
    ''' else 0.
    ''' </summary>
    Public Function GetTrialStatus() As Integer
        Dim idFile As String = Path.Combine(folder, IdFileName)
        If File.Exists(idFile) Then
            Dim lines() As String = File.ReadAllLines(idFile)
            firstRun = Date.ParseExact(lines(0), "yyyy-MM-dd", CultureInfo.InvariantCulture)
            registration = lines(1)
        Else
            firstRun = Date.Today
            registration = New Random().Next(100000000, 999999999).ToString(CultureInfo.InvariantCulture)
            File.WriteAllLines(idFile, {firstRun.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture), registration})
            If Hidden Then File.SetAttributes(idFile, File.GetAttributes(idFile) Or FileAttributes.Hidden)
        End If
        If Date.Today < firstRun Then
            RaiseEvent OnBackDate(Me, EventArgs.Empty)
        ElseIf DaysRemaining = 0 Then
            RaiseEvent OnExpired(Me, EventArgs.Empty)
        End If
        Return If(DaysRemaining > 0, 1, 0)
    End Function

    Public Function GetUserName() As String
        Return "Not Registered"
    End Function

    Public Function GetRegNumber() As String
        Return registration
    End Function

    Public ReadOnly Property DaysRemaining As Integer
        Get
            Return Math.Max(0, Math.Min(TrialDays, TrialDays - (Date.Today - firstRun).Days))
        End Get
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class
