Imports Microsoft.Office.Interop
Imports System.Windows.Forms 'for the datagridview control
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPost
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is False when the call comes from the finalizer. Other managed
        ' objects must not be touched then. Components is Nothing if no component that needs the
        ' container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether or not the container was disposed, so the base form still frees its
        ' window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Dim at class level makes this Private to the form but visible in every part of the partial
    ''' class. It stays Nothing until code assigns it.
    ''' </summary>
    Dim NewType As String

End Class
