' Stand-in for DevExpress: DevExpress.XtraEditors list and plain controls (LookUpEdit, RadioGroup, ListBoxControl,
' SimpleButton, LabelControl, PanelControl, GroupControl, SeparatorControl), built on WinForms controls.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
    End Enum

    Public Enum RadioGroupItemsLayout
        [Default] = 0
        Column = 1
        Flow = 2
    End Enum

    ''' <summary>Drop-down list over Properties.DataSource: EditValue is the ValueMember of the chosen row, Text its DisplayMember.</summary>
    Public Class LookUpEdit
        Inherits ComboBox
        Implements ISupportInitialize

        Private ReadOnly _props As RepositoryItemLookUpEdit
        Private _value As Object
        Private _setting As Boolean
        Public Event EditValueChanged As EventHandler

        ''' <summary>
        ''' The list here is a plain drop-down of DisplayMember text, unlike the DevExpress
        ''' LookUpEdit, which pops up a grid with column headers.
        ''' </summary>
        Public Sub New()
            _props = New RepositoryItemLookUpEdit(Me)
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return _props
            End Get
        End Property

        ''' <summary>Changes the list, then shows the value held before (none at first), as the editor does.</summary>
        Friend Sub SetList(change As Action)
            Dim keep = _value
            _setting = True
            change()
            _setting = False
            EditValue = keep
        End Sub

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(v As Object)
                _setting = True
                Try
                    If v Is Nothing OrElse IsDBNull(v) Then
                        SelectedIndex = -1
                        SelectedIndex = -1
                    ElseIf DataSource IsNot Nothing AndAlso ValueMember <> "" Then
                        SelectedValue = v
                        If SelectedValue Is Nothing OrElse Not SelectedValue.Equals(v) Then
                            ' values of another type (e.g. "1" for 1): compare as text
                            Dim found = -1
                            For i = 0 To Items.Count - 1
                                If CStr(FilterItemOnProperty(Items(i), ValueMember)) = CStr(v) Then found = i : Exit For
                            Next
                            SelectedIndex = found
                        End If
                    Else
                        SelectedIndex = FindStringExact(CStr(v))
                    End If
                Finally
                    _setting = False
                End Try
                Dim changed = Not Object.Equals(_value, v)
                _value = v
                If changed Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If _setting Then Return
            Dim v As Object = Nothing
            If SelectedIndex >= 0 Then
                v = If(ValueMember <> "", FilterItemOnProperty(SelectedItem, ValueMember), SelectedItem)
            End If
            If Not Object.Equals(_value, v) Then
                _value = v
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Radio buttons made from Properties.Items; EditValue is the chosen item's Value.</summary>
    Public Class RadioGroup
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _props As RepositoryItemRadioGroup
        Private ReadOnly _buttons As New List(Of RadioButton)
        Private _index As Integer = -1
        Public Event EditValueChanged As EventHandler
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            _props = New RepositoryItemRadioGroup(Me)
            _props.Items.Changed = AddressOf BuildButtons
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return _props
            End Get
        End Property

        Private Sub BuildButtons()
            For Each b In _buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            _buttons.Clear()
            For i = 0 To _props.Items.Count - 1
                Dim b As New RadioButton With {.Text = _props.Items(i).Description, .Tag = i, .AutoSize = False}
                AddHandler b.CheckedChanged, AddressOf Button_CheckedChanged
                _buttons.Add(b)
                Controls.Add(b)
            Next
            If _index >= _buttons.Count Then _index = -1
            If _index >= 0 Then _buttons(_index).Checked = True
            PlaceButtons()
        End Sub

        Private Sub PlaceButtons()
            Dim n = _buttons.Count
            If n = 0 Then Return
            Dim area = DisplayRectangle
            Dim vertical = _props.ItemsLayout = RadioGroupItemsLayout.Column OrElse area.Height >= n * 22
            For i = 0 To n - 1
                If vertical Then
                    Dim h = area.Height \ n
                    _buttons(i).Bounds = New Rectangle(area.X + 2, area.Y + i * h, area.Width - 4, h)
                Else
                    Dim w = area.Width \ n
                    Dim x = If(RightToLeft = RightToLeft.Yes, area.Right - (i + 1) * w, area.X + i * w)
                    _buttons(i).Bounds = New Rectangle(x, area.Y, w, area.Height)
                End If
            Next
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            PlaceButtons()
        End Sub

        Private Sub Button_CheckedChanged(sender As Object, e As EventArgs)
            Dim b = CType(sender, RadioButton)
            If b.Checked Then SelectedIndex = CInt(b.Tag)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                If value < -1 OrElse value >= _props.Items.Count Then value = -1
                If value = _index Then Return
                _index = value
                For i = 0 To _buttons.Count - 1
                    _buttons(i).Checked = (i = value)
                Next
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                If _index < 0 Then Return Nothing
                Return _props.Items(_index).Value
            End Get
            Set(v As Object)
                Dim found = -1
                If v IsNot Nothing AndAlso Not IsDBNull(v) Then
                    For i = 0 To _props.Items.Count - 1
                        Dim iv = _props.Items(i).Value
                        If Object.Equals(iv, v) OrElse (iv IsNot Nothing AndAlso CStr(iv) = CStr(v)) Then found = i : Exit For
                    Next
                End If
                SelectedIndex = found
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A ListBox (DataSource, DisplayMember, ValueMember are the WinForms ones).</summary>
    Public Class ListBoxControl
        Inherits ListBox
    End Class

    Public Class SimpleButton
        Inherits Button
        ''' <summary>
        ''' AppearanceHovered and ButtonStyle are held but never applied to the button, unlike
        ''' DevExpress, which paints the button with them.
        ''' </summary>
        Public ReadOnly Property AppearanceHovered As New AppearanceObject
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions(Me)
        Public Property ButtonStyle As BorderStyles = BorderStyles.Default
    End Class

    ''' <summary>Button image settings, passed on to the WinForms button.</summary>
    Public Class SimpleButtonImageOptions
        Private ReadOnly _button As Button
        Friend Sub New(button As Button)
            _button = button
        End Sub
        Public Property ImageList As Object
            Get
                Return _button.ImageList
            End Get
            Set(value As Object)
                ' A list that is not a WinForms ImageList, such as a DevExpress image collection,
                ' becomes Nothing here, so no image shows, unlike DevExpress, which accepts its
                ' own collections.
                _button.ImageList = TryCast(value, ImageList)
            End Set
        End Property
        Public Property ImageIndex As Integer
            Get
                Return _button.ImageIndex
            End Get
            Set(value As Integer)
                _button.ImageIndex = value
            End Set
        End Property
    End Class

    Public Class LabelControl
        Inherits Label
        Private _mode As LabelAutoSizeMode
        Public ReadOnly Property Appearance As AppearanceObject
        Public Sub New()
            Appearance = New AppearanceObject(Me)
            AutoSize = True
        End Sub
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _mode
            End Get
            Set(value As LabelAutoSizeMode)
                _mode = value
                ' Vertical turns AutoSize off here, so the label keeps its size, unlike
                ' DevExpress, where the label wraps its text and grows in height to fit.
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public Sub New()
            BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A horizontal line across the middle of its area.</summary>
    Public Class SeparatorControl
        Inherits Control
        Implements ISupportInitialize
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim y = Height \ 2
            e.Graphics.DrawLine(SystemPens.ControlDark, 4, y, Width - 4, y)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
