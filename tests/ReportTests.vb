' Runs against the database that stubs/AdventureWorks.sql makes.
Public Class ReportTests
    ''' <summary>
    ''' Works only for reports whose DataSource is an AdventureWorksDataSet; any other type fails
    ''' the cast.
    ''' </summary>
    Private Shared Function Table(report As Telerik.Reporting.Report) As DataTable
        Return CType(report.DataSource, GroupReport.AdventureWorksDataSet).AdventureWorksDataSetTable
    End Function

    <Fact>
    Public Sub GroupReportingGroupsStoreSalesByTerritoryWithTotals()
        Dim report As New GroupReport.GroupReporting()

        ' Assert.Single fails unless the report has exactly one group, and returns that group.
        Dim territory = Assert.Single(report.Groups)
        Assert.Equal("Territory", Assert.Single(territory.Grouping).Expression)
        ' Relies on the total box being the last item added to the group footer.
        Dim total = CType(territory.GroupFooter.Items.Last(), Telerik.Reporting.TextBox)
        Assert.Equal("=Sum(Fields.Total)", total.Value)
        Assert.Equal("{0:C2}", total.Format)
        ' The store names and amounts come from the rows the database script inserts, and Single
        ' fails unless exactly one row matches.
        Dim store = Table(report).Select("Store = 'A Bike Store'").Single()
        Assert.Equal("Northwest", store!Territory)
        Assert.Equal(300.75D, CDec(store!Total))
    End Sub

    <Fact>
    Public Sub DeclarativeGroupingGroupsByRegionThenTerritory()
        Dim report As New GroupReport.DeclarativeGrouping()

        ' The order matters: Region must be the outer group and Territory the inner one.
        Assert.Equal({"Fields.Region", "Fields.Territory"}, report.Groups.Select(Function(group) Assert.Single(group.Grouping).Expression))
        Assert.True(report.Groups(0).GroupHeader.PrintOnEveryPage)
        Assert.Equal(4, Table(report).Rows.Count)
        Dim store = Table(report).Select("Store = 'Progressive Sports'").Single()
        Assert.Equal("North America", store!Region)
        Assert.Equal(1500D, CDec(store!Total))
    End Sub

    <Fact>
    Public Sub FillClearsTheTableFirstOnlyWhenClearBeforeFillIsSet()
        Dim dataSet As New GroupReport.AdventureWorksDataSet()
        Dim adapter As New GroupReport.AdventureWorksDataSetTableAdapters.AdventureWorksDataSetTableAdapter()

        ' ClearBeforeFill starts False, so the second Fill appends another 4 rows, giving 8.
        Assert.Equal(4, adapter.Fill(dataSet.AdventureWorksDataSetTable))
        Assert.Equal(4, adapter.Fill(dataSet.AdventureWorksDataSetTable))
        Assert.Equal(8, dataSet.AdventureWorksDataSetTable.Rows.Count)
        adapter.ClearBeforeFill = True
        ' With the flag set, the 8 rows are cleared before the refill, leaving only the 4 new
        ' ones.
        Assert.Equal(4, adapter.Fill(dataSet.AdventureWorksDataSetTable))
        Assert.Equal(4, dataSet.AdventureWorksDataSetTable.Rows.Count)
    End Sub

    <Fact>
    Public Sub AFailedFillStillCreatesTheReportsWithEmptyTables()
        Dim settings = GroupReport.My.MySettings.Default
        Dim connectionString = settings.AdventureWorksConnectionString
        ' Port 1 makes the connection fail, and the test expects both constructors to still
        ' succeed with empty tables.
        settings("AdventureWorksConnectionString") = "Host=localhost;Port=1;Database=AdventureWorks"
        Try
            Assert.Empty(Table(New GroupReport.GroupReporting()).Rows)
            Assert.Empty(Table(New GroupReport.DeclarativeGrouping()).Rows)
        Finally
            ' The settings object is shared, so the real connection string is restored even when
            ' an assertion fails, keeping it available to the other tests.
            settings("AdventureWorksConnectionString") = connectionString
        End Try
    End Sub
End Class
