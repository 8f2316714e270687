''' <summary>
''' A user control that shows one picture and lets the user open, enlarge, print, run, delete, copy,
''' paste, save and resize it through a toolbar and a context menu. Whether an image is present
''' decides which commands are enabled, and SetControls and enablecontext recompute that state after
''' each change (load, invalidation, open, delete, load completion). FileName holds the path of the
''' picture, set by the open dialog and again when the box finishes loading, and FilePath exposes it
''' to the host. Printing goes through docToPrint, whose PrintPage handler draws the current image.
''' CopiedImage is shared by every instance, so a picture copied in one bar can be pasted into
''' another.
''' </summary>
Public Class usrPicBar

    ''' <summary>
    ''' Every command except Open needs an image to act on, so they share one flag; Open stays
    ''' enabled so an empty bar can still be filled.
    ''' </summary>
    Private Sub SetControls()
        Dim bEn As Boolean = False
        If Not Me.PictureBox1.Image Is Nothing Then
            bEn = True
        End If
        With Me
            btnEnlarge.Enabled = bEn
            btnOpen.Enabled = True
            btnPrint.Enabled = bEn
            btnRun.Enabled = bEn
            btnDelete.Enabled = bEn
        End With
        enablecontext()
    End Sub

    ''' <summary>
    ''' Gives callers the control's picture box itself, so an image set through it is seen by every
    ''' command here.
    ''' </summary>
    Public Property picbox() As System.Windows.Forms.PictureBox
        Get
            Return PictureBox1
        End Get
        Set(ByVal value As System.Windows.Forms.PictureBox)
            PictureBox1 = value
        End Set
    End Property
    ''' <summary>
    ''' Raised after the open dialog closes, whether the user chose a file or cancelled.
    ''' </summary>
    Public Event FileNameChanged()

    Private WithEvents docToPrint As New Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Path used by Run; a paste changes the picture but not this path, and Delete leaves it as it
    ''' was.
    ''' </summary>
    Dim FileName As String
    Public Property FilePath() As String
        Get
            Return FileName
        End Get
        Set(ByVal value As String)
            FileName = value
        End Set
    End Property

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        With OpenFileDialog1
            .Filter = "Picture files|*.JPG;*.BMP;*.GIF"
            .CheckFileExists = True
            .CheckPathExists = True
            .Title = "Find Picture Files"
            Dim result As DialogResult = .ShowDialog()
            ' Only an accepted dialog with a non-empty name replaces the path and the picture; a
            ' cancel keeps both.
            If result = DialogResult.OK AndAlso .FileName > "" Then
                FileName = .FileName
                Me.PictureBox1.ImageLocation = .FileName
            End If
        End With
        RaiseEvent FileNameChanged()
        Me.SetControls()
    End Sub


    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click
        ' Runs the path last recorded in FileName, not necessarily the picture now shown, since a
        ' pasted image has no path of its own.
        RunExecute(FileName, "")
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim printdlg As New Windows.Forms.PrintDialog
        With printdlg
            .AllowSomePages = True
            .ShowHelp = True

            ' Tying the dialog to docToPrint makes the printer and pages chosen in it apply to the
            ' Print call, which raises PrintPage once.
            .Document = docToPrint
            Dim result As DialogResult = .ShowDialog()
            If result = DialogResult.OK Then
                docToPrint.Print()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Prints the picture on one page, as large as the margins allow, keeping its shape.
    ''' </summary>
    Private Sub docToPrint_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles docToPrint.PrintPage
        Dim pic As Image = Me.PictureBox1.Image
        ' The smaller ratio keeps the whole picture inside the margins: for margins 650 by 900 and
        ' a 1300 by 900 picture, the ratios are 0.5 and 1.0, so it prints at 650 by 450 from the
        ' top-left margin corner.
        Dim scale As Single = Math.Min(e.MarginBounds.Width / pic.Width, e.MarginBounds.Height / pic.Height)
        e.Graphics.DrawImage(pic, e.MarginBounds.Left, e.MarginBounds.Top, pic.Width * scale, pic.Height * scale)
    End Sub

    ''' <summary>
    ''' Opens the picture in a new child window of the main form, sized from the image and with
    ''' layout None so it shows at full size, unscaled. It needs an image: both callers only reach
    ''' it when one is present.
    ''' </summary>
    Sub DisplayPic()
        Dim frmPic As New frmGenericDisplay
        With frmPic
            .Text = "Display Picture"
            .Icon = Me.ParentForm.Icon
            .MdiParent = My.Forms.frmMain
            .BackgroundImage = Me.PictureBox1.Image
            .BackgroundImageLayout = ImageLayout.None
            .Width = .BackgroundImage.Width
            .Height = .BackgroundImage.Height + 34
            .StartPosition = FormStartPosition.CenterScreen
            .Visible = True
            .Show()
        End With
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnlarge.Click
        DisplayPic()

    End Sub

    Private Sub usrPicBar_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter

    End Sub
    ''' <summary>
    ''' Save and Copy follow whether an image is shown, Paste whether the clipboard reports a
    ''' bitmap. Any exception, such as a clipboard that can't be read, is swallowed and leaves the
    ''' items as they were.
    ''' </summary>
    Sub enablecontext()
        Try
            Me.SaveImageToolStripMenuItem.Enabled = Not IsNothing(Me.PictureBox1.Image)
            Me.CopyToolStripMenuItem.Enabled = Me.SaveImageToolStripMenuItem.Enabled
            Me.PasteToolStripMenuItem.Enabled = Clipboard.ContainsData(DataFormats.Bitmap)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub usrPicBar_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

    End Sub

    Private Sub usrPicBar_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout

    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub PictureBox1_BackgroundImageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.BackgroundImageChanged

    End Sub

    Private Sub PictureBox1_BindingContextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.BindingContextChanged

    End Sub

    Private Sub PictureBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        If Me.PictureBox1.Image IsNot Nothing Then
            DisplayPic()
        End If

    End Sub

    Private Sub usrPicBar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.SetControls()

    End Sub


    Private Sub PictureBox1_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles PictureBox1.Invalidated
        ' Any repaint request on the box, including one after a paste or an image set through
        ' picbox, brings the buttons back in line with the image.
        SetControls()
    End Sub


    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Both the image and its location are cleared so nothing is reloaded.
        Me.PictureBox1.Image = Nothing
        Me.PictureBox1.ImageLocation = ""
        SetControls()
    End Sub

    Private Sub PictureBox1_LoadCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles PictureBox1.LoadCompleted
        ' Keeps the path in step with the location the box actually loaded.
        Me.FileName = Me.PictureBox1.ImageLocation
        SetControls()
    End Sub


    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        enablecontext()

    End Sub

#Region "sizemode"

    Private Sub StretchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StretchToolStripMenuItem.Click
        setSizemode("Stretch")
    End Sub

    ''' <summary>
    ''' Keeps exactly one of the three menu items checked to match the box's mode; a string other
    ''' than the three names changes nothing.
    ''' </summary>
    Private Sub setSizemode(ByVal Mode As String)
        Select Case Mode
            Case "Stretch"
                Me.PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
                Me.StretchToolStripMenuItem.Checked = True
                Me.NormalToolStripMenuItem.Checked = False
                Me.ZoomToolStripMenuItem.Checked = False
            Case "Normal"
                Me.PictureBox1.SizeMode = PictureBoxSizeMode.Normal
                Me.StretchToolStripMenuItem.Checked = False
                Me.NormalToolStripMenuItem.Checked = True
                Me.ZoomToolStripMenuItem.Checked = False
            Case "Zoom"
                Me.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
                Me.StretchToolStripMenuItem.Checked = False
                Me.NormalToolStripMenuItem.Checked = False
                Me.ZoomToolStripMenuItem.Checked = True
        End Select

    End Sub
    Private Sub ZoomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomToolStripMenuItem.Click
        setSizemode("Zoom")
    End Sub

    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        setSizemode("Normal")
    End Sub

#End Region

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        ' The image is also kept in CopiedImage for Paste to fall back on.
        Clipboard.Clear()
        Clipboard.SetData(DataFormats.Bitmap, Me.PictureBox1.Image)
        CopiedImage = Me.PictureBox1.Image
    End Sub

    ' Mono's clipboard tells that it holds the bitmap copied but gives none back: Paste takes the
    ' picture last copied here instead.
    Private Shared CopiedImage As Image

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        If Clipboard.ContainsData(DataFormats.Bitmap) Then
            ' The clipboard's bitmap is used unless GetData gives Nothing, in which case the last
            ' image copied in this process is used; if none was, the box is cleared.
            Me.PictureBox1.Image = If(Clipboard.GetData(DataFormats.Bitmap), CopiedImage)

        End If
    End Sub

    Private Sub ContextMenuStrip1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.GotFocus
        enablecontext()

    End Sub

    Private Sub SaveImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveImageToolStripMenuItem.Click
        SavePic()
    End Sub

    Sub SavePic()
        With SaveFileDialog1
            ' Starts in a Data folder under the path GetParentPath returns for the application's
            ' folder.
            .InitialDirectory = IO.Path.Combine(GetParentPath(My.Application.Info.DirectoryPath), "Data")
            .Title = "Save Image"
            .Filter = "JPEG (*.jpg)|*.jpg|Bitmap (*.bmp)|*.bmp"
            .SupportMultiDottedExtensions = False
            .OverwritePrompt = True
            ' A name typed without an extension gets the one of the chosen filter, so the format
            ' test below sees .jpg or .bmp.
            .AddExtension = True
            Dim result As DialogResult = .ShowDialog()
            Dim savePath As String = .FileName
            ' A cancelled dialog keeps the name last saved to, so only OK saves. The picture is
            ' written in the format its name gives (a .bmp as a bitmap, else as a JPEG), whatever
            ' format it was loaded or pasted in.
            If result = DialogResult.OK AndAlso savePath > "" Then
                PictureBox1.Image.Save(savePath, If(IO.Path.GetExtension(savePath).ToLower = ".bmp", Imaging.ImageFormat.Bmp, Imaging.ImageFormat.Jpeg))

            End If
        End With
    End Sub

    Private Sub PictureBox1_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.LocationChanged

    End Sub
End Class
