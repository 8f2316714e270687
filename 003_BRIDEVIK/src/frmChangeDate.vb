''' <summary>
''' The choice ChangePostingDate asks for when the new posting date lies past the fiscal year:
''' Yes recalculates the starting totals (annual close), No only moves the fiscal year, Cancel
''' keeps the date. The buttons' DialogResult is the answer.
''' </summary>
Public Class frmChangeDate

End Class
