' Stand-in for DevExpress: DevExpress.XtraReports.UI report controls and bands (XRControl, XRLabel, XRPictureBox,
' XRPageInfo, XRSummary, XRBinding, GroupField, CalculatedField, Band and the band classes).
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>
    ''' Only Sum, RecordNumber and RunningSum exist in this stub, whereas DevExpress's SummaryFunc
    ''' also offers functions such as Avg, Count, Max and Min.
    ''' </summary>
    Public Enum SummaryFunc
        Sum = 0
        RecordNumber = 1
        RunningSum = 2
    End Enum

    Public Enum SummaryRunning
        None = 0
        Group = 1
        Page = 2
        Report = 3
    End Enum

    Public Enum XRColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    Public Class XRStylePriority
        Public Property UseBackColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ''' <summary>Legacy data binding: PropertyName (e.g. "Text") of the control takes DataMember ("table.column") of DataSource.</summary>
    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.New(propertyName, dataSource, dataMember, Nothing)
        End Sub
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRBinding)
    End Class

    Public Class XRSummary
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property Running As SummaryRunning = SummaryRunning.None
        Public Property IgnoreNullValues As Boolean
        ''' <summary>Format of the summary value, e.g. "{0:n2}" (the label's TextFormatString comes first).</summary>
        Public Property FormatString As String
    End Class

    Public Class GroupField
        Public Property FieldName As String
        Public Property SortOrder As XRColumnSortOrder = XRColumnSortOrder.Ascending
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String, sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class GroupFieldCollection
        Inherits System.Collections.ObjectModel.Collection(Of GroupField)
    End Class

    Public Class CalculatedField
        Public Property Name As String
        Public Property Expression As String
    End Class

    ''' <summary>Base of everything placed on a report. Location and size are in the report's units (ReportUnit).</summary>
    Public Class XRControl
        Inherits Component

        Public Property Name As String
        Public Property Dpi As Single
        Public Property LocationFloat As PointFloat
        Public Property SizeF As SizeF
        Public Overridable Property Text As String = ""
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Empty
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property Borders As BorderSide = BorderSide.None
        Public Property BorderWidth As Single = 1.0!
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public Property RightToLeft As RightToLeft = RightToLeft.Inherit
        Public Property Visible As Boolean = True
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property KeepTogether As Boolean
        Public Property Tag As Object
        Public ReadOnly Property StylePriority As New XRStylePriority
        Public ReadOnly Property DataBindings As New XRBindingCollection
    End Class

    Public Class XRControlCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRControl)
        Public Sub AddRange(controls As XRControl())
            For Each c In controls
                Add(c)
            Next
        End Sub
    End Class

    Public Class XRFieldEmbeddableControl
        Inherits XRControl
    End Class

    Public Class XRLabel
        Inherits XRFieldEmbeddableControl
        Public Property Multiline As Boolean
        Public Property Summary As New XRSummary
        ''' <summary>Format of the shown value, e.g. "{0:n2}".</summary>
        Public Property TextFormatString As String
    End Class

    Public Class XRPageInfo
        Inherits XRLabel
        Public Property PageInfo As PageInfo = PageInfo.NumberOfTotal
        ''' <summary>The older designers' name for TextFormatString.</summary>
        Public Property Format As String
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As ImageSizeMode = ImageSizeMode.Normal
    End Class

    ''' <summary>A horizontal strip of the report; its controls' locations are relative to it.</summary>
    Public Class Band
        Inherits XRControl
        Public Property HeightF As Single
        Public Property KeepTogetherWithDetailReports As Boolean
        Public Property LockedInUserDesigner As Boolean
        Public Property SnapLinePadding As PaddingInfo
        Public ReadOnly Property Controls As New XRControlCollection
    End Class

    Public Class DetailBand
        Inherits Band
        Public ReadOnly Property SortFields As New GroupFieldCollection
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    ''' <summary>
    ''' This stub has no GroupFields collection, unlike DevExpress's GroupHeaderBand, so a group
    ''' here cannot be keyed on a data field.
    ''' </summary>
    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

End Namespace
