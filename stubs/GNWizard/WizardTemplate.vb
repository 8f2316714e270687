' Stand-in for the maker's wizard library GNWizardFrameWork (WizardTemplate, WizardPage, PageStyle), a separate
' assembly not in this repository: a small working wizard on Windows Forms. The template shows one page at a time
' under a banner with the page's captions, and a footer with Back, Next, Finish and Cancel that follow the shown
' page's Has*Button flags. Next and Back show the neighbouring page first and then raise OnMoveNext/OnMovePrevious
' with it, so that a handler's GotoPage wins; Finish and Cancel only raise their events.
Namespace Global.GNWizardFrameWork

    Public Enum PageStyle
        None
        Normal
        Interior
        Wizard
    End Enum

    Public Class WizardTemplate
        Inherits UserControl

        Private Const HeaderHeight As Integer = 56
        Private Const FooterHeight As Integer = 40

        Public Event OnMoveNext(ByVal NextWizPanel As WizardPage)
        Public Event OnMovePrevious(ByVal PreviousWizPanel As WizardPage)
        Public Event FinishClick()
        Public Event CancelClick()

        Private ReadOnly mPages As WizardPageCollection
        Private ReadOnly btnBack As New Button With {.Text = "< Back"}
        Private ReadOnly btnNext As New Button With {.Text = "Next >"}
        Private ReadOnly btnFinish As New Button With {.Text = "Finish"}
        Private ReadOnly btnCancel As New Button With {.Text = "Cancel"}
        Private mCurrent As Integer = -1
        Private mStartItemIndex As Integer
        Private mBannerImage As Image

        Public Sub New()
            mPages = New WizardPageCollection(Me)
            For Each b As Button In New Button() {btnBack, btnNext, btnFinish, btnCancel}
                b.Size = New Size(75, 23)
                b.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
                Controls.Add(b)
            Next
            AddHandler btnBack.Click, Sub() MovePrevious()
            AddHandler btnNext.Click, Sub() MoveNext()
            AddHandler btnFinish.Click, Sub() RaiseEvent FinishClick()
            AddHandler btnCancel.Click, Sub() RaiseEvent CancelClick()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            PlaceButtons()
        End Sub

        Public ReadOnly Property Pages() As WizardPageCollection
            Get
                Return mPages
            End Get
        End Property

        Public Property BannerImage() As Image
            Get
                Return mBannerImage
            End Get
            Set(ByVal value As Image)
                mBannerImage = value
                Invalidate()
            End Set
        End Property

        ' The page shown first; setting it before any page is shown shows it.
        Public Property StartItemIndex() As Integer
            Get
                Return mStartItemIndex
            End Get
            Set(ByVal value As Integer)
                mStartItemIndex = value
                If mCurrent < 0 AndAlso value >= 0 AndAlso value < mPages.Count Then GotoPage(value)
            End Set
        End Property

        Public ReadOnly Property CurrentPage() As WizardPage
            Get
                If mCurrent < 0 OrElse mCurrent >= mPages.Count Then Return Nothing
                Return mPages(mCurrent)
            End Get
        End Property

        ' Shows page index (0-based in Pages) and hides the others; the page already shown is shown again.
        Public Sub GotoPage(ByVal index As Integer)
            If index < 0 OrElse index >= mPages.Count Then Return
            If mCurrent >= 0 AndAlso mCurrent < mPages.Count Then mPages(mCurrent).Visible = False
            mCurrent = index
            For i As Integer = 0 To mPages.Count - 1
                If i <> index Then mPages(i).Visible = False
            Next
            mPages(index).Visible = True
            UpdateButtons()
            Invalidate()
        End Sub

        Private Sub MoveNext()
            If mCurrent + 1 >= mPages.Count Then Return
            GotoPage(mCurrent + 1)
            RaiseEvent OnMoveNext(mPages(mCurrent))
        End Sub

        Private Sub MovePrevious()
            If mCurrent <= 0 Then Return
            GotoPage(mCurrent - 1)
            RaiseEvent OnMovePrevious(mPages(mCurrent))
        End Sub

        ' The footer's buttons follow the shown page's flags; a page calls this when one of its flags or captions changes.
        Friend Sub UpdateButtons()
            Dim page As WizardPage = CurrentPage
            If page Is Nothing Then Return
            btnBack.Enabled = page.HasPreviousButton AndAlso mCurrent > 0
            btnNext.Enabled = page.HasNextButton AndAlso mCurrent + 1 < mPages.Count
            btnFinish.Enabled = page.HasFinishButton
            btnCancel.Enabled = page.HasCancelButton
            Invalidate(New Rectangle(0, 0, Width, HeaderHeight))
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            If mCurrent < 0 Then GotoPage(mStartItemIndex)
            MyBase.OnLoad(e)
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            PlaceButtons()
        End Sub

        Private Sub PlaceButtons()
            Dim y As Integer = Height - FooterHeight + (FooterHeight - 23) \ 2
            Dim x As Integer = Width - 8
            For Each b As Button In New Button() {btnCancel, btnFinish, btnNext, btnBack}
                x -= b.Width + 6
                b.Location = New Point(x, y)
            Next
        End Sub

        ' The banner: the banner image, then the shown page's captions unless its style is None; a rule above the footer.
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            If mBannerImage IsNot Nothing Then g.DrawImage(mBannerImage, 0, 0, mBannerImage.Width, Math.Min(mBannerImage.Height, HeaderHeight))
            Dim page As WizardPage = CurrentPage
            If page IsNot Nothing AndAlso page.PageStyle <> PageStyle.None Then
                Using bold As New Font(Font, FontStyle.Bold)
                    g.DrawString(page.HeaderCaption, bold, Brushes.Black, 12, 10)
                End Using
                g.DrawString(page.SubHeaderCaption, Font, Brushes.Black, 24, 30)
            End If
            g.DrawLine(Pens.Gray, 0, HeaderHeight - 1, Width, HeaderHeight - 1)
            g.DrawLine(Pens.Gray, 0, Height - FooterHeight, Width, Height - FooterHeight)
        End Sub

    End Class

    ' The template's pages in index order.
    Public Class WizardPageCollection
        Inherits Collections.ObjectModel.Collection(Of WizardPage)

        Private ReadOnly mOwner As WizardTemplate

        Friend Sub New(ByVal owner As WizardTemplate)
            mOwner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As WizardPage)
            MyBase.InsertItem(index, item)
            item.Template = mOwner
            item.Visible = item Is mOwner.CurrentPage
        End Sub
    End Class

    ' A page of the wizard: a panel with the footer's button flags and the banner's captions.
    Public Class WizardPage
        Inherits Panel

        Public Event PreviousButtonStateChange(ByVal sender As Object, ByVal bEnabled As Boolean)

        Friend Template As WizardTemplate
        Private mHasNext As Boolean = True
        Private mHasPrevious As Boolean = True
        Private mHasFinish As Boolean
        Private mHasCancel As Boolean = True
        Private mHeaderCaption As String = ""
        Private mSubHeaderCaption As String = ""

        Public Property PageStyle() As PageStyle = PageStyle.Normal

        Public Property HasNextButton() As Boolean
            Get
                Return mHasNext
            End Get
            Set(ByVal value As Boolean)
                mHasNext = value
                Changed()
            End Set
        End Property

        Public Property HasPreviousButton() As Boolean
            Get
                Return mHasPrevious
            End Get
            Set(ByVal value As Boolean)
                Dim was As Boolean = mHasPrevious
                mHasPrevious = value
                Changed()
                If was <> value Then RaiseEvent PreviousButtonStateChange(Me, value)
            End Set
        End Property

        Public Property HasFinishButton() As Boolean
            Get
                Return mHasFinish
            End Get
            Set(ByVal value As Boolean)
                mHasFinish = value
                Changed()
            End Set
        End Property

        Public Property HasCancelButton() As Boolean
            Get
                Return mHasCancel
            End Get
            Set(ByVal value As Boolean)
                mHasCancel = value
                Changed()
            End Set
        End Property

        Public Property HeaderCaption() As String
            Get
                Return mHeaderCaption
            End Get
            Set(ByVal value As String)
                mHeaderCaption = value
                Changed()
            End Set
        End Property

        Public Property SubHeaderCaption() As String
            Get
                Return mSubHeaderCaption
            End Get
            Set(ByVal value As String)
                mSubHeaderCaption = value
                Changed()
            End Set
        End Property

        Private Sub Changed()
            If Template IsNot Nothing AndAlso Template.CurrentPage Is Me Then Template.UpdateButtons()
        End Sub
    End Class

End Namespace
