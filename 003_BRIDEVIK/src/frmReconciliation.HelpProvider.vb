Partial Public Class frmReconciliation
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' WithEvents lets form methods attach handlers to its events through Handles clauses.
    ''' </summary>
    Friend WithEvents SyraLioHelpProvider As System.Windows.Forms.HelpProvider
End Class
