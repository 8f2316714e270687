''' <summary>
''' Wraps a masked text box that holds a postal code; the Zip property reads and writes the box's
''' text. On load it chooses a Canadian or US mask and label from the Canada column of the main
''' form's current default record. BindingField names the data column and must be set before
''' Binding, which clears the box's bindings and binds its Text to that column.
''' </summary>
Public Class UsrZip
    Public Property Zip() As String
        Get
            Return Me.MaskedTextBox1.Text

        End Get
        Set(ByVal Value As String)
            Me.MaskedTextBox1.Text = Value

        End Set
    End Property
    ''' <summary>
    ''' This column is bound if BindingField is not assigned before Binding.
    ''' </summary>
    Dim BF As String = "Zip_code"
    Public WriteOnly Property BindingField() As String
        Set(ByVal value As String)
            BF = value
        End Set
    End Property
    Public WriteOnly Property Enabled() As Boolean
        Set(ByVal value As Boolean)
            Me.MaskedTextBox1.Enabled = value

        End Set
    End Property
    Public WriteOnly Property Binding() As BindingSource
        Set(ByVal value As BindingSource)
            Me.MaskedTextBox1.DataBindings.Clear()
            ' BF is read at this moment, so changing BindingField afterwards does not rebind.
            Dim x As New Binding("text", value, BF)
            MaskedTextBox1.DataBindings.Add(x)
        End Set
    End Property


    Private Sub UsrZip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Canada As Boolean = False
        ' The text a binding has already put in is kept: Mono's MaskedTextBox drops it when the mask is set.
        Dim z As String = Me.MaskedTextBox1.Text
        ' With no current record, or a DBNull Canada value, Canada stays False and the US format
        ' is used.
        If frmMain.dbDefaultBindingSource.Current IsNot Nothing Then

            If Not IsDBNull(frmMain.dbDefaultBindingSource.Current("Canada")) Then
                Canada = frmMain.dbDefaultBindingSource.Current("Canada")
            End If
        End If
        If Canada = True Then
            Me.Label.Text = "Postal Code:"
            ' The ">" turns the letters to upper case, L requires a letter and 0 requires a digit;
            ' typing k1a0b1 shows K1A 0B1.
            Me.MaskedTextBox1.Mask = ">L0L 0L0"
        Else
            Me.Label.Text = "ZIP Code:"
            ' 0 requires a digit and 9 accepts an optional one, so five digits alone fill the mask
            ' without the four-digit suffix.
            Me.MaskedTextBox1.Mask = "00000-9999"
        End If
        Me.MaskedTextBox1.Text = z


    End Sub


    Private Sub UsrZip_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Any resize snaps the control back to 135 by 20.
        Me.Height = 20
        Me.Width = 135
    End Sub

    Private Sub MaskedTextBox1_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles MaskedTextBox1.MaskInputRejected

    End Sub

    Private Sub MaskedTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox1.TextChanged

    End Sub

    Private Sub Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label.Click

    End Sub
End Class
