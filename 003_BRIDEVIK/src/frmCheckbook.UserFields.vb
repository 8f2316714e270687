' Handles several panels of the checkbook form: user-defined fields, C.A.M. rows in the
' other-accounts table, the check and MICR layout, the new-checkbook options and the
' miscellaneous-accounts panel. Both save buttons follow the same order: commit the binding-source
' edit, write the dataset table through its table adapter, refill it, call an add or update helper
' keyed on a value captured before the refill, refill again and hide the panel. The form-level
' flags bEditUser and bEditCam choose between adding and updating, and the save handlers reset
' them to False, so whatever opens a panel for editing must set the flag first. Many check-layout
' handlers only call UpdateCheck, and those without a Handles clause run only if they are wired up
' elsewhere.
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions


''' <summary>
''' Summary for frmCheckbook
''' </summary>
Partial Public Class frmCheckbook
    Inherits System.Windows.Forms.Form

#Region "User Defined Field Dialogs"


    ''' <summary>
    ''' Saves the user-field panel. pnum is read before Update and Fill because Fill reloads the
    ''' rows, so Current afterwards may not be the row that was edited.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim pnum As Integer
        Dim Strtable As String
        pnum = UserFieldsBindingSource.Current("FieldNum")

        ' The combo text is written into the current row before EndEdit, so the chosen format is
        ' part of the row that Update sends to the database.
        UserFieldsBindingSource.Current("User_Format") = User_FormatComboBox.Text
        UserFieldsBindingSource.EndEdit()

        UserFieldsTableAdapter.Update(Me._2008dataDataSet.UserFields)


        ' The refill brings in the values the database now holds before the helper works from
        ' them.
        UserFieldsTableAdapter.Fill(Me._2008dataDataSet.UserFields)
        ' List-change events and layout are suspended while the helper runs, then turned back on,
        ' and the table is filled a second time so the bound controls show whatever the helper
        ' changed.
        UserFieldsBindingSource.RaiseListChangedEvents = False
        Me.SuspendLayout()
        Me.Cursor = Cursors.WaitCursor
        Strtable = GetTable()
        ' bEditUser picks the branch. The edit path also gets the current UserFields row, and it
        ' is read after the refill.
        If bEditUser Then
            EditUserFields(CheckBookBindingSource.Current("ID"), UserFieldsBindingSource.Current, Strtable, pnum)


        Else
            AddUserFields(CheckBookBindingSource.Current("ID"), Strtable, pnum)
        End If

        Me.ResumeLayout()
        UserFieldsBindingSource.RaiseListChangedEvents = True
        UserFieldsTableAdapter.Fill(Me._2008dataDataSet.UserFields)
        Me.Cursor = Cursors.Default
        pnlCustom.Visible = False
        ' Clearing the old-value strings and the flag puts the panel back in add mode for the next
        ' time it opens, unless the caller sets bEditUser again.
        strOldName = ""
        strOldDescription = ""
        strOldFormat = ""
        bEditUser = False
    End Sub

    Private Sub User_LengthTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub User_LengthLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The Select sorts formats into text and non-text, but only the last statement changes the UI.
    ''' </summary>
    Private Sub User_FormatComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles User_FormatComboBox.SelectedIndexChanged
        Dim shold As Boolean = True
        ' change Format
        Select Case User_FormatComboBox.Text
            Case "Text"

            Case "Currency", "Number"
                shold = False
            Case "Date", "Time"
                shold = False
            Case "Yes/No"
                shold = False
        End Select

        ' The save button is enabled only while an item is selected. SelectedIndex is -1 when the
        ' combo has no selection, which keeps the button disabled.
        Button17.Enabled = User_FormatComboBox.SelectedIndex > -1
    End Sub

    Private Sub User_TitleLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub pnlCustom_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlCustom.Paint

    End Sub

#End Region


    Private Sub ToolStripComboBox2_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.EnabledChanged

    End Sub


    Private Sub PanelCaption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelCaption.Click

    End Sub

    Private Sub ToolStripComboBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox3.Click


    End Sub

    Private Sub BindingNavigatorAddNewItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

#Region "    Cams"

    Private Sub OtherAcctsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub


    ''' <summary>
    ''' Starts a new C.A.M. row. It points both account pickers at the current checkbook with an
    ''' empty property, gives the row the next MasterID, fills the key and default columns, and
    ''' shows pnlCAM with the save button disabled.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem2.Click

        ' add cam - default field values
        UsrAcct2.Type = usrAcct.uType.Operating
        UsrAcct2.GroupID = CheckBookBindingSource.Current("ID")
        UsrAcct2.PropertyID = System.Guid.Empty

        UsrAcct3.Type = usrAcct.uType.All
        UsrAcct3.GroupID = CheckBookBindingSource.Current("ID")
        UsrAcct3.PropertyID = System.Guid.Empty

        'get new masterid for OtherAcct
        Dim newID As Integer = 0
        Dim row1 As DataRowView
        ' Looks for the highest MasterID among the rows the binding source exposes. For example,
        ' with MasterIDs 3, 7 and 5, newID ends at 7 and becomes 8. With no rows it stays 0 and
        ' becomes 1.
        For Each row1 In OtherAcctsBindingSource
            If row1("MasterID") > newID Then
                newID = row1("MasterID")
            End If
        Next

        newID += 1

        ' AddNew returns the pending DataRowView. Setting Position to it makes it Current, so the
        ' panel's bound controls edit this row.
        row1 = OtherAcctsBindingSource.AddNew()
        OtherAcctsBindingSource.Position = OtherAcctsBindingSource.IndexOf(row1)
        ' Only the prepaid picker gets a looked-up default account. The operating picker keeps
        ' whatever account it already holds, and that account is copied below.
        UsrAcct3.Account = GetDefaultAccount(CheckBookBindingSource.Current("ID"), AcctType.PrePaid)
        ' Each C.A.M. row gets a fresh Guid key. The unit and tenant columns get Guid.Empty rather
        ' than DBNull.
        row1("ID") = Guid.NewGuid()
        row1("group_ID") = CheckBookBindingSource.Current("ID")
        row1("property_ID") = CheckBookBindingSource.Current("ID")
        row1("Unit_id") = Guid.Empty
        row1("Tenant_id") = Guid.Empty
        row1("CAM") = True
        row1("MasterID") = newID
        ' The stored format and the combo text are both set to "Fixed Amount", so the combo shows
        ' the row's starting method.
        row1("CAM_FORMAT") = "Fixed Amount"
        row1("Account") = UsrAcct2.Account
        row1("prepaidaccount") = UsrAcct3.Account
        Button21.Enabled = False
        ComboBox10.Text = "Fixed Amount"
        lblCaption1.Text = "C.A.M. Field"
        pnlCAM.Visible = True
    End Sub

    ''' <summary>
    ''' Saves the C.A.M. panel. sID is captured before Update and Fill, because after the refill
    ''' Current is no longer tied to the edited row.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Dim sID As Guid = OtherAcctsBindingSource.Current("ID")

        OtherAcctsBindingSource.EndEdit()
        OtherAcctsTableAdapter.Update(Me._2008dataDataSet.OtherAccts)

        OtherAcctsTableAdapter.Fill(Me._2008dataDataSet.OtherAccts)

        ' bEditCam is False when the panel was opened through the add button, so the add helper
        ' runs for the row that was just written.
        If bEditCam = False Then
            AddCAMFields(sID)
        Else
            UpdateCAMFields(sID)
        End If
        OtherAcctsBindingSource.EndEdit()
        OtherAcctsTableAdapter.Fill(Me._2008dataDataSet.OtherAccts)
        ' ResetBindings(False) makes the bound controls read the values again without treating it
        ' as a schema change.
        OtherAcctsBindingSource.ResetBindings(False)

        bEditCam = False
        pnlCAM.Visible = False
    End Sub


#End Region

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' CancelEdit throws away the pending edits on the current item. If that item came from
        ' AddNew and was never committed, the new row is removed as well.
        OtherAcctsBindingSource.CancelEdit()
        pnlCAM.Visible = False

    End Sub

    Private Sub ComboBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.Click


    End Sub




    ''' <summary>
    ''' Only the listed method names are matched. "Custom Formula" sets a local flag and the method
    ''' then ends, and any other text falls through without effect.
    ''' </summary>
    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
        Dim bShowCustForm As Boolean = False
        ' user chose CAM Method - open custom UI if need be
        Select Case ComboBox10.Text

            Case "Fixed Format", "Percentage", "Per Square Foot"
                Exit Sub

            Case "Custom Formula"
                bShowCustForm = True

        End Select

    End Sub

    Private Sub Fiscal_Yr_Start_MoComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fiscal_Yr_Start_MoComboBox.SelectedIndexChanged


        ' SelectedIndex is zero-based while the stored month is one-based, so index 0 is saved as
        ' 1 and index 11 as 12. ChangeFY runs after the row already holds the new month.
        CheckBookBindingSource.Current("Fiscal_Yr_Start_Mo") = Fiscal_Yr_Start_MoComboBox.SelectedIndex + 1
        ChangeFY()
    End Sub

    Private Sub UsrMICR1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub GroupBox10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sData As String
        ' Builds a help message with vbTab indents and blank lines between the three number types,
        ' then shows it in an OK-only message box.
        sData = "ABA Bank Number, Routing/Transit and On Us/Account numbers are found on your checks, statements and deposit slips." & vbCrLf & vbCrLf
        sData &= vbTab & "-ABA Bank Number: The ABA number generally appears in the upper right part of a check near the date." & vbCrLf _
                & vbTab & vbTab & "It looks like a fraction, with a numerator and a denominator." & vbCrLf _
                & vbTab & vbTab & "This number is not needed for most MICR printing; consult your bank for details." & vbCrLf & vbCrLf
        sData &= vbTab & "-Routing/Transit Number: A nine-digit number at the bottom of the check, usually surrounded by a 'bar and colon' symbol like '|:' ." & vbCrLf _
                & vbTab & vbTab & "It will also be shown in small print near the top of the check as part of the ABA number." & vbCrLf & vbCrLf

        sData &= vbTab & "-On Us/Account Number: This is the account the bank uses to identify your account." & vbCrLf _
                & vbTab & vbTab & "Credit unions may add additional characters to identify the account type." & vbCrLf & vbCrLf

        MsgBox(sData, MsgBoxStyle.OkOnly, "Information about Banking Numbers")
    End Sub

    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    Private Sub cmbtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub NumericUpDown9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtTitle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    Private Sub txtadd1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    Private Sub txtadd2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    Private Sub txtMisc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtBankname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    Private Sub txtBankadd1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    Private Sub txtBankAdd2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    Private Sub Bank_ABA_NumberTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    Private Sub Transit_NumberTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        UpdateCheck()
    End Sub

    Private Sub On_Us_NumberTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    Private Sub NumericUpDown6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub udSkew_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub


    Private Sub cmbFont_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    Private Sub udFont_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    ''' <summary>
    ''' Copies the current MICR row into the check-setup controls, using defaults wherever a column
    ''' is DBNull. It returns at once when the list has no current item.
    ''' </summary>
    Private Sub FKCheckBookMICRBindingSource_CurrentItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FKCheckBookMICRBindingSource.CurrentItemChanged
        If FKCheckBookMICRBindingSource.Current Is Nothing Then Exit Sub
        ' A row with no stored check-number position is given starting choices, but only when the
        ' serial record has MICR enabled. The font is set only if fonts are listed.
        If IsDBNull(FKCheckBookMICRBindingSource.Current("Place_Check_Number")) And gSerialrecord.MICR Then
            cmbPos.SelectedIndex = 1 'Bottom
            cmbNum.SelectedIndex = 0 'first check number
            If cmbFont.Items.Count > 0 Then cmbFont.SelectedIndex = 0
        End If

        ' The position combo is set again here whether or not the defaults above ran. Index 1 is
        ' used when the column is DBNull.
        If Not IsDBNull(FKCheckBookMICRBindingSource.Current("Place_Check_Number")) Then
            cmbPos.SelectedIndex = FKCheckBookMICRBindingSource.Current("Place_Check_Number")
        Else
            cmbPos.SelectedIndex = 1 'Bottom
        End If


        ' With no stored account, the label shows the checkbook's default cash account from
        ' GetDefaultAccount.
        If (Not IsDBNull(FKCheckBookMICRBindingSource.Current("Account"))) Then
            lblCash.Text = FKCheckBookMICRBindingSource.Current("Account").ToString
        Else
            lblCash.Text = GetDefaultAccount(CheckBookBindingSource.Current("ID"), AcctType.Cash).ToString
        End If

        ' An empty font list means no MICR font was found. The warning is shown only when the
        ' serial record has MICR enabled.
        If cmbFont.Items.Count > 0 Then


            ' set MICR font
            If (Not IsDBNull(FKCheckBookMICRBindingSource.Current("MICR_FONT"))) Then
                ' An empty stored font name selects the first font. Otherwise, setting Text
                ' selects the list item with that name.
                If (FKCheckBookMICRBindingSource.Current("MICR_FONT") = "") Then
                    cmbFont.SelectedIndex = 0
                Else
                    cmbFont.Text = FKCheckBookMICRBindingSource.Current("MICR_FONT")
                End If
            Else
                cmbFont.SelectedIndex = 0
            End If

        Else
            If gSerialrecord.MICR Then
                lblCheckInfo.Text = "MICR Fonts have not been installed on this PC."
                lblCheckInfo.Visible = True
            End If
        End If

        'handle check style

        If Not IsDBNull(FKCheckBookMICRBindingSource.Current("Check_Style")) Then
            ' GetCheckStyle turns the stored style into the display text. The stored value is the
            ' combo index written by cmbtype_SelectedIndexChanged_1.
            cmbCheckStyle.Text = GetCheckStyle(FKCheckBookMICRBindingSource.Current("Check_Style"))

        Else
            cmbCheckStyle.SelectedIndex = 0
        End If



        'handle leading zero fill
        If IsDBNull(FKCheckBookMICRBindingSource.Current("ZeroFill")) Then
            cmbNum.SelectedIndex = 0
        ElseIf FKCheckBookMICRBindingSource.Current("ZeroFill") Then
            cmbNum.SelectedIndex = 0
        Else
            cmbNum.SelectedIndex = 1
        End If

        'handle taxpayer number
        If IsDBNull(FKCheckBookMICRBindingSource.Current("TINcd")) Then
            ' DBNull is replaced by False in the row itself, so the boolean test that follows
            ' never sees DBNull.
            FKCheckBookMICRBindingSource.Current("TINcd") = False
        End If
        ' A True TINcd selects index 1 and False selects index 0.
        If FKCheckBookMICRBindingSource.Current("TINcd") Then
            cmbTinType.SelectedIndex = 1
        Else
            cmbTinType.SelectedIndex = 0
        End If

        ' The check display is redrawn only after every combo above has been set from the row.
        ChangeCheckDisplay()
    End Sub

    Private Sub TabControl1_PaddingChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.PaddingChanged

    End Sub

    Private Sub cmbNum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub NumericUpDown6_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub cmbFont_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub udFont_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub On_Us_NumberTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub Transit_NumberTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    Private Sub Bank_ABA_NumberTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    Private Sub NumericUpDown9_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UpdateCheck()
    End Sub

    Private Sub CheckBox1_CheckedChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtname_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtTitle_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtadd1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtadd2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtMisc_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtBankname_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtBankadd1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtBankAdd2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateCheck()
    End Sub

    Private Sub txtWeb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcontact_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbca2.CheckedChanged
        ChangeDef()
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbca3.CheckedChanged
        ChangeDef()
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbca4.CheckedChanged
        ChangeDef()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCA1.CheckedChanged
        ChangeDef()
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbca5.CheckedChanged
        ChangeDef()
    End Sub
    ''' <summary>
    ''' Maps the five radio buttons to DefChoice 1 to 5 and shows only the inputs that choice needs.
    ''' If none is checked, DefChoice keeps its previous value. Each handler above calls this, and
    ''' CheckedChanged fires for both the button turned off and the one turned on, so one switch
    ''' runs it twice.
    ''' </summary>
    Public Sub ChangeDef()
        ' The create button is disabled first, and EnableCreateNew then decides whether it may be
        ' enabled again.
        btnNewCheckbook.Enabled = False
        If rbCA1.Checked Then
            DefChoice = 1
        ElseIf rbca2.Checked Then
            DefChoice = 2
        ElseIf rbca3.Checked Then
            DefChoice = 3
        ElseIf rbca4.Checked Then
            DefChoice = 4
        ElseIf rbca5.Checked Then
            DefChoice = 5
        End If
        cmbDefCK.Visible = DefChoice = 2
        txtCKPath.Visible = DefChoice = 3
        ' Choice 3 shows the path box, its second combo and the browse button together.
        cmbDefOtherck.Visible = txtCKPath.Visible
        btnCKBrowse.Visible = txtCKPath.Visible


        btnBrowseNew.Visible = DefChoice = 4
        txtPath.Visible = DefChoice = 4


        EnableCreateNew()

    End Sub
    ''' <summary>
    ''' Options 1 and 5 need no input. Option 2 needs a non-blank cmbDefCK. Option 3 needs both a
    ''' path and a cmbDefOtherck choice, so with a path typed and the combo blank the button stays
    ''' disabled. Option 4 needs a path. Whitespace-only text counts as blank because of Trim.
    ''' </summary>
    Public Sub EnableCreateNew()
        Dim en As Boolean = False
        If rbCA1.Checked = True Then
            en = True
        ElseIf rbca2.Checked = True And cmbDefCK.Text.Trim.Length > 0 Then
            en = True
        ElseIf rbca3.Checked = True And txtCKPath.Text.Trim.Length > 0 And cmbDefOtherck.Text.Trim.Length > 0 Then
            en = True
        ElseIf rbca4.Checked = True And txtPath.Text.Trim.Length > 0 Then
            en = True
        ElseIf rbca5.Checked = True Then
            en = True
        End If
        btnNewCheckbook.Enabled = en
    End Sub

    Private Sub cmbMICRAcct_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If FKCheckBookMICRBindingSource.Current Is Nothing Then Exit Sub
        Dim num As Integer
        num = CheckBookBindingSource.Current("Num_Digits")

    End Sub

    ''' <summary>
    ''' The display is refreshed first, then the combo index is stored as the row's Check_style,
    ''' which is the form the load handler passes to GetCheckStyle.
    ''' </summary>
    Private Sub cmbtype_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ChangeCheckDisplay()
        FKCheckBookMICRBindingSource.Current("Check_style") = cmbCheckStyle.SelectedIndex

    End Sub

    Private Sub FKCheckBookMICRBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles FKCheckBookMICRBindingSource.ListChanged

    End Sub

    Private Sub Label47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FKCheckBookChecksBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FKCheckBookChecksBindingSource.CurrentChanged

    End Sub

    Private Sub GroupBox16_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Next_WO_NbrTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Next_WO_NbrLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Next_Journal_NbrTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Next_Journal_NbrLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        SetMiscFields()
    End Sub

    ''' <summary>
    ''' Opens the panel for adding a miscellaneous account of the kind selected in ComboBox3.
    ''' UsrAcct2 is always set to income accounts, while UsrAcct1's type and the explanation depend
    ''' on the category.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' setup page for bank, income, expense
        Dim sData As String
        UsrAcct1.GroupID = CheckBookBindingSource.Current("ID")
        UsrAcct1.PropertyID = System.Guid.Empty

        UsrAcct2.Type = usrAcct.uType.Income
        UsrAcct2.GroupID = CheckBookBindingSource.Current("ID")
        UsrAcct2.PropertyID = System.Guid.Empty

        ' If the text matches none of the three categories, UsrAcct1 keeps its previous type and
        ' sData stays Nothing, so the info label shows no text.
        Select Case ComboBox3.Text
            Case "Management Accounts"
                UsrAcct1.Type = usrAcct.uType.Income
                sData = "This account will be excluded when BRIDEVIK calculates management fees."

            Case "Operating Statement Accounts"
                UsrAcct1.Type = usrAcct.uType.All
                sData = "This account will be listed on the bottom of the Operating Statements."

            Case "Balance Sheet Accounts"
                UsrAcct1.Type = usrAcct.uType.LiabilityCapital
                sData = "This account will be reset to zero at the beginning of each fiscal year."
        End Select
        lblinfo1.Text = sData
        ' The caption is built from the category text, for example "Add Balance Sheet Accounts".
        lblCaption.Text = "Add " & ComboBox3.Text
        pnlOther.Visible = True
    End Sub
End Class
