''' <summary>
''' The screen as start-up measures it (gSize): size in pixels, its ratio to 1280x800, the
''' display's DPI and the Windows font size class.
''' </summary>
Public Class clsSize
    Public Width As Integer
    Public Height As Integer
    Public Xfactor As Double
    Public yfactor As Double
    Public DPI As Integer
    Public FontSmall As Boolean
    Public FontLarge As Boolean
    Public FontExtraLarge As Boolean
End Class
