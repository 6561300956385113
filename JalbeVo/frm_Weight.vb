''' <summary>
''' An empty class declaring no fields, methods or events.
''' </summary>
Public Class frm_Weight

End Class
