' Stand-in for DevExpress: DevExpress.XtraReports.UI.XtraReport (the report: page settings, bands, data, printing system)
' and the report enums. The model is kept whole so a preview can walk it: Bands -> Controls -> DataBindings / Summary.
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports
    Public Enum ScriptLanguage
        CSharp = 0
        VisualBasic = 1
        JScript = 2
    End Enum
End Namespace

Namespace DevExpress.XtraReports.UI

    Public Enum ReportUnit
        HundredthsOfAnInch = 0
        TenthsOfAMillimeter = 1
        Pixels = 2
    End Enum

    Public Enum RightToLeft
        No = 0
        Yes = 1
        Inherit = 2
    End Enum

    Public Class BandCollection
        Inherits System.Collections.ObjectModel.Collection(Of Band)
        Public Sub AddRange(bands As Band())
            For Each b In bands
                Add(b)
            Next
        End Sub
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New BandCollection
        Public ReadOnly Property ComponentStorage As New List(Of IComponent)
        Public ReadOnly Property PrintingSystem As New PrintingSystemBase

        Public Property Dpi As Single = 100.0!
        Public Property Landscape As Boolean
        Public Property Margins As New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Public Property PageHeight As Integer = 1100
        Public Property PageWidth As Integer = 850
        Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Public Property ReportUnit As ReportUnit = ReportUnit.HundredthsOfAnInch
        Public Property ScriptLanguage As ScriptLanguage
        Public Property SnapGridSize As Single
        Public Property Version As String

        ''' <summary>Usually a DataSet; DataMember names its table.</summary>
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property DataAdapter As Object
        Public Property PrinterName As String = ""

        Public Event BeforePrint As System.Drawing.Printing.PrintEventHandler

        ''' <summary>Raises BeforePrint (the preview calls it before laying out the pages).</summary>
        Public Sub RaiseBeforePrint(e As System.Drawing.Printing.PrintEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub

        ''' <summary>The pages last built (by ShowPreview or CreatePages).</summary>
        Public ReadOnly Property Pages As New List(Of PreviewPage)

        ''' <summary>Lays the report out from its bands and data as it is now (BeforePrint is not raised) into Pages.</summary>
        Public Function CreatePages() As List(Of PreviewPage)
            Pages.Clear()
            Pages.AddRange(New PageBuilder(Me).Build())
            Return Pages
        End Function

        ''' <summary>The texts a control printed on the built pages, in page order (one per band it printed in).</summary>
        Public Function PrintedTexts(controlName As String) As List(Of String)
            Return (From p In Pages From it In p.Items Where it.Control.Name = controlName Select it.Text).ToList()
        End Function

        ''' <summary>The band or control of that Name, or Nothing.</summary>
        Public Function FindControl(name As String, ignoreCase As Boolean) As XRControl
            Dim cmp = If(ignoreCase, StringComparison.OrdinalIgnoreCase, StringComparison.Ordinal)
            For Each b In Bands
                If String.Equals(b.Name, name, cmp) Then Return b
                For Each c In b.Controls
                    If String.Equals(c.Name, name, cmp) Then Return c
                Next
            Next
            Return Nothing
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
