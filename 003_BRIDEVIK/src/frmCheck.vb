' Declares part of a Windows Forms form: its designer-generated components, which include
' printing, a date picker, a combo box, grid columns, PowerPacks shapes and a table adapter with
' its binding source. It also declares the form-level variables that the form's methods share.
Option Explicit On
Option Strict On
Imports System.Data.SqlClient
Imports System.Data.SqlClient.SqlException
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ICSharpCode.SharpZipLib.Zip

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCheck
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods handle these components' events through Handles clauses.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Due_DateLabel As System.Windows.Forms.Label
    Friend WithEvents cmbPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sel1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Group_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Property_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Declared as a Panel, not a PowerPacks RectangleShape.
    ''' </summary>
    Friend WithEvents RectangleShape1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' PowerPacks shapes only draw when hosted in a ShapeContainer.
    ''' </summary>
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Due_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents InvoiceItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceItemsTableAdapter As BRIDEVIK._2008dataDataSetTableAdapters.InvoiceItemsTableAdapter

#Region "Declarations"
    ''' <summary>
    ''' Dim at class level makes these fields Private.
    ''' </summary>
    Dim CheckGUID As Guid
    Dim Pos As Integer
    Dim currentitem As Integer
    Dim VendorID As System.Guid

    ''' <summary>
    ''' Until assigned, this string is Nothing and the Booleans below are False.
    ''' </summary>
    Dim NextCheck As String
    Dim Group As Guid
    Dim IsNew As Boolean
    ''' <summary>
    ''' Public, so code outside the form can read or set it.
    ''' </summary>
    Public Initing As Boolean
    Dim bSetNew As Boolean
    Dim NewType As String
#End Region

End Class
