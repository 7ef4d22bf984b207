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
        grpTerritory.Grouping.Add(grTerritory)
        '
        ' Set up group header
        '
        grpTerritory.GroupHeader = New Telerik.Reporting.GroupHeaderSection()
        grpTerritory.GroupHeader.Height = New Telerik.Reporting.Drawing.Unit(0.3, Telerik.Reporting.Drawing.UnitType.Inch)
        grpTerritory.GroupHeader.Style.BackgroundColor = System.Drawing.Color.LightSteelBlue
        ' VB names ignore case, so this local hides the designer field TextBox2 in this
        ' constructor; use Me.TextBox2 for the detail-row box.
        Dim textbox2 As New Telerik.Reporting.TextBox()
        textbox2.Value = "=Territory"
        textbox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.0, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.25, Telerik.Reporting.Drawing.UnitType.Inch))
        grpTerritory.GroupHeader.KeepTogether = True
        grpTerritory.GroupHeader.Items.Add(textbox2)

        '
        ' Set up group footer
        '
        grpTerritory.GroupFooter = New Telerik.Reporting.GroupFooterSection()
        grpTerritory.GroupFooter.Height = New Telerik.Reporting.Drawing.Unit(0.3, Telerik.Reporting.Drawing.UnitType.Inch)
        grpTerritory.GroupFooter.Style.BackgroundColor = System.Drawing.Color.LightSteelBlue
        '
        'Define TextBox for the Group Footer Section
        '
        Dim textbox4 As New Telerik.Reporting.TextBox()
        ' Doubled quotes are VB escapes; the label renders as "Total sales for " plus the
        ' territory name and " :".
        textbox4.Value = "=""Total sales for "" + Fields.Territory + "" :"""
        textbox4.Dock = System.Windows.Forms.DockStyle.Fill
        textbox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        textbox4.Style.Font.Bold = True

        grpTerritory.GroupFooter.Items.Add(textbox4)

        'Define the aggregated field for the Group Footer Section
        '
        Dim textbox3 As New Telerik.Reporting.TextBox()
        ' In the group footer the sum covers only the current territory's rows; C2 shows 1234.5 as
        ' $1,234.50 under en-US.
        textbox3.Value = "=Sum(Fields.Total)"
        textbox3.Dock = System.Windows.Forms.DockStyle.Fill
        textbox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        textbox3.Format = "{0:C2}"
        textbox3.Style.Font.Bold = True
        grpTerritory.GroupFooter.Items.Add(textbox3)

        'Add the Group objects to the Report.Groups collection
        '
        Me.Groups.Add(grpTerritory)

        Try
            ' Must run after InitializeComponent, which creates the dataset and adapter. A failed
            ' fill only reaches debug output; the report is still created.
            Me.AdventureWorksDataSetTableAdapter1.Fill(Me.AdventureWorksDataSet.AdventureWorksDataSetTable)
        Catch exc As Exception
            System.Diagnostics.Debug.WriteLine(exc.Message)
        End Try
    End Sub

End Class
