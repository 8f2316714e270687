' Designer-managed half of the import form: the constructor calls InitializeComponent, the Dispose
' override releases the designer's component container before the base Form, and the class holds
' the control references and per-form state fields.
#Region "Imports"
Imports Microsoft.VisualBasic.Compatibility.DB
Imports System.Windows.Forms
Imports Microsoft.office.interop.Outlook
#End Region
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmImport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setup added here must come after InitializeComponent, so it runs on a form whose designer
    ''' code has already run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only explicit disposal (disposing True) touches managed components, and components is
        ' checked because it can be Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called in both branches so the Form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields, so assigning a new instance moves the
    ''' handlers to it.
    ''' </summary>
    Friend WithEvents UsrAcct1 As usrAcct
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTemplateHeader As System.Windows.Forms.Label
    Friend WithEvents btnOkTemplate As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents lblBridevikDatabase As System.Windows.Forms.Label
    Friend WithEvents pnlErrors As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents lblErrorInfo As System.Windows.Forms.Label
    Friend WithEvents lstError As System.Windows.Forms.ListBox
    Friend WithEvents btnErrors As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lstChanges As System.Windows.Forms.ListBox
    Friend WithEvents lstNew As System.Windows.Forms.ListBox
    Friend WithEvents txtBRIDEVIKImport As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnPrintErrors As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox

#Region "Global Variables"

    ''' <summary>
    ''' These start as empty strings or False, while strImportName, ImportPathBase and aryFields
    ''' start as Nothing, and IncomeAccount and currentitem start at 0.
    ''' </summary>
    Private StrNewFile As String = ""
    Private FN As String = ""
    Dim bImport As Boolean = False
    Dim aryFields() As String
    Dim IncomeAccount As Long
    Dim strImportName As String
    Dim ImportPathBase As String
    Dim ImportEx As String = ""
    Dim currentitem As Integer

#End Region

End Class
