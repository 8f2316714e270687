' Looks up a tenant's CAM charge, exposes the receipt GUID being worked on, and saves receipt
' headers and items. GetCamCharge narrows OtherAcctsBindingSource with a temporary filter, reads
' the current row and then restores the caller's filter. WriteUpdateReceipts commits pending
' edits, writes Receipts and then ReceiptItems to the database, and reloads each table.
Partial Public Class frmReceipts
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

Public Function GetCamCharge(ByVal TenantID As Guid, ByVal ChargeID As Integer) As Double
    Dim T As String = OtherAcctsBindingSource.Filter
    Dim C As Double
    ' For ChargeID 5, only rows with this tenant, CAM true and MasterID '5' stay visible.
    OtherAcctsBindingSource.Filter = "Tenant_ID='" & TenantID.ToString & _
    "' and CAM and MasterID='" & ChargeID.ToString & "'"
    ' With no match, C keeps its default of 0.
    If OtherAcctsBindingSource.Count > 0 Then
        With Me.TChargeDataGridView
            With .Rows(.Rows.Count - 1)
                If Not IsDBNull(OtherAcctsBindingSource.Current("CAM_CHARGE")) Then
                    C = OtherAcctsBindingSource.Current("CAM_CHARGE")
                Else : C = "$0.00"
                End If
            End With
        End With
    End If
    OtherAcctsBindingSource.Filter = T
    Return C
End Function

    
    Public Property TargetReceipt() As Guid
        Get
            Return ReceiptGUID
        End Get
        Set(ByVal Value As Guid)
            ReceiptGUID = Value
        End Set
    End Property

    Public Sub WriteUpdateReceipts()
        Me.SuspendLayout()
        Try
            ValidateActive(Me)
            Me.ReceiptsBindingSource.EndEdit()
            Me.ReceiptsTableAdapter.Update(Me._2008dataDataSet.Receipts)
            ' Fill reloads Receipts from the database after the write, before the items are
            ' handled.
            Me.ReceiptsTableAdapter.Fill(Me._2008dataDataSet.Receipts)
            Me.ReceiptItemsBindingSource.EndEdit()
            Me.ReceiptItemsTableAdapter.Update(Me._2008dataDataSet.ReceiptItems)
            Me.ReceiptItemsTableAdapter.Fill(Me._2008dataDataSet.ReceiptItems)
        Catch ex As Exception
            ' An exception skips every later step, so a failed Receipts update leaves ReceiptItems
            ' unsaved.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Receipt")
        Finally
            ' This runs on success and on error, so layout is always resumed.
            Me.ResumeLayout()
        End Try
    End Sub

End Class
