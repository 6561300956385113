''' <summary>
''' Declares a class visible only within its own assembly, holding no members.
''' </summary>
Friend Class frmConversion
End Class
