''' <summary>Deleting a receipt.</summary>
Partial Public Class frmReceipts

    ''' <summary>
    ''' After the user confirms, deletes a receipt with its items and the tenant ledger entries it
    ''' made, then recalculates the tenant's balance.
    ''' </summary>
    Public Sub DeleteReceipts(ByVal ID As Object)
        If ID Is Nothing OrElse IsDBNull(ID) Then Exit Sub
        If MsgBox("Do you really want to delete this receipt?", MsgBoxStyle.YesNo, "Delete Receipt") <> MsgBoxResult.Yes Then Exit Sub
        Dim rID As Guid = ToGuid(ID)
        Dim TenantID As Guid = Guid.Empty
        Dim db As DAO.Database = OpenBRIDEVIKDatabase()
        Try
            Dim rs As DAO.Recordset = OpenQuery(db, "Select * from Receipts where ID = [p0]", rID.ToString)
            If rs.RecordCount > 0 Then TenantID = ToGuid(rs.Fields("Tenant_Id").Value)
            rs.Close()
            DeleteRows(db, "Select * from ReceiptItems where Receipt_ID = [p0]", rID.ToString)
            DeleteRows(db, "Select * from TCharge where Receipt_ID = [p0]", rID.ToString)
            DeleteRows(db, "Select * from Receipts where ID = [p0]", rID.ToString)
        Finally
            db.Close()
        End Try
        If TenantID <> Guid.Empty Then UpdateTenantLedgerBalance(TenantID, True)
    End Sub

End Class
