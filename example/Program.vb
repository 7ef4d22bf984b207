' Does the report host's part: creates each report and prints its groups and the rows of its data source.
Module Program
    Sub Main()
        For Each report As Telerik.Reporting.Report In {New GroupReport.GroupReporting(), New GroupReport.DeclarativeGrouping()}
            Console.WriteLine(report.GetType().Name)
            For Each group In report.Groups
                Console.WriteLine("  grouped by " & String.Join(", ", group.Grouping.Select(Function(grouping) grouping.Expression)))
            Next
            For Each row As DataRow In CType(report.DataSource, DataSet).Tables(0).Rows
                Console.WriteLine("  {0} | {1} | {2} | {3}", row!Store, row!Territory, row!Region, row!Total)
            Next
        Next
    End Sub
End Module
