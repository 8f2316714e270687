Namespace _2008dataDataSetTableAdapters

    ' The TableAdapters whose generated code is missing: each fills and saves its table of
    ' _2008dataDataSet through TableAdapterBase, with the few other queries that its callers use.

    Public Class dbDefaultTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.dbDefaultDataTable)
    End Class

    ''' <summary>
    ''' Like each adapter here that declares no members, it fills with a SELECT of all the typed
    ''' table's columns. It saves through the commands InitAdapter builds from that table. Its
    ''' connection string comes from _2008dataConnectionString unless a caller changes it.
    ''' </summary>
    Public Class UsersTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.UsersDataTable)
    End Class

    ''' <summary>
    ''' Query 1 returns only the four listed columns, one row for each distinct combination, so
    ''' every other column of the filled rows is left null.
    ''' </summary>
    Public Class TChargeTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.TChargeDataTable)

        ' One row for each tenant, unit and property: the From/To lists of the report form.
        Protected Overrides Function Queries() As String()
            Return New String() {Me.SelectAll(), _
                "SELECT DISTINCT `Group_Id`, `Property_Id`, `Tenant_Name`, `Unit_Nbr` FROM `TCharge`"}
        End Function

        ''' <summary>
        ''' With ClearBeforeFill left True, the table is emptied first, so it then holds only the
        ''' distinct rows.
        ''' </summary>
        Public Overridable Function FillUniqueBy(ByVal dataTable As _2008dataDataSet.TChargeDataTable) As Integer
            Return Me.FillBy(dataTable, 1)
        End Function

        ''' <summary>
        ''' Saves the TCharge table of the given DataSet with the same commands as Update(table).
        ''' </summary>
        Public Overridable Overloads Function Update(ByVal dataSet As _2008dataDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "TCharge")
        End Function
    End Class

    Public Class VendorTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.VendorDataTable)
    End Class

    Public Class ChecksTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.ChecksDataTable)
    End Class

    Public Class CheckItemsTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.CheckItemsDataTable)
    End Class

    ''' <summary>
    ''' Has the same second query as TChargeTableAdapter, run over Receipts, but no Update(DataSet)
    ''' overload.
    ''' </summary>
    Public Class ReceiptsTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.ReceiptsDataTable)

        ' One row for each tenant, unit and property: the From/To lists of the report form.
        Protected Overrides Function Queries() As String()
            Return New String() {Me.SelectAll(), _
                "SELECT DISTINCT `Group_Id`, `Property_Id`, `Tenant_Name`, `Unit_Nbr` FROM `Receipts`"}
        End Function

        ''' <summary>
        ''' Fills through query 1, exactly as TChargeTableAdapter.FillUniqueBy does.
        ''' </summary>
        Public Overridable Function FillUniqueBy(ByVal dataTable As _2008dataDataSet.ReceiptsDataTable) As Integer
            Return Me.FillBy(dataTable, 1)
        End Function
    End Class

    Public Class ReceiptItemsTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.ReceiptItemsDataTable)
    End Class

    Public Class OtherAcctsTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.OtherAcctsDataTable)
    End Class

    Public Class GLAcctsTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.GLAcctsDataTable)
    End Class

    Public Class OwnerTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.OwnerDataTable)
    End Class

    Public Class Owner_PropertyTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.Owner_PropertyDataTable)
    End Class

    Public Class VendorYTDTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.VendorYTDDataTable)
    End Class

    Public Class UserFieldsTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.UserFieldsDataTable)
    End Class

    ''' <summary>
    ''' frmBatchJE points this adapter's connection at DataConnection, then fills it. It saves the
    ''' batch with Update(table) once, and again after posting deletes the posted lines.
    ''' </summary>
    Public Class ONjournalTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.ONjournalDataTable)
    End Class

    Public Class LeasesTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.LeasesDataTable)
    End Class

    Public Class Lease_AdjustmentsTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.Lease_AdjustmentsDataTable)
    End Class

    Public Class WorkOrderTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.WorkOrderDataTable)
    End Class

    Public Class TransTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.TransDataTable)
    End Class

    Public Class TenantAlternatesTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.TenantAlternatesDataTable)
    End Class

    Public Class MICRTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.MICRDataTable)
    End Class

    Public Class InvoicesTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.InvoicesDataTable)
    End Class

    ''' <summary>
    ''' Its UPDATE and DELETE find rows by the unique constraint's columns with plain equality,
    ''' since InitAdapter keeps key columns out of the null-aware comparison.
    ''' </summary>
    Public Class InvoiceItemsTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.InvoiceItemsDataTable)
    End Class

    Public Class InsuranceTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.InsuranceDataTable)
    End Class

    Public Class AttachmentsTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.AttachmentsDataTable)
    End Class

    Public Class VIOLATIONSTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.VIOLATIONSDataTable)
    End Class

    Public Class ViolationRulesTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.ViolationRulesDataTable)
    End Class

    Public Class ReportsTableAdapter
        Inherits TableAdapterBase(Of _2008dataDataSet.ReportsDataTable)
    End Class

End Namespace
