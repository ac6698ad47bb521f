' Stand-in for DevExpress.DataAccess (see README.md): a SqlDataSource whose SelectQuery reads one
' table of the database that its ConnectionName names in App.config, through the program's own
' System.Data.OleDb.OleDbConnection, and keeps the rows its FilterString picks.
Imports System.Configuration
Imports System.Data.Common
Imports DevExpress.XtraReports

Namespace DevExpress.DataAccess

    ''' <summary>An expression over the report's parameters, such as "[Parameters.parameter1]".</summary>
    Public Class Expression
        Public ReadOnly Property ExpressionString As String
        Public ReadOnly Property ResultType As Type

        Public Sub New(expressionString As String, resultType As Type)
            Me.ExpressionString = expressionString
            Me.ResultType = resultType
        End Sub
    End Class

End Namespace

Namespace DevExpress.DataAccess.ConnectionParameters

    Public Class Access97ConnectionParameters
        Public Property FileName As String
    End Class

End Namespace

Namespace DevExpress.DataAccess.Sql

    Public Class Table
        Public Property Name As String
        Public Property MetaSerializable As String
    End Class

    Public Class ColumnExpression
        Public Property ColumnName As String
        Public Property Table As Table
    End Class

    Public Class Column
        Public Property Expression As ColumnExpression
        ''' <summary>The name the column takes in the result, when not the table's.</summary>
        Public Property ColumnName As String

        Friend Function SelectText() As String
            Dim text = "[" & Expression.ColumnName & "]"
            Return If(String.IsNullOrEmpty(ColumnName) OrElse ColumnName = Expression.ColumnName, text, text & " AS [" & ColumnName & "]")
        End Function
    End Class

    Public Class QueryParameter
        Public Property Name As String
        Public Property Type As Type
        ''' <summary>A value, or an Expression evaluated over the report's parameters.</summary>
        Public Property Value As Object

        Friend Function Evaluate(report As XtraReports.UI.XtraReport) As Object
            Dim expression = TryCast(Value, DevExpress.DataAccess.Expression)
            If expression Is Nothing Then Return Value
            Dim result = Criteria.Evaluate(expression.ExpressionString, report.Lookup(Nothing))
            Return If(result Is Nothing, Nothing, Convert.ChangeType(result, expression.ResultType))
        End Function
    End Class

    Public Class SqlQuery
        Public Property Name As String
        Public ReadOnly Property Parameters As New List(Of QueryParameter)
    End Class

    Public Class SelectQuery
        Inherits SqlQuery

        Public ReadOnly Property Columns As New List(Of Column)
        Public ReadOnly Property Tables As New List(Of Table)
        ''' <summary>Picks rows; ?name stands for the query parameter of that name.</summary>
        Public Property FilterString As String
        Public Property GroupFilterString As String

        ''' <summary>SELECT of the query's columns (all when it lists none) from its table.</summary>
        Friend Function SelectText() As String
            Dim names = If(Columns.Count = 0, "*", String.Join(", ", Columns.Select(Function(c) c.SelectText())))
            Return "SELECT " & names & " FROM [" & Tables(0).Name & "]"
        End Function
    End Class

    Public Class SqlDataSource
        Inherits System.ComponentModel.Component

        Public Property ConnectionName As String
        Public Property ConnectionParameters As DevExpress.DataAccess.ConnectionParameters.Access97ConnectionParameters
        Public Property Name As String
        Public ReadOnly Property Queries As New List(Of SqlQuery)
        Public Property ResultSchemaSerializable As String

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>Runs the query named like the report's DataMember and returns the rows its filter keeps.</summary>
        Friend Function Fill(report As XtraReports.UI.XtraReport) As DataTable
            Dim query = Queries.OfType(Of SelectQuery)().FirstOrDefault(Function(q) q.Name = report.DataMember)
            If query Is Nothing Then Throw New InvalidOperationException("La fuente " & Name & " no tiene la consulta " & report.DataMember)
            Dim setting = ConfigurationManager.ConnectionStrings(ConnectionName)
            If setting Is Nothing Then Throw New InvalidOperationException("No hay cadena de conexión " & ConnectionName & " en App.config")
            ' The program compiles its own Jet stand-in; the report's assembly is the program's.
            Dim connectionType = report.GetType().Assembly.GetType("System.Data.OleDb.OleDbConnection", True)
            Dim table As New DataTable(query.Name)
            Using connection = CType(Activator.CreateInstance(connectionType, setting.ConnectionString), DbConnection)
                connection.Open()
                Using command = connection.CreateCommand()
                    command.CommandText = query.SelectText()
                    Using reader = command.ExecuteReader()
                        table.Load(reader)
                    End Using
                End Using
            End Using
            Dim values = query.Parameters.ToDictionary(Function(p) "Parameters." & p.Name, Function(p) p.Evaluate(report))
            For Each row In table.Rows.Cast(Of DataRow)().ToList()
                Dim fields = XtraReports.UI.XtraReport.RowLookup(row)
                Dim lookup As Func(Of String, Object) = Function(name) If(values.ContainsKey(name), values(name), fields(name))
                If Not Criteria.Passes(query.FilterString, lookup) Then table.Rows.Remove(row)
            Next
            Return table
        End Function
    End Class

End Namespace
