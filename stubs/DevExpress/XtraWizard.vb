' Stand-in for DevExpress: DevExpress.XtraWizard (WizardControl with its pages and Back/Next/Finish/Cancel buttons).
Namespace DevExpress.XtraWizard

    Public Enum WizardStyle
        Wizard97 = 0
        WizardAero = 1
    End Enum

    Public Class WizardCommandButtonClickEventArgs
        Inherits EventArgs
        Public Property Handled As Boolean
        Public ReadOnly Property Page As BaseWizardPage
        Public Sub New(page As BaseWizardPage)
            Me.Page = page
        End Sub
    End Class

    Public Delegate Sub WizardCommandButtonClickEventHandler(sender As Object, e As WizardCommandButtonClickEventArgs)

    Public Class BaseWizardPage
        Inherits Panel
        Private _allowNext As Boolean = True
        Public Property AllowNext As Boolean
            Get
                Return _allowNext
            End Get
            Set(value As Boolean)
                _allowNext = value
                Dim w = TryCast(Parent, WizardControl)
                If w IsNot Nothing Then w.UpdateButtons()
            End Set
        End Property
    End Class

    Public Class WelcomeWizardPage
        Inherits BaseWizardPage
    End Class

    Public Class WizardPage
        Inherits BaseWizardPage
    End Class

    Public Class CompletionWizardPage
        Inherits BaseWizardPage
        ''' <summary>
        ''' FinishText and ProceedText are only stored in this stub and never drawn, whereas the
        ''' real CompletionWizardPage shows both texts on the page.
        ''' </summary>
        Public Property FinishText As String
        Public Property ProceedText As String
    End Class

    ''' <summary>Shows one page at a time under a title, with Back / Next (Finish on the last page) / Cancel below.</summary>
    Public Class WizardControl
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' The header shows only the selected page's Text, whereas the real Wizard97 and WizardAero
        ''' headers also show a WizardPage's description text and an image.
        ''' </summary>
        Private ReadOnly _title As New Label With {.Dock = DockStyle.Top, .Height = 36, .Font = New Font("Tahoma", 11.0!, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleCenter}
        Private ReadOnly _bar As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
        Private ReadOnly _cancel As New Button With {.Width = 110, .Height = 28}
        Private ReadOnly _next As New Button With {.Width = 110, .Height = 28}
        Private ReadOnly _back As New Button With {.Width = 110, .Height = 28}
        Private _selected As BaseWizardPage

        Public ReadOnly Property Pages As New WizardPageCollection(Me)
        ''' <summary>
        ''' Stored only: this stub lays out every page the same way (title on top, buttons in a bar
        ''' below), whereas the real control draws WizardAero differently from Wizard97.
        ''' </summary>
        Public Property WizardStyle As WizardStyle
        Public Property CancelText As String = "Cancel"
        Public Property FinishText As String = "&Finish"
        Public Property NextText As String = "&Next >"
        Public Property PreviousText As String = "< &Back"

        Public Event NextClick As WizardCommandButtonClickEventHandler
        Public Event PrevClick As WizardCommandButtonClickEventHandler
        Public Event FinishClick As CancelEventHandler
        Public Event CancelClick As CancelEventHandler

        Public Sub New()
            _bar.Controls.AddRange(New Control() {_cancel, _next, _back})
            Controls.Add(_bar)
            Controls.Add(_title)
            AddHandler _cancel.Click, Sub() RaiseEvent CancelClick(Me, New CancelEventArgs())
            AddHandler _back.Click, AddressOf Back_Click
            AddHandler _next.Click, AddressOf Next_Click
        End Sub

        Private ReadOnly Property Index As Integer
            Get
                Return Pages.IndexOf(_selected)
            End Get
        End Property

        Private Sub Back_Click(sender As Object, e As EventArgs)
            If Index <= 0 Then Return
            Dim args As New WizardCommandButtonClickEventArgs(_selected)
            RaiseEvent PrevClick(Me, args)
            If Not args.Handled Then SelectedPage = Pages(Index - 1)
        End Sub

        Private Sub Next_Click(sender As Object, e As EventArgs)
            If _selected Is Nothing OrElse Not _selected.AllowNext Then Return
            If Index = Pages.Count - 1 Then
                RaiseEvent FinishClick(Me, New CancelEventArgs())
                Return
            End If
            Dim args As New WizardCommandButtonClickEventArgs(_selected)
            RaiseEvent NextClick(Me, args)
            If Not args.Handled AndAlso Index < Pages.Count - 1 Then SelectedPage = Pages(Index + 1)
        End Sub

        Public Property SelectedPage As BaseWizardPage
            Get
                Return _selected
            End Get
            Set(value As BaseWizardPage)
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
                UpdateButtons()
            End Set
        End Property

        Friend Sub UpdateButtons()
            _title.Text = If(_selected Is Nothing, "", _selected.Text)
            _cancel.Text = CancelText
            _back.Text = PreviousText
            _back.Enabled = Index > 0
            _next.Text = If(Index = Pages.Count - 1, FinishText, NextText)
            _next.Enabled = _selected IsNot Nothing AndAlso _selected.AllowNext
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            UpdateButtons()
        End Sub
    End Class

    Public Class WizardPageCollection
        Inherits List(Of BaseWizardPage)
        Private ReadOnly _owner As WizardControl
        Friend Sub New(owner As WizardControl)
            _owner = owner
        End Sub
        Public Shadows Sub AddRange(pages As BaseWizardPage())
            MyBase.AddRange(pages)
            If _owner.SelectedPage Is Nothing AndAlso Count > 0 Then _owner.SelectedPage = Me(0) Else _owner.UpdateButtons()
        End Sub
    End Class

End Namespace
