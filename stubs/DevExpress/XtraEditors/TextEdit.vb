' Stand-in for DevExpress: DevExpress.XtraEditors text-box editors (TextEdit, DateEdit, TimeEdit, SpinEdit),
' built on the WinForms TextBox.
Imports System.Globalization
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>A TextBox with Properties and EditValue (= Text).</summary>
    Public Class TextEdit
        Inherits TextBox
        Implements ISupportInitialize

        Protected ReadOnly Repository As RepositoryItemTextEdit
        Public Event EditValueChanged As EventHandler
        Public Property EnterMoveNextControl As Boolean

        Public Sub New()
            Repository = CreateRepositoryItem()
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit(Me)
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return Repository
            End Get
        End Property

        ''' <summary>
        ''' EditValue always reads back the Text string here, so a number put in returns as text,
        ''' unlike DevExpress, which keeps the object that was set.
        ''' </summary>
        <Bindable(True)>
        Public Overridable Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter Then
                e.Handled = True
                If Parent IsNot Nothing Then Parent.SelectNextControl(Me, True, True, True, True)
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Date (or date/time) editor: EditValue is a Date, or Nothing when empty; Text shows it formatted.</summary>
    Public Class DateEdit
        Inherits TextEdit

        Protected Overridable ReadOnly Property DisplayFormat As String
            Get
                Return "d"
            End Get
        End Property

        Protected Overrides Function CreateRepositoryItem() As RepositoryItemTextEdit
            Return New RepositoryItemDateEdit(Me)
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return CType(Repository, RepositoryItemDateEdit)
            End Get
        End Property

        Protected Shared Function ToDate(value As Object, ByRef result As Date) As Boolean
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            If TypeOf value Is Date Then
                result = CDate(value)
                Return True
            End If
            If TypeOf value Is TimeSpan Then
                result = Date.Today.Add(CType(value, TimeSpan))
                Return True
            End If
            Dim s = value.ToString().Trim()
            Return s <> "" AndAlso (Date.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, result) OrElse
                                    Date.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, result))
        End Function

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Dim d As Date
                If ToDate(value, d) Then MyBase.Text = d.ToString(DisplayFormat) Else MyBase.Text = value
            End Set
        End Property

        ''' <summary>
        ''' Reading EditValue parses the shown text, so a time set together with the date is lost
        ''' under format "d", unlike DevExpress, which returns the Date as it was set.
        ''' </summary>
        Public Overrides Property EditValue As Object
            Get
                Dim d As Date
                If ToDate(MyBase.Text, d) Then Return d
                Return Nothing
            End Get
            Set(value As Object)
                Dim d As Date
                If ToDate(value, d) Then MyBase.Text = d.ToString(DisplayFormat) Else MyBase.Text = ""
            End Set
        End Property
    End Class

    ''' <summary>Time editor: EditValue is a Date whose time part is shown.</summary>
    Public Class TimeEdit
        Inherits DateEdit

        Protected Overrides ReadOnly Property DisplayFormat As String
            Get
                Return "T"
            End Get
        End Property

        Protected Overrides Function CreateRepositoryItem() As RepositoryItemTextEdit
            Return New RepositoryItemTimeEdit(Me)
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return CType(Repository, RepositoryItemTimeEdit)
            End Get
        End Property
    End Class

    ''' <summary>Number editor: EditValue and Value are Decimal.</summary>
    Public Class SpinEdit
        Inherits TextEdit

        Public Sub New()
            TextAlign = HorizontalAlignment.Right
            MyBase.Text = "0"
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItemTextEdit
            Return New RepositoryItemSpinEdit(Me)
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return CType(Repository, RepositoryItemSpinEdit)
            End Get
        End Property

        Public Property Value As Decimal
            Get
                Dim d As Decimal
                If Decimal.TryParse(Text, d) Then Return d
                Return 0D
            End Get
            Set(v As Decimal)
                If Properties.MinValue <> 0D OrElse Properties.MaxValue <> 0D Then
                    v = Math.Min(Math.Max(v, Properties.MinValue), Properties.MaxValue)
                End If
                Text = v.ToString()
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return Value
            End Get
            Set(v As Object)
                If v Is Nothing OrElse IsDBNull(v) OrElse CStr(v).Trim() = "" Then Value = 0D Else Value = CDec(v)
            End Set
        End Property

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
                Value += If(e.KeyCode = Keys.Up, 1D, -1D)
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub
    End Class

End Namespace
