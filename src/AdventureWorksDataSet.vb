''' <summary>
''' Holds the report data in one table with Store, Territory, Region and Total columns, and fills it
''' from a PostgreSQL database through Npgsql using the connection string in My.Settings. The
''' adapter matches result columns to these by the query's aliases.
''' </summary>
Public Class AdventureWorksDataSet
    Inherits System.Data.DataSet

    Public ReadOnly Property AdventureWorksDataSetTable As System.Data.DataTable

    Public Sub New()
        Me.AdventureWorksDataSetTable = Me.Tables.Add("AdventureWorksDataSetTable")
        Me.AdventureWorksDataSetTable.Columns.Add("Store", GetType(String))
        Me.AdventureWorksDataSetTable.Columns.Add("Territory", GetType(String))
        Me.AdventureWorksDataSetTable.Columns.Add("Region", GetType(String))
        Me.AdventureWorksDataSetTable.Columns.Add("Total", GetType(Decimal))
    End Sub
End Class

Namespace AdventureWorksDataSetTableAdapters
    Public Class AdventureWorksDataSetTableAdapter
        ''' <summary>
        ''' Gives one row per store and territory, with the sum of its orders' TotalDue, sorted by
        ''' region, then territory, then store. Names are quoted because PostgreSQL folds unquoted
        ''' identifiers to lower case, and Group is a reserved word.
        ''' </summary>
        Private Const SelectCommandText As String =
            "SELECT s.Name AS ""Store"", t.Name AS ""Territory"", t.""Group"" AS ""Region"", SUM(h.TotalDue) AS ""Total"" " &
            "FROM Sales.Store s JOIN Sales.SalesOrderHeader h ON h.CustomerID = s.CustomerID " &
            "JOIN Sales.SalesTerritory t ON t.TerritoryID = h.TerritoryID " &
            "GROUP BY s.Name, t.Name, t.""Group"" ORDER BY t.""Group"", t.Name, s.Name"

        Public Property ClearBeforeFill As Boolean

        ''' <summary>
        ''' Returns the count of rows added. With ClearBeforeFill False and no primary key on the
        ''' table, rows are appended, so two calls hold each row twice.
        ''' </summary>
        Public Function Fill(ByVal dataTable As System.Data.DataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Using adapter As New Npgsql.NpgsqlDataAdapter(SelectCommandText, My.Settings.AdventureWorksConnectionString)
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class
End Namespace
