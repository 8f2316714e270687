' Declares the move-out form's controls and releases the form's designer component container on
' disposal, and also holds private state fields (a flag and two Guid identifiers) for the rest of
' the partial class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMoveOut
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only the designer container is released here, and only when disposing is True; on a
        ' finalizer call (False) managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base disposal runs in every case, after the container is released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets methods elsewhere in the class attach to their events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents Check_AmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ckPost2 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents txtProperty As System.Windows.Forms.TextBox
    Friend WithEvents txtUnitNbr As System.Windows.Forms.TextBox
    Friend WithEvents Tenant_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents UsrAcct5 As BRIDEVIK.usrAcct
    Friend WithEvents SyraLioHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox

    Private initing As Boolean
    'group id
    Private CheckID As Guid
    'rid (not I_id which conflicts with g)
    Private gRID As Guid
End Class
