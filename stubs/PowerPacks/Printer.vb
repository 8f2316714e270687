' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer, of which the code reads only the
' font list (FontCount, Fonts): the fonts installed on this machine.
Imports System.Drawing.Text

Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

    Public Class Printer
        Private ReadOnly mFonts() As FontFamily = New InstalledFontCollection().Families

        Public ReadOnly Property FontCount() As Integer
            Get
                Return mFonts.Length
            End Get
        End Property

        Public ReadOnly Property Fonts(ByVal index As Integer) As String
            Get
                Return mFonts(index).Name
            End Get
        End Property
    End Class

End Namespace
