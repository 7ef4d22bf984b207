' Report that fills its dataset table through a table adapter when it is constructed.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class DeclarativeGrouping
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()

        Try
            Me.AdventureWorksDataSetTableAdapter1.Fill(Me.AdventureWorksDataSet.AdventureWorksDataSetTable)
        Catch ex As System.Exception
            ' Load errors only reach debug output, so construction still succeeds.
            System.Diagnostics.Debug.WriteLine(ex.Message)
        End Try
    End Sub
End Class
