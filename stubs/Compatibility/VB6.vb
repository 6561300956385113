' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which is not
' to be had here: only the members that the program calls, doing what VB6 did.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Namespace VB6

    Public Module Support

        ''' <summary>
        ''' Strings.Format with VB6's rules where they differ: a numeric string is formatted as its
        ''' number; "standard" and "currency" are named styles in any case; in a date, "dddddd" is
        ''' the long date and m is the month unless it follows an hour.
        ''' </summary>
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            Dim number As Double
            If TypeOf Expression Is String AndAlso Double.TryParse(CStr(Expression), NumberStyles.Any, CultureInfo.CurrentCulture, number) Then
                Expression = number
            End If
            Select Case Style.ToLowerInvariant()
                Case "standard" : Style = "Standard"
                Case "currency" : Style = "Currency"
            End Select
            If TypeOf Expression Is Date Then
                Style = Style.Replace("dddddd", CultureInfo.CurrentCulture.DateTimeFormat.LongDatePattern)
                Style = Regex.Replace(Style, "(?<![hm][^a-zA-Z]*)m+", Function(month) month.Value.ToUpperInvariant())
            End If
            Return Strings.Format(Expression, Style)
        End Function

        Public Function GetItemString(ByVal List As ListBox, ByVal Index As Integer) As String
            Return List.GetItemText(List.Items(Index))
        End Function

        ' 1440 twips to the inch, at the screen's resolution.
        Private Function ScreenDpi() As SizeF
            Using screen As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return New SizeF(screen.DpiX, screen.DpiY)
            End Using
        End Function

        Public Function TwipsToPixelsX(ByVal X As Double) As Double
            Return X * ScreenDpi().Width / 1440
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Return Y * ScreenDpi().Height / 1440
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * 1440 / ScreenDpi().Width
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * 1440 / ScreenDpi().Height
        End Function

    End Module

    ''' <summary>
    ''' A control array of labels, as the designer builds it: each label is set at its index.
    ''' </summary>
    Public Class LabelArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly labels As New Dictionary(Of Short, Label)

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As Label, ByVal Index As Short)
            labels(Index) = o
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
