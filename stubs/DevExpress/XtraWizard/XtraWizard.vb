' Stand-in for the DevExpress WinForms library: the wizard, a panel that shows one of its pages at a time.
' Written from TouchFNB's calls; it is not the vendor's code.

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

    ''' <summary>Shows the selected page of its pages (its child pages, in the order they were added).</summary>
    Public Class WizardControl
        Inherits Panel

        Private _selected As BaseWizardPage

        Public Event SelectedPageChanged As WizardPageChangedEventHandler

        Private ReadOnly Property Pages As List(Of BaseWizardPage)
            Get
                Return Controls.OfType(Of BaseWizardPage)().OrderBy(Function(p) Controls.GetChildIndex(p)).ToList()
            End Get
        End Property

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
            If _selected Is Nothing Then _selected = page Else page.Visible = False
        End Sub
    End Class
End Namespace
