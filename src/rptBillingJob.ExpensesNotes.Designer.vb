Partial Class rptBillingJob
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail4, Me.GroupHeader4, Me.GroupFooter4})
        Me.DetailReport.DataMember = "Expenses"
        Me.DetailReport.DataSource = Me.xpcDesign
        Me.DetailReport.Dpi = 254.0!
        Me.DetailReport.Level = 2
        Me.DetailReport.Name = "DetailReport"
        Me.DetailReport.PrintOnEmptyDataSource = False
        '
        'Detail4
        '
        Me.Detail4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable12})
        Me.Detail4.Dpi = 254.0!
        Me.Detail4.HeightF = 55.0!
        Me.Detail4.Name = "Detail4"
        '
        'XrTable12
        '
        Me.XrTable12.Dpi = 254.0!
        Me.XrTable12.LocationFloat = New DevExpress.Utils.PointFloat(17.99979!, 0.0!)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12})
        Me.XrTable12.SizeF = New System.Drawing.SizeF(1834.0!, 55.0!)
        Me.XrTable12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell51, Me.XrTableCell52, Me.XrTableCell53})
        Me.XrTableRow12.Dpi = 254.0!
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow12.Weight = 1.0R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell51.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell51.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Expenses.Description")})
        Me.XrTableCell51.Dpi = 254.0!
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell51.StyleName = "LabelData"
        Me.XrTableCell51.StylePriority.UseBorderColor = False
        Me.XrTableCell51.StylePriority.UseBorders = False
        Me.XrTableCell51.Text = "Job Expenses:"
        Me.XrTableCell51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell51.Weight = 0.7819347284177036R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell52.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell52.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Expenses.UnitCostPrice", "{0:c2}")})
        Me.XrTableCell52.Dpi = 254.0!
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell52.StyleName = "LabelData"
        Me.XrTableCell52.StylePriority.UseBorderColor = False
        Me.XrTableCell52.StylePriority.UseBorders = False
        Me.XrTableCell52.Text = "Total Cost"
        Me.XrTableCell52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell52.Weight = 0.1090326346983625R
        '
        'XrTableCell53
        '
        Me.XrTableCell53.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell53.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell53.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Expenses.UnitSellPrice", "{0:c2}")})
        Me.XrTableCell53.Dpi = 254.0!
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell53.StyleName = "LabelData"
        Me.XrTableCell53.StylePriority.UseBorderColor = False
        Me.XrTableCell53.StylePriority.UseBorders = False
        Me.XrTableCell53.Text = "Total Sell"
        Me.XrTableCell53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell53.Weight = 0.10903263688393386R
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11})
        Me.GroupHeader4.Dpi = 254.0!
        Me.GroupHeader4.HeightF = 80.00008!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'XrTable11
        '
        Me.XrTable11.Dpi = 254.0!
        Me.XrTable11.LocationFloat = New DevExpress.Utils.PointFloat(17.99979!, 25.00009!)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11})
        Me.XrTable11.SizeF = New System.Drawing.SizeF(1834.0!, 54.99999!)
        Me.XrTable11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell49, Me.XrTableCell54, Me.XrTableCell57})
        Me.XrTableRow11.Dpi = 254.0!
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow11.Weight = 1.0R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell49.Dpi = 254.0!
        Me.XrTableCell49.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell49.StyleName = "LabelTitle"
        Me.XrTableCell49.StylePriority.UseBorders = False
        Me.XrTableCell49.StylePriority.UseFont = False
        Me.XrTableCell49.StylePriority.UseTextAlignment = False
        Me.XrTableCell49.Text = "Job Expenses:"
        Me.XrTableCell49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrTableCell49.Weight = 0.7819347284177036R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell54.Dpi = 254.0!
        Me.XrTableCell54.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell54.StyleName = "LabelTitle"
        Me.XrTableCell54.StylePriority.UseBorders = False
        Me.XrTableCell54.StylePriority.UseForeColor = False
        Me.XrTableCell54.StylePriority.UseTextAlignment = False
        Me.XrTableCell54.Text = "Total Cost"
        Me.XrTableCell54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell54.Weight = 0.1090326346983625R
        '
        'XrTableCell57
        '
        Me.XrTableCell57.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell57.Dpi = 254.0!
        Me.XrTableCell57.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell57.StyleName = "LabelTitle"
        Me.XrTableCell57.StylePriority.UseBorders = False
        Me.XrTableCell57.StylePriority.UseForeColor = False
        Me.XrTableCell57.StylePriority.UseTextAlignment = False
        Me.XrTableCell57.Text = "Total Sell"
        Me.XrTableCell57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell57.Weight = 0.10903263688393386R
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable13})
        Me.GroupFooter4.Dpi = 254.0!
        Me.GroupFooter4.HeightF = 101.0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'XrTable13
        '
        Me.XrTable13.Dpi = 254.0!
        Me.XrTable13.LocationFloat = New DevExpress.Utils.PointFloat(17.99979!, 5.000018!)
        Me.XrTable13.Name = "XrTable13"
        Me.XrTable13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable13.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13})
        Me.XrTable13.SizeF = New System.Drawing.SizeF(1834.0!, 55.0!)
        Me.XrTable13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell58, Me.XrTableCell59, Me.XrTableCell60})
        Me.XrTableRow13.Dpi = 254.0!
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow13.Weight = 1.0R
        '
        'XrTableCell58
        '
        Me.XrTableCell58.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell58.Dpi = 254.0!
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell58.StyleName = "LabelData"
        Me.XrTableCell58.StylePriority.UseBorders = False
        Me.XrTableCell58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell58.Weight = 0.7819347284177036R
        '
        'XrTableCell59
        '
        Me.XrTableCell59.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell59.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Expenses.UnitCostPrice")})
        Me.XrTableCell59.Dpi = 254.0!
        Me.XrTableCell59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell59.StyleName = "LabelData"
        Me.XrTableCell59.StylePriority.UseBorders = False
        Me.XrTableCell59.StylePriority.UseFont = False
        XrSummary3.FormatString = "{0:c2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell59.Summary = XrSummary3
        Me.XrTableCell59.Text = "XrTableCell59"
        Me.XrTableCell59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell59.Weight = 0.1090326346983625R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell60.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Expenses.UnitSellPrice")})
        Me.XrTableCell60.Dpi = 254.0!
        Me.XrTableCell60.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell60.StyleName = "LabelData"
        Me.XrTableCell60.StylePriority.UseBorders = False
        Me.XrTableCell60.StylePriority.UseFont = False
        XrSummary4.FormatString = "{0:c2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell60.Summary = XrSummary4
        Me.XrTableCell60.Text = "XrTableCell60"
        Me.XrTableCell60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell60.Weight = 0.10903263688393386R
        '
        'XrCrossBandBox1
        '
        Me.XrCrossBandBox1.Dpi = 254.0!
        Me.XrCrossBandBox1.EndBand = Nothing
        Me.XrCrossBandBox1.EndPointFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrCrossBandBox1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrCrossBandBox1.Name = "XrCrossBandBox1"
        Me.XrCrossBandBox1.StartBand = Nothing
        Me.XrCrossBandBox1.StartPointFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrCrossBandBox1.WidthF = 50.27083!
        '
        'XrCrossBandBox2
        '
        Me.XrCrossBandBox2.Dpi = 254.0!
        Me.XrCrossBandBox2.EndBand = Me.GroupFooter3
        Me.XrCrossBandBox2.EndPointFloat = New DevExpress.Utils.PointFloat(0.0001614888!, 71.33157!)
        Me.XrCrossBandBox2.LocationFloat = New DevExpress.Utils.PointFloat(0.0001614888!, 0.0!)
        Me.XrCrossBandBox2.Name = "XrCrossBandBox2"
        Me.XrCrossBandBox2.StartBand = Me.GroupHeader3
        Me.XrCrossBandBox2.StartPointFloat = New DevExpress.Utils.PointFloat(0.0001614888!, 0.0!)
        Me.XrCrossBandBox2.WidthF = 1870.0!
        '
        'DetailReport1
        '
        Me.DetailReport1.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail3, Me.GroupHeader5, Me.GroupFooter6})
        Me.DetailReport1.DataMember = "Notes"
        Me.DetailReport1.DataSource = Me.xpcDesign
        Me.DetailReport1.Dpi = 254.0!
        Me.DetailReport1.Expanded = False
        Me.DetailReport1.FilterString = "[IsVisibleOnBillingReport] = True"
        Me.DetailReport1.Level = 4
        Me.DetailReport1.Name = "DetailReport1"
        Me.DetailReport1.PrintOnEmptyDataSource = False
        '
        'Detail3
        '
        Me.Detail3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable15})
        Me.Detail3.Dpi = 254.0!
        Me.Detail3.HeightF = 74.0!
        Me.Detail3.Name = "Detail3"
        '
        'XrTable15
        '
        Me.XrTable15.Dpi = 254.0!
        Me.XrTable15.LocationFloat = New DevExpress.Utils.PointFloat(17.99939!, 0.0!)
        Me.XrTable15.Name = "XrTable15"
        Me.XrTable15.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable15.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18})
        Me.XrTable15.SizeF = New System.Drawing.SizeF(1834.0!, 56.0!)
        Me.XrTable15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell68, Me.XrTableCell70, Me.XrTableCell69})
        Me.XrTableRow18.Dpi = 254.0!
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow18.Weight = 1.0R
        '
        'XrTableCell68
        '
        Me.XrTableCell68.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell68.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell68.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Notes.NoteBy.Initials")})
        Me.XrTableCell68.Dpi = 254.0!
        Me.XrTableCell68.Name = "XrTableCell68"
        Me.XrTableCell68.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell68.StyleName = "LabelData"
        Me.XrTableCell68.StylePriority.UseBorderColor = False
        Me.XrTableCell68.StylePriority.UseBorders = False
        Me.XrTableCell68.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell68.Weight = 0.07300821938810442R
        '
        'XrTableCell70
        '
        Me.XrTableCell70.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell70.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell70.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Notes.CallDate", "{0:dd/MM/yy HH:mm}")})
        Me.XrTableCell70.Dpi = 254.0!
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.StyleName = "LabelData"
        Me.XrTableCell70.StylePriority.UseBorderColor = False
        Me.XrTableCell70.StylePriority.UseBorders = False
        Me.XrTableCell70.Text = "XrTableCell70"
        Me.XrTableCell70.Weight = 0.167068671984331R
        '
        'XrTableCell69
        '
        Me.XrTableCell69.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell69.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell69.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Notes.Notes", "{0:c2}")})
        Me.XrTableCell69.Dpi = 254.0!
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell69.StyleName = "LabelData"
        Me.XrTableCell69.StylePriority.UseBorderColor = False
        Me.XrTableCell69.StylePriority.UseBorders = False
        Me.XrTableCell69.StylePriority.UseTextAlignment = False
        Me.XrTableCell69.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell69.Weight = 0.7593886350840049R
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable14})
        Me.GroupHeader5.Dpi = 254.0!
        Me.GroupHeader5.HeightF = 101.0!
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'XrTable14
        '
        Me.XrTable14.Dpi = 254.0!
        Me.XrTable14.LocationFloat = New DevExpress.Utils.PointFloat(17.99979!, 25.00001!)
        Me.XrTable14.Name = "XrTable14"
        Me.XrTable14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable14.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17})
        Me.XrTable14.SizeF = New System.Drawing.SizeF(1834.0!, 55.0!)
        Me.XrTable14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell67})
        Me.XrTableRow17.Dpi = 254.0!
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow17.Weight = 1.0R
        '
        'XrTableCell67
        '
        Me.XrTableCell67.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell67.Dpi = 254.0!
        Me.XrTableCell67.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell67.StyleName = "LabelTitle"
        Me.XrTableCell67.StylePriority.UseBorders = False
        Me.XrTableCell67.StylePriority.UseFont = False
        Me.XrTableCell67.StylePriority.UseTextAlignment = False
        Me.XrTableCell67.Text = "Notes:"
        Me.XrTableCell67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrTableCell67.Weight = 1.0R
        '
        'GroupFooter6
        '
        Me.GroupFooter6.Dpi = 254.0!
        Me.GroupFooter6.HeightF = 53.0!
        Me.GroupFooter6.Name = "GroupFooter6"
        '
        'XrCrossBandBox3
        '
        Me.XrCrossBandBox3.Dpi = 254.0!
        Me.XrCrossBandBox3.EndBand = Me.GroupFooter1
        Me.XrCrossBandBox3.EndPointFloat = New DevExpress.Utils.PointFloat(0.0!, 73.43754!)
        Me.XrCrossBandBox3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 5.291667!)
        Me.XrCrossBandBox3.Name = "XrCrossBandBox3"
        Me.XrCrossBandBox3.StartBand = Me.GroupHeader2
        Me.XrCrossBandBox3.StartPointFloat = New DevExpress.Utils.PointFloat(0.0!, 5.291667!)
        Me.XrCrossBandBox3.WidthF = 1871.0!
        '
        'XrCrossBandBox4
        '
        Me.XrCrossBandBox4.Dpi = 254.0!
        Me.XrCrossBandBox4.EndBand = Me.GroupFooter2
        Me.XrCrossBandBox4.EndPointFloat = New DevExpress.Utils.PointFloat(0.0!, 66.08318!)
        Me.XrCrossBandBox4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 7.9375!)
        Me.XrCrossBandBox4.Name = "XrCrossBandBox4"
        Me.XrCrossBandBox4.StartBand = Me.Detail1
        Me.XrCrossBandBox4.StartPointFloat = New DevExpress.Utils.PointFloat(0.0!, 7.9375!)
        Me.XrCrossBandBox4.WidthF = 1871.0!
        '
        'XrCrossBandBox6
        '
        Me.XrCrossBandBox6.Dpi = 254.0!
        Me.XrCrossBandBox6.EndBand = Me.GroupFooter4
        Me.XrCrossBandBox6.EndPointFloat = New DevExpress.Utils.PointFloat(0.0!, 76.85416!)
        Me.XrCrossBandBox6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.645833!)
        Me.XrCrossBandBox6.Name = "XrCrossBandBox6"
        Me.XrCrossBandBox6.StartBand = Me.GroupHeader4
        Me.XrCrossBandBox6.StartPointFloat = New DevExpress.Utils.PointFloat(0.0!, 2.645833!)
        Me.XrCrossBandBox6.WidthF = 1871.313!
        '
        'XrCrossBandBox5
        '
        Me.XrCrossBandBox5.Dpi = 254.0!
        Me.XrCrossBandBox5.EndBand = Me.GroupFooter6
        Me.XrCrossBandBox5.EndPointFloat = New DevExpress.Utils.PointFloat(0.0!, 26.45833!)
        Me.XrCrossBandBox5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.58333!)
        Me.XrCrossBandBox5.Name = "XrCrossBandBox5"
        Me.XrCrossBandBox5.StartBand = Me.GroupHeader5
        Me.XrCrossBandBox5.StartPointFloat = New DevExpress.Utils.PointFloat(0.0!, 10.58333!)
        Me.XrCrossBandBox5.WidthF = 1871.0!
        '
        'TaxAmount
        '
        Me.TaxAmount.DataSource = Me.xpcDesign
        Me.TaxAmount.Expression = "[TotalSellPrice] * [TaxRate]"
        Me.TaxAmount.Name = "TaxAmount"
        '
        'TotalSellPriceInc
        '
        Me.TotalSellPriceInc.DataSource = Me.xpcDesign
        Me.TotalSellPriceInc.Expression = "([TotalSellPrice] * [TaxRate]) + [TotalSellPrice]"
        Me.TotalSellPriceInc.Name = "TotalSellPriceInc"
        '
        'rptBillingJob
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportFooter, Me.JobFooter, Me.JobHeader, Me.TopMarginBand1, Me.BottomMarginBand1, Me.MaterialReport, Me.SaleReport, Me.ActionReport, Me.DetailReport, Me.DetailReport1})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.TaxAmount, Me.TotalSellPriceInc})
        Me.CrossBandControls.AddRange(New DevExpress.XtraReports.UI.XRCrossBandControl() {Me.XrCrossBandBox5, Me.XrCrossBandBox6, Me.XrCrossBandBox4, Me.XrCrossBandBox3, Me.XrCrossBandBox2, Me.XrCrossBandBox1})
        Me.DataSource = Me.xpcDesign
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(170, 56, 69, 69)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.LabelData, Me.LabelTitle, Me.ReportTitle})
        Me.Version = "10.2"
        CType(Me.TableSite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableBilling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xpcDesign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
