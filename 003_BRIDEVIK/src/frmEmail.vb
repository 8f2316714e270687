''' <summary>
''' A form for composing and sending an email, with recipients typed in or picked from contact grids
''' and files attached from disk. On load, the owner, tenant, tenant-alternate and vendor tables are
''' filled and filtered to rows with an email, and their grids are stacked in one spot; the combo
''' box chooses which grid is visible. Button1, Button2 and Button3 open the address panel, where
''' Button5, Button6 and Button7 add addresses to the To, CC or BCC lists. Sending joins each list
''' onto its typed field and passes the results, with the attachment paths, to sendemail.
''' </summary>
Public Class frmEmail
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubject.TextChanged

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        ' The form is disposed only when sendemail returns True, so a failed send keeps the
        ' message on screen.
        ' The files listed by Attach go with the message.
        Dim files As New Collection
        ' Each item's text is the full path added by the Attach button.
        For Each item As ListViewItem In ListView1.Items
            files.Add(item.Text)
        Next
        ' The addresses put in the To, CC and BCC lists go with the typed ones.
        Dim sTo As String = txtTo.Text
        Dim sCC As String = txtCC.Text
        Dim sBCC As String = txtBCC.Text
        For Each sAddress As String In lstTO.Items
            ' A semicolon goes in only when the text so far is not blank. Typed "a@x" plus list
            ' item "b@y" gives "a@x;b@y". An empty typed field gives just "b@y". A typed field of
            ' only spaces gives "  b@y", because trimming is used only for the test.
            sTo = sTo & If(sTo.Trim.Length > 0, ";", "") & sAddress
        Next
        For Each sAddress As String In LstCC.Items
            sCC = sCC & If(sCC.Trim.Length > 0, ";", "") & sAddress
        Next
        For Each sAddress As String In lstBCC.Items
            sBCC = sBCC & If(sBCC.Trim.Length > 0, ";", "") & sAddress
        Next
        If sendemail(sTo, txtSubject.Text, txtContent.Text, ToolStripButton4.Checked, files, sCC, sBCC) Then
            ' A successful send turns the EmailEnabled setting on.
            If My.Settings.EmailEnabled = False Then
                My.Settings.EmailEnabled = True
            End If
            Me.Dispose()
        End If

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Cancel closes the form without sending and keeps nothing that was entered.
        Me.Dispose()
    End Sub

    Private Sub frmEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CenterPanel(Me, Panel1, 0.5)
        Me.Panel1.Visible = False
        ' The address panel opens over the message, not behind it.
        Me.Panel1.BringToFront()
        ' With constraints off, each table can be filled on its own without Fill raising
        ' constraint errors for rows that relate to tables not yet loaded.
        Me._2008dataDataSet.EnforceConstraints = False

        ' Every adapter gets the shared DataConnection string before any Fill runs, so all four
        ' tables come from the same database.
        Me.OwnerTableAdapter.Connection.ConnectionString = DataConnection

        Me.OwnerTableAdapter.Connection.ConnectionString = DataConnection
        Me.TenantTableAdapter.Connection.ConnectionString = DataConnection
        Me.TenantAlternatesTableAdapter.Connection.ConnectionString = DataConnection
        Me.VendorTableAdapter.Connection.ConnectionString = DataConnection
        ' Only null emails are filtered out, so rows whose email is an empty string still appear
        ' in the grids.
        Me.OwnerBindingSource.Filter = "not email is null"
        Me.TenantBindingSource.Filter = "not email is null"
        Me.TenantAlternatesBindingSource.Filter = "not email is null"
        Me.VendorBindingSource.Filter = "not email is null"
        Me.OwnerTableAdapter.Fill(Me._2008dataDataSet.Owner)
        Me.TenantAlternatesTableAdapter.Fill(Me._2008dataDataSet.TenantAlternates)
        Me.TenantTableAdapter.Fill(Me._2008dataDataSet.Tenant)
        Me.VendorTableAdapter.Fill(Me._2008dataDataSet.Vendor)
        ' All four grids take the owner grid's position and size, so the combo box can swap them
        ' in place just by changing which one is visible.
        Me.TenantAlternatesDataGridView.Location = Me.OwnerDataGridView.Location
        Me.TenantAlternatesDataGridView.Size = Me.OwnerDataGridView.Size
        Me.TenantDataGridView.Location = Me.OwnerDataGridView.Location
        Me.TenantDataGridView.Size = Me.OwnerDataGridView.Size
        Me.OwnerDataGridView.Location = Me.OwnerDataGridView.Location
        Me.OwnerDataGridView.Size = Me.OwnerDataGridView.Size
        Me.VendorDataGridView.Location = Me.OwnerDataGridView.Location
        Me.VendorDataGridView.Size = Me.OwnerDataGridView.Size
        ' Changing the index from its initial -1 raises SelectedIndexChanged, which shows the
        ' first entry's grid and hides the others.
        Me.ComboBox1.SelectedIndex = 0
        Me.ListView1.Items.Clear()
        ' The attachment pane stays hidden until the first file is attached.
        Me.SplitContainer1.Panel2Collapsed = True
    End Sub


    Private Sub VendorBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The active control is validated and the binding source's edit is ended first, so a value
        ' still being typed is in the table before Update writes the changes.
        ValidateActive(Me)

        Me.VendorBindingSource.EndEdit()

        Me.VendorTableAdapter.Update(Me._2008dataDataSet.Vendor)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


        ' Each grid is visible only when the combo text matches its label exactly; any other text
        ' hides all four.
        Me.OwnerDataGridView.Visible = ComboBox1.Text = "Owners"
        Me.VendorDataGridView.Visible = ComboBox1.Text = "Vendors"
        Me.TenantDataGridView.Visible = ComboBox1.Text = "Tenant/Members"
        Me.TenantAlternatesDataGridView.Visible = ComboBox1.Text = "Tenant/Member Alternatives"

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim dv As New DataGridView

        ' If the combo text matches no case, dv stays the new empty grid, so it has no selected
        ' rows and nothing is added.
        Select Case ComboBox1.Text


            Case "Owners"
                dv = Me.OwnerDataGridView

            Case "Vendors"
                dv = Me.VendorDataGridView

            Case "Tenant/Members"
                dv = Me.TenantDataGridView
            Case "Tenant/Member Alternatives"

                dv = Me.TenantAlternatesDataGridView

        End Select

        ' A non-blank typed address takes precedence, and any grid selection is then ignored. Only
        ' the typed address is added, trimmed.
        If Len(Trim(Me.txtaddress.Text)) > 0 Then
            Me.lstTO.Items.Add(Trim(Me.txtaddress.Text))
        Else
            For Each r As DataGridViewRow In dv.SelectedRows
                ' The value in the second cell of each selected row is what goes into the list.
                Me.lstTO.Items.Add(r.Cells(1).Value)
            Next
        End If

        dv = Nothing

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim dv As New DataGridView

        ' Same selection as Button5, but the result goes to the CC list.
        Select Case ComboBox1.Text


            Case "Owners"
                dv = Me.OwnerDataGridView

            Case "Vendors"
                dv = Me.VendorDataGridView

            Case "Tenant/Members"
                dv = Me.TenantDataGridView
            Case "Tenant/Member Alternatives"

                dv = Me.TenantAlternatesDataGridView

        End Select

        If Len(Trim(Me.txtaddress.Text)) > 0 Then
            Me.LstCC.Items.Add(Trim(Me.txtaddress.Text))
        Else

            For Each r As DataGridViewRow In dv.SelectedRows
                Me.LstCC.Items.Add(r.Cells(1).Value)
            Next
        End If
        dv = Nothing
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim dv As New DataGridView

        ' Same selection as Button5, but the result goes to the BCC list.
        Select Case ComboBox1.Text


            Case "Owners"
                dv = Me.OwnerDataGridView

            Case "Vendors"
                dv = Me.VendorDataGridView

            Case "Tenant/Members"
                dv = Me.TenantDataGridView
            Case "Tenant/Member Alternatives"

                dv = Me.TenantAlternatesDataGridView
        End Select


        If Len(Trim(Me.txtaddress.Text)) > 0 Then
            Me.lstBCC.Items.Add(Trim(Me.txtaddress.Text))
        Else
            For Each r As DataGridViewRow In dv.SelectedRows
                Me.lstBCC.Items.Add(r.Cells(1).Value)
            Next
        End If
        dv = Nothing
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1, Button2 and Button3 all just show the panel; which list is filled depends on
        ' whether Button5, Button6 or Button7 is then clicked.
        Me.Panel1.Visible = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Panel1.Visible = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Panel1.Visible = True
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        With OpenFileDialog1
            .CheckFileExists = True
            .SupportMultiDottedExtensions = False


            ' Only one file can be picked at a time; attaching several files takes repeated
            ' clicks.
            .Multiselect = False

            .Title = "Attach File"
            .AddExtension = True
            .Filter = "All Files (*.*)|*.*"
            ' FileName is cleared before the dialog opens. If the dialog is cancelled it stays
            ' empty and no attachment is added.
            .FileName = ""
            .ShowDialog()
            If .FileName = "" Then
            Else
                Me.ListView1.Items.Add(.FileName)
                ' The attachment pane is shown when a file is added, so it appears with the first
                ' attachment.
                If Me.SplitContainer1.Panel2Collapsed = True Then
                    Me.SplitContainer1.Panel2Collapsed = False
                End If
            End If
        End With
    End Sub

    Private Sub SplitContainer2_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Panel1.Paint

    End Sub
End Class
