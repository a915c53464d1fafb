' Stand-in for DevExpress: DevExpress.XtraBars (BarManager, BarDockControl: inert) and XtraBars.Navigation
' (NavigationPane with NavigationPage: a button per page, the selected page fills the rest).
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    ''' <summary>
    ''' Creates no bars or menus and docks nothing on Form, unlike the DevExpress BarManager, which
    ''' builds its bars on the form.
    ''' </summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Public Property Form As Control
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class BarDockControl
        Inherits Control
        Public Property Manager As BarManager
    End Class

End Namespace

Namespace DevExpress.XtraBars.Navigation

    Public Enum ItemShowMode
        [Default] = 0
        Image = 1
        Text = 2
        ImageAndText = 3
    End Enum

    Public Class NavigationPageProperties
        Public Property ShowMode As ItemShowMode
    End Class

    Public Class NavigationPageBase
        Inherits Panel
        Private _pageVisible As Boolean = True
        Public ReadOnly Property ImageOptions As New ImageOptions
        Public ReadOnly Property Properties As New NavigationPageProperties
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property Caption As String
        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub
        ''' <summary>False leaves the page out of the pane's buttons.</summary>
        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                _pageVisible = value
                Dim pane = TryCast(Parent, NavigationPane)
                If pane IsNot Nothing Then pane.PagesChanged()
            End Set
        End Property
    End Class

    Public Class NavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class NavigationPaneButtonsAppearance
        ''' <summary>
        ''' Only Normal.Font is used for the page buttons; Hovered and Pressed are held but never
        ''' applied, unlike DevExpress, which paints hovered and pressed buttons with them.
        ''' </summary>
        Public ReadOnly Property Normal As New AppearanceObject
        Public ReadOnly Property Hovered As New AppearanceObject
        Public ReadOnly Property Pressed As New AppearanceObject
    End Class

    Public Class NavigationPanePageProperties
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        ''' <summary>
        ''' Held only: the pane here has no collapse or expand buttons and cannot collapse, unlike
        ''' DevExpress.
        ''' </summary>
        Public Property ShowCollapseButton As Boolean = True
        Public Property ShowExpandButton As Boolean = True
    End Class

    Public Class LookAndFeel
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

    ''' <summary>Pages with a strip of buttons (one per page caption); SelectedPage shows that page.</summary>
    Public Class NavigationPane
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _strip As New FlowLayoutPanel With {.Dock = DockStyle.Right, .Width = 170,
            .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
        Private _selected As NavigationPageBase
        Public ReadOnly Property Pages As New NavigationPageCollection(Me)
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property AppearanceButton As New NavigationPaneButtonsAppearance
        Public ReadOnly Property PageProperties As New NavigationPanePageProperties
        Public ReadOnly Property LookAndFeel As New LookAndFeel
        Public Property RegularSize As Size

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            Controls.Add(_strip)
        End Sub

        Friend Sub PagesChanged()
            _strip.Controls.Clear()
            For Each p In Pages
                Dim page = p
                If Not page.PageVisible Then Continue For
                Dim b As New Button With {.Text = If(page.Caption, page.Text), .Width = _strip.Width - 8, .Height = 34,
                    .Font = If(AppearanceButton.Normal.Font, Font), .FlatStyle = FlatStyle.Flat}
                AddHandler b.Click, Sub() SelectedPage = page
                b.Tag = page
                _strip.Controls.Add(b)
            Next
            If _selected Is Nothing AndAlso Pages.Count > 0 Then SelectedPage = Pages(0) Else SelectedPage = _selected
        End Sub

        Public Property SelectedPage As NavigationPageBase
            Get
                Return _selected
            End Get
            Set(value As NavigationPageBase)
                _selected = value
                For Each p In Pages
                    If p Is value Then
                        If p.Parent IsNot Me Then Controls.Add(p)
                        p.Dock = DockStyle.Fill
                        p.Visible = True
                        p.BringToFront()
                    Else
                        p.Visible = False
                    End If
                Next
                For Each b As Control In _strip.Controls
                    b.BackColor = If(b.Tag Is value, SystemColors.Highlight, SystemColors.Control)
                    b.ForeColor = If(b.Tag Is value, SystemColors.HighlightText, SystemColors.ControlText)
                Next
            End Set
        End Property

        Protected Overrides Sub OnRightToLeftChanged(e As EventArgs)
            MyBase.OnRightToLeftChanged(e)
            _strip.Dock = If(RightToLeft = RightToLeft.No, DockStyle.Left, DockStyle.Right)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' Only AddRange rebuilds the buttons; the List methods Add, Insert or Remove change the pages
    ''' without touching the strip, unlike DevExpress, whose pane follows every change to Pages.
    ''' </summary>
    Public Class NavigationPageCollection
        Inherits List(Of NavigationPageBase)
        Private ReadOnly _owner As NavigationPane
        Friend Sub New(owner As NavigationPane)
            _owner = owner
        End Sub
        Public Shadows Sub AddRange(pages As NavigationPageBase())
            MyBase.AddRange(pages)
            _owner.PagesChanged()
        End Sub
    End Class

End Namespace
