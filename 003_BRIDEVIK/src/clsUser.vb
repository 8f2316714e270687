''' <summary>
''' The logged-in user (gUser): name, level (Users.Level) and the access and edit rights of the
''' Users row.
''' </summary>
Public Class clsUser
    ''' <summary>
    ''' Starts empty. frmBatchJE writes it into Updated_by on each journal line it saves.
    ''' </summary>
    Public Property Name As String = ""
    Public Property Level As Integer
    Public Property Access_Accounting As Boolean
    Public Property Access_Checkbook As Boolean
    Public Property Access_Import As Boolean
    Public Property Access_Payables As Boolean
    Public Property Access_Posting As Boolean
    Public Property Access_Property As Boolean
    Public Property Access_Receivable As Boolean
    Public Property Access_Reports As Boolean
    Public Property Access_Tenant As Boolean
    Public Property Access_Ticklers As Boolean
    Public Property Access_Tools As Boolean
    Public Property Access_Unit As Boolean
    Public Property Access_Vendor As Boolean
    Public Property Access_WorkOrders As Boolean
    ''' <summary>
    ''' When False, frmBatchJE makes its grid read-only and disables Save and Add.
    ''' </summary>
    Public Property Edit_Accounting As Boolean
    Public Property Edit_Owner As Boolean
    Public Property Edit_Payables As Boolean
    ''' <summary>
    ''' frmBatchJE shows its Post box, and posts a saved batch, only when this is True.
    ''' </summary>
    Public Property Edit_Posting As Boolean
    Public Property Edit_Property As Boolean
    Public Property Edit_Receivables As Boolean
    Public Property Edit_Tenant As Boolean
    Public Property Edit_Tools As Boolean
    Public Property Edit_Vendor As Boolean
End Class
