' Partial Windows form holding a date range (two month calendars, two labels, start and end dates)
' plus an ID array, with designer-built controls created by the constructor.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmVendor
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private aryGenIDs() As modGeneral.IDStruct

    Dim date1 As New ToolStripMonthCalendar
    Dim date2 As New ToolStripMonthCalendar
    Dim bIsNew As Boolean = False

    Private LL1 As New System.Windows.Forms.ToolStripLabel
    Private LL2 As New System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' Both dates start at the current time when the form object is created.
    ''' </summary>
    Private sdate As System.DateTime = Now
    Private edate As System.DateTime = Now

    ''' <summary>
    ''' InitializeComponent builds the designer controls, so it must run before they are used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
