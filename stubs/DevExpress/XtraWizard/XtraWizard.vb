' Stand-in for the DevExpress WinForms library: the wizard, a panel that shows one of its pages at a time, under its
' title, with Back, Next, Finish and Cancel buttons.
' It holds only what TouchFNB calls; it is not the vendor's code.

Namespace DevExpress.XtraWizard

    Public Enum Direction
        Forward
        Backward
    End Enum

    Public Class BaseWizardPage
        Inherits Panel
        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class

    Public Class WizardPage
        Inherits BaseWizardPage
    End Class

    Public Class WelcomeWizardPage
        Inherits BaseWizardPage
    End Class

    Public Class CompletionWizardPage
        Inherits BaseWizardPage
    End Class

    Public Class WizardPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevPage As BaseWizardPage, page As BaseWizardPage, direction As Direction)
            Me.PrevPage = prevPage
            Me.Page = page
            Me.Direction = direction
        End Sub
        Public ReadOnly Property PrevPage As BaseWizardPage
        Public ReadOnly Property Page As BaseWizardPage
        Public ReadOnly Property Direction As Direction
    End Class
    Public Delegate Sub WizardPageChangedEventHandler(sender As Object, e As WizardPageChangedEventArgs)

    ''' <summary>Shows the selected page of its pages (its child pages, in the order they were added) between the
    ''' page's title and the buttons. Back and Next walk the pages; the completion page offers Finish, which raises
    ''' FinishClick and, unless cancelled, ends a modal form's dialog, as Cancel does.</summary>
    Public Class WizardControl
        Inherits Panel

        Private ReadOnly Pages As New List(Of BaseWizardPage)
        Private _selected As BaseWizardPage
        Private ReadOnly _title As New Label With {.Dock = DockStyle.Top, .Height = 32, .Font = New Font(SystemFonts.DefaultFont.FontFamily, 12, FontStyle.Bold), .TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly _buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
        Private ReadOnly _cancel As New Button With {.Text = "Cancel"}
        Private ReadOnly _finish As New Button With {.Text = "Finish"}
        Private ReadOnly _next As New Button With {.Text = "Next >"}
        Private ReadOnly _back As New Button With {.Text = "< Back"}

        Public Event SelectedPageChanged As WizardPageChangedEventHandler
        Public Event FinishClick As CancelEventHandler

        Public Sub New()
            _buttons.Controls.AddRange({_cancel, _finish, _next, _back})
            Controls.Add(_title)
            Controls.Add(_buttons)
            AddHandler _back.Click, Sub() SelectedPageIndex -= 1
            AddHandler _next.Click, Sub() SetNextPage()
            AddHandler _finish.Click, Sub()
                                          Dim e As New CancelEventArgs()
                                          RaiseEvent FinishClick(Me, e)
                                          If Not e.Cancel Then CloseModalForm(DialogResult.OK)
                                      End Sub
            AddHandler _cancel.Click, Sub() CloseModalForm(DialogResult.Cancel)
        End Sub

        Private Sub CloseModalForm(result As DialogResult)
            Dim f = FindForm()
            If f IsNot Nothing AndAlso f.Modal Then f.DialogResult = result
        End Sub

        ''' <summary>The title of the selected page, and the buttons that fit where it stands.</summary>
        Private Sub ShowNavigation()
            Dim i = SelectedPageIndex
            _title.Text = If(_selected Is Nothing, "", _selected.Text)
            _back.Enabled = i > 0
            _next.Visible = Not TypeOf _selected Is CompletionWizardPage AndAlso i + 1 < Pages.Count
            _finish.Visible = TypeOf _selected Is CompletionWizardPage
        End Sub

        Public Property SelectedPage As BaseWizardPage
            Get
                Return _selected
            End Get
            Set(value As BaseWizardPage)
                If value Is _selected Then Return
                Dim prev = _selected
                _selected = value
                For Each p In Pages
                    p.Visible = p Is value
                Next
                ShowNavigation()
                Dim dir = If(prev IsNot Nothing AndAlso value IsNot Nothing AndAlso Pages.IndexOf(value) < Pages.IndexOf(prev), Direction.Backward, Direction.Forward)
                RaiseEvent SelectedPageChanged(Me, New WizardPageChangedEventArgs(prev, value, dir))
            End Set
        End Property

        Public Property SelectedPageIndex As Integer
            Get
                Return Pages.IndexOf(_selected)
            End Get
            Set(value As Integer)
                SelectedPage = Pages(value)
            End Set
        End Property

        ''' <summary>Goes on to the next page.</summary>
        Public Sub SetNextPage()
            Dim i = SelectedPageIndex
            If i + 1 < Pages.Count Then SelectedPageIndex = i + 1
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim page = TryCast(e.Control, BaseWizardPage)
            If page Is Nothing Then Return
            Pages.Add(page)
            page.BringToFront()
            If _selected Is Nothing Then _selected = page Else page.Visible = False
            ShowNavigation()
        End Sub
    End Class
End Namespace
