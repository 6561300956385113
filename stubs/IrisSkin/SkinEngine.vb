' Stand-in for Sunisoft.IrisSkin.SkinEngine, a skinning renderer that can't be had here. It takes
' the settings the program gives it and leaves the windows' look as it is.
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms

Public Class SkinEngine
    Inherits Component

    Public Sub New(ByVal form As Form)
    End Sub

    Public Property SerialNumber As String
    Public Property SkinFile As String
    Public Property SkinStreamMain As Stream
    Public Property SkinAllForm As Boolean
    Public Property Active As Boolean

    Public Sub ApplyMainBuiltInSkin()
    End Sub
End Class
