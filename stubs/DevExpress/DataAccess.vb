' Stand-in for DevExpress: DevExpress.DataAccess.Sql (the designers' SqlDataSource with its query description; only held,
' the program fills its reports through DataSource/DataAdapter itself).
Namespace DevExpress.DataAccess.Sql

    ''' <summary>
    ''' Holds query settings only; unlike DevExpress, it has no Fill and never runs a query.
    ''' </summary>
    Public Class SqlDataSource
        Inherits Component
        Public Property Name As String
        Public Property ConnectionName As String
        Public Property ResultSchemaSerializable As String
        Public ReadOnly Property Queries As New List(Of SqlQuery)
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class SqlQuery
        Public Property Name As String
    End Class

    Public Class SelectQuery
        Inherits SqlQuery
        Public ReadOnly Property Columns As New List(Of Column)
        Public ReadOnly Property Tables As New List(Of Table)
    End Class

    Public Class Table
        Public Property Name As String
    End Class

    Public Class Column
        Public Property Expression As ColumnExpression
    End Class

    Public Class ColumnExpression
        Public Property ColumnName As String
        Public Property Table As Table
    End Class

End Namespace
