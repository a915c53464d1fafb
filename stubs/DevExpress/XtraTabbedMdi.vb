' Stand-in for DevExpress: DevExpress.XtraTabbedMdi.XtraTabbedMdiManager and the DevExpress.XtraTab enums it takes.
' Inert: MDI children show as ordinary MDI children.
Imports DevExpress.Utils

Namespace DevExpress.XtraTab
    Public Enum ClosePageButtonShowMode
        [Default] = 0
        InActiveTabPageHeader = 3
    End Enum

    <Flags>
    Public Enum TabButtons
        None = 0
        Prev = 1
        [Next] = 2
        Close = 4
        [Default] = 2048
    End Enum

    Public Enum TabButtonShowMode
        [Default] = 0
        Always = 1
        WhenNeeded = 2
        Never = 3
    End Enum
End Namespace

Namespace DevExpress.XtraTabbedMdi
    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize
        ''' <summary>
        ''' Stored and never acted on here, whereas the real manager, once given an MDI parent,
        ''' shows that form's MDI children as tab pages.
        ''' </summary>
        Public Property MdiParent As Form
        Public Property ClosePageButtonShowMode As XtraTab.ClosePageButtonShowMode
        Public Property HeaderButtons As XtraTab.TabButtons
        Public Property HeaderButtonsShowMode As XtraTab.TabButtonShowMode
        Public Property UseFormIconAsPageImage As DefaultBoolean = DefaultBoolean.Default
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
End Namespace
