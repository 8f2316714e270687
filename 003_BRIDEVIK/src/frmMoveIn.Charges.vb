' Appends one receipt line to the receipt-items binding source from the arguments and the
' check-number box, then returns the charge id passed in.
Partial Public Class frmMoveIn
    Inherits System.Windows.Forms.Form

    Public Function AddCharge(ByVal ReceiptID As Guid, ByVal Description As String, ByVal Account As Long, ByVal Amount As Decimal, ByVal bRent As Boolean, ByVal bOne As Boolean, ByVal Cnt As Long, ByVal id As Guid) As Guid

        Cnt = Cnt + 1

        ' Moving Position to the new row makes Current point at it, so the assignments below fill
        ' that row.
        ReceiptItemsBindingSource.Position = ReceiptItemsBindingSource.IndexOf(ReceiptItemsBindingSource.AddNew())
        ReceiptItemsBindingSource.Current("Receipt_Id") = ReceiptID
        ReceiptItemsBindingSource.Current("CAM_Id") = id
        ReceiptItemsBindingSource.Current("Check_nbr") = Check_NbrTextBox.Text
        ReceiptItemsBindingSource.Current("Cam_Description") = Description
        ReceiptItemsBindingSource.Current("CAM_Account") = Account
        ReceiptItemsBindingSource.Current("CAM_Amount") = Amount
        ' Rent and Onetime are written only when true; otherwise the new row keeps its default.
        If bRent = True Then
            ReceiptItemsBindingSource.Current("Rent") = True
        End If
        If bOne = True Then
            ReceiptItemsBindingSource.Current("Onetime") = True
        End If
        ReceiptItemsBindingSource.Current("Type") = 0

        Return id

    End Function

End Class
