''' <summary>
''' Declares a class with no members, fields or event handlers of its own.
''' </summary>
Public Class frmGeo

End Class
