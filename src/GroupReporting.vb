''' <summary>
''' Builds a report that groups sales rows by territory, all set up in the constructor after
''' InitializeComponent runs. One group gets a header showing the territory name and a footer
''' showing a label and the summed Total for that territory, both shaded light steel blue. The group
''' is added to the report's Groups, and only then is the dataset table filled through the table
''' adapter, with any load error written to debug output rather than raised.
''' </summary>
Public Class GroupReporting
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
        '
        'Define the Group objects
        '
        Dim grpTerritory As New Telerik.Reporting.Group()
        '
        'Use the Grouping constructor that specifies the field name from the dataset to group by.
        '
        Dim grTerritory As New Telerik.Reporting.Data.Grouping("Territory")
        ' Each distinct Territory value becomes one group, so the header and footer repeat once
        ' per territory.
        grpTerritory.Grouping.Add(grTerritory)
        '
        ' Set up group header
        '
        grpTerritory.GroupHeader = New Telerik.Reporting.GroupHeaderSection()
        grpTerritory.GroupHeader.Height = New Telerik.Reporting.Drawing.Unit(0.3, Telerik.Reporting.Drawing.UnitType.Inch)
        grpTerritory.GroupHeader.Style.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Dim txtTerritory As New Telerik.Reporting.TextBox()
        txtTerritory.Value = "=Territory"
        txtTerritory.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.0, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.25, Telerik.Reporting.Drawing.UnitType.Inch))
        grpTerritory.GroupHeader.KeepTogether = True
        grpTerritory.GroupHeader.Items.Add(txtTerritory)

        '
        ' Set up group footer
        '
        grpTerritory.GroupFooter = New Telerik.Reporting.GroupFooterSection()
        grpTerritory.GroupFooter.Height = New Telerik.Reporting.Drawing.Unit(0.3, Telerik.Reporting.Drawing.UnitType.Inch)
        grpTerritory.GroupFooter.Style.BackgroundColor = System.Drawing.Color.LightSteelBlue
        '
        'Define TextBox for the Group Footer Section
        '
        Dim txtTotalLabel As New Telerik.Reporting.TextBox()
        ' For a territory named North, the label reads "Total sales for North :".
        txtTotalLabel.Value = "=""Total sales for "" + Fields.Territory + "" :"""
        txtTotalLabel.Dock = System.Windows.Forms.DockStyle.Fill
        txtTotalLabel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtTotalLabel.Style.Font.Bold = True

        grpTerritory.GroupFooter.Items.Add(txtTotalLabel)

        'Define the aggregated field for the Group Footer Section
        '
        Dim txtTotal As New Telerik.Reporting.TextBox()
        ' Because this sits in the group footer, the Sum covers only the current territory's rows.
        txtTotal.Value = "=Sum(Fields.Total)"
        txtTotal.Dock = System.Windows.Forms.DockStyle.Fill
        txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        ' C2 shows currency with two decimals, so 1234.5 appears as $1,234.50 under a US culture.
        txtTotal.Format = "{0:C2}"
        txtTotal.Style.Font.Bold = True
        grpTerritory.GroupFooter.Items.Add(txtTotal)

        'Add the Group objects to the Report.Groups collection
        '
        Me.Groups.Add(grpTerritory)

        Try
            ' A failed fill is only logged, so the report still builds, possibly with no rows.
            Me.AdventureWorksDataSetTableAdapter1.Fill(Me.AdventureWorksDataSet.AdventureWorksDataSetTable)
        Catch exc As Exception
            System.Diagnostics.Debug.WriteLine(exc.Message)
        End Try
    End Sub

End Class
