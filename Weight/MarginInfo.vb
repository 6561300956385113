''' <summary>
''' The hard (unprintable) margins of a printer, in hundredths of an inch, read from its device
''' context. One file, taken into each part that prints.
''' </summary>
Friend Class MarginInfo
    ' GetDeviceCaps indexes: the offset of the printable area from the paper's edge, in device
    ' units, and the device units to the inch.
    Private Const PHYSICALOFFSETX As Integer = 112
    Private Const PHYSICALOFFSETY As Integer = 113
    Private Const LOGPIXELSX As Integer = 88
    Private Const LOGPIXELSY As Integer = 90

    ' Windows finds GDI32.dll; Mono, which maps only "gdi32" and "gdi32.dll", loads the stand-in
    ' libGDI32.so beside the program.
    Private Declare Function GetDeviceCaps Lib "GDI32" (ByVal hdc As Integer, ByVal nIndex As Integer) As Integer

    Public ReadOnly Left As Single
    Public ReadOnly Top As Single

    Public Sub New(ByVal hdc As Integer)
        Left = GetDeviceCaps(hdc, PHYSICALOFFSETX) * 100.0F / GetDeviceCaps(hdc, LOGPIXELSX)
        Top = GetDeviceCaps(hdc, PHYSICALOFFSETY) * 100.0F / GetDeviceCaps(hdc, LOGPIXELSY)
    End Sub
End Class
