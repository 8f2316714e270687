Partial Class frmReports
    Inherits System.Windows.Forms.Form

End Class
