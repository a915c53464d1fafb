' Stand-in for DevExpress: DevExpress.Utils (PointFloat, alignment/boolean enums, appearance objects) and Utils.Svg.SvgImage.
Namespace DevExpress.Utils

    ''' <summary>A location in report units (X, Y as Single).</summary>
    Public Structure PointFloat
        Public Property X As Single
        Public Property Y As Single
        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class

    ''' <summary>Font and colours set by designers. When it belongs to a control, it applies them to it.</summary>
    Public Class AppearanceObject
        Private _font As Font
        Private _foreColor As Color = Color.Empty
        Private _backColor As Color = Color.Empty
        Friend Owner As Control
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        Public Sub New()
        End Sub
        Friend Sub New(owner As Control)
            Me.Owner = owner
        End Sub

        ''' <summary>
        ''' Assigning Font, ForeColor or BackColor leaves the matching Options flag false in this
        ''' stub, unlike DevExpress, which turns UseFont, UseForeColor or UseBackColor on when such
        ''' a value is set.
        ''' </summary>
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                If Owner IsNot Nothing AndAlso value IsNot Nothing Then Owner.Font = value
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                If Owner IsNot Nothing AndAlso Not value.IsEmpty Then Owner.ForeColor = value
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                If Owner IsNot Nothing AndAlso Not value.IsEmpty Then Owner.BackColor = value
            End Set
        End Property
    End Class

    Public Class ImageOptions
        Public Property ImageList As Object
        Public Property ImageIndex As Integer = -1
        Public Property SvgImage As Svg.SvgImage
    End Class

End Namespace

Namespace DevExpress.Utils.Svg
    ''' <summary>An SVG picture from resources; only held.</summary>
    Public Class SvgImage
    End Class
End Namespace
