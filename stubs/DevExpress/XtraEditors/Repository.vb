' Stand-in for DevExpress: DevExpress.XtraEditors.Repository (the Properties objects of the editors) and
' DevExpress.XtraEditors.Controls (EditorButton, RadioGroupItem, enums).
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Ellipsis = 0
        Glyph = 1
        Delete = 2
        Close = 3
        Right = 4
        Left = 5
        Up = 6
        Down = 7
        OK = 8
        Plus = 9
        Minus = 10
        Redo = 11
        Undo = 12
        Combo = 13
        SpinUp = 14
        SpinDown = 15
    End Enum

    Public Enum BorderStyles
        NoBorder = 0
        Simple = 1
        Flat = 2
        HotFlat = 3
        UltraFlat = 4
        Style3D = 5
        Office2003 = 6
        [Default] = 7
    End Enum

    Public Class EditorButton
        Public Property Kind As ButtonPredefines
        Public Sub New()
            Kind = ButtonPredefines.Combo
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits List(Of EditorButton)
    End Class

    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
    End Class

    ''' <summary>Items of a RadioGroup; tells its owner when it changes.</summary>
    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)
        Friend Changed As Action
        Public Sub AddRange(items As RadioGroupItem())
            For Each it In items
                Add(it)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            If Changed IsNot Nothing Then Changed()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If Changed IsNot Nothing Then Changed()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Enum TimeEditStyle
        SpinButtons = 0
        TouchUI = 1
    End Enum

    ''' <summary>Common part of an editor's Properties; settings that have a WinForms twin go to the owner control.</summary>
    Public Class RepositoryItem
        Implements ISupportInitialize
        Friend ReadOnly Owner As Control
        Public ReadOnly Property Appearance As AppearanceObject
        ''' <summary>
        ''' AutoHeight and BorderStyle are only held; the owner keeps its own height and border,
        ''' unlike DevExpress, which sizes and borders the editor from them.
        ''' </summary>
        Public Property AutoHeight As Boolean = True
        Public Property BorderStyle As BorderStyles = BorderStyles.Default

        Public Sub New()
            Me.New(Nothing)
        End Sub
        Friend Sub New(owner As Control)
            Me.Owner = owner
            Appearance = New AppearanceObject(owner)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
        Private ReadOnly Property Box As TextBox
            Get
                Return TryCast(Owner, TextBox)
            End Get
        End Property
        ''' <summary>
        ''' After 0 is set, MaxLength reads back 32767 here, unlike DevExpress, which keeps 0.
        ''' </summary>
        Public Property MaxLength As Integer
            Get
                Return If(Box Is Nothing, 0, Box.MaxLength)
            End Get
            Set(value As Integer)
                ' 0 means no limit, as in the editors
                If Box IsNot Nothing Then Box.MaxLength = If(value <= 0, 32767, value)
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return If(Box Is Nothing, ChrW(0), Box.PasswordChar)
            End Get
            Set(value As Char)
                If Box IsNot Nothing Then Box.PasswordChar = value
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return Box IsNot Nothing AndAlso Box.ReadOnly
            End Get
            Set(value As Boolean)
                If Box IsNot Nothing Then Box.ReadOnly = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        ''' <summary>
        ''' Held only: no buttons are drawn beside the text, unlike DevExpress, which shows each
        ''' EditorButton in the editor.
        ''' </summary>
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
        Public Property TimeEditStyle As TimeEditStyle
        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit(Nothing)
        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit
        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
        Private ReadOnly Property Combo As LookUpEdit
            Get
                Return CType(Owner, LookUpEdit)
            End Get
        End Property
        Public Property DataSource As Object
            Get
                Return Combo.DataSource
            End Get
            Set(value As Object)
                Combo.SetList(Sub() Combo.DataSource = value)
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return Combo.DisplayMember
            End Get
            Set(value As String)
                Combo.SetList(Sub() Combo.DisplayMember = value)
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return Combo.ValueMember
            End Get
            Set(value As String)
                Combo.SetList(Sub() Combo.ValueMember = value)
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As New RadioGroupItemCollection
        ''' <summary>
        ''' GlyphAlignment is held only; the radio circles stay where WinForms puts them.
        ''' </summary>
        Public Property GlyphAlignment As HorzAlignment
        Public Property ItemsLayout As RadioGroupItemsLayout
        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
    End Class

End Namespace
