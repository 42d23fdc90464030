Partial Class rptBillingSale
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim XrSummary120 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary185 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary198 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.XrTableCell90.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Expenses.TotalCostPrice", "{0:c2}")})
        Me.XrTableCell90.Dpi = 254.0!
        Me.XrTableCell90.Name = "XrTableCell90"
        Me.XrTableCell90.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell90.StyleName = "LabelData"
        Me.XrTableCell90.StylePriority.UseBorderColor = False
        Me.XrTableCell90.StylePriority.UseBorders = False
        Me.XrTableCell90.Text = "MaterialCellTotalCost"
        Me.XrTableCell90.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell90.Weight = 0.10799304422960045R
        '
        'XrTableCell91
        '
        Me.XrTableCell91.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell91.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell91.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Expenses.TotalSellPrice", "{0:c2}")})
        Me.XrTableCell91.Dpi = 254.0!
        Me.XrTableCell91.Name = "XrTableCell91"
        Me.XrTableCell91.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell91.StyleName = "LabelData"
        Me.XrTableCell91.StylePriority.UseBorderColor = False
        Me.XrTableCell91.StylePriority.UseBorders = False
        Me.XrTableCell91.Text = "MaterialTotalSell"
        Me.XrTableCell91.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell91.Weight = 0.10955892150869691R
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell170, Me.XrTableCell175})
        Me.XrTableRow26.Dpi = 254.0!
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Weight = 1.0R
        '
        'XrTableCell170
        '
        Me.XrTableCell170.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell170.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell170.Dpi = 254.0!
        Me.XrTableCell170.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell170.Name = "XrTableCell170"
        Me.XrTableCell170.StylePriority.UseBorderColor = False
        Me.XrTableCell170.StylePriority.UseBorders = False
        Me.XrTableCell170.StylePriority.UseFont = False
        Me.XrTableCell170.Text = "Expense Description:"
        Me.XrTableCell170.Weight = 0.18801265542298465R
        '
        'XrTableCell175
        '
        Me.XrTableCell175.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell175.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell175.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Expenses.Description")})
        Me.XrTableCell175.Dpi = 254.0!
        Me.XrTableCell175.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell175.Name = "XrTableCell175"
        Me.XrTableCell175.StylePriority.UseBorderColor = False
        Me.XrTableCell175.StylePriority.UseBorders = False
        Me.XrTableCell175.StylePriority.UseFont = False
        Me.XrTableCell175.Text = "XrTableCell175"
        Me.XrTableCell175.Weight = 0.8114528710334558R
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable28, Me.XrTable3})
        Me.GroupHeader2.Dpi = 254.0!
        Me.GroupHeader2.HeightF = 115.8542!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'XrTable28
        '
        Me.XrTable28.Dpi = 254.0!
        Me.XrTable28.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 55.0!)
        Me.XrTable28.Name = "XrTable28"
        Me.XrTable28.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable28.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow28})
        Me.XrTable28.SizeF = New System.Drawing.SizeF(1834.0!, 55.0!)
        Me.XrTable28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell37, Me.XrTableCell78, Me.XrTableCell79, Me.XrTableCell80, Me.XrTableCell81, Me.XrTableCell168})
        Me.XrTableRow28.Dpi = 254.0!
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow28.Weight = 1.0R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell37.Dpi = 254.0!
        Me.XrTableCell37.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell37.StyleName = "LabelTitle"
        Me.XrTableCell37.StylePriority.UseBorders = False
        Me.XrTableCell37.StylePriority.UseFont = False
        Me.XrTableCell37.StylePriority.UseTextAlignment = False
        Me.XrTableCell37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrTableCell37.Weight = 0.24088059706854673R
        '
        'XrTableCell78
        '
        Me.XrTableCell78.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell78.Dpi = 254.0!
        Me.XrTableCell78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell78.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.StylePriority.UseBorders = False
        Me.XrTableCell78.StylePriority.UseFont = False
        Me.XrTableCell78.StylePriority.UseForeColor = False
        Me.XrTableCell78.StylePriority.UseTextAlignment = False
        Me.XrTableCell78.Text = "Date"
        Me.XrTableCell78.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell78.Weight = 0.26620864660156196R
        '
        'XrTableCell79
        '
        Me.XrTableCell79.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell79.Dpi = 254.0!
        Me.XrTableCell79.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell79.Name = "XrTableCell79"
        Me.XrTableCell79.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell79.StyleName = "LabelTitle"
        Me.XrTableCell79.StylePriority.UseBorders = False
        Me.XrTableCell79.StylePriority.UseForeColor = False
        Me.XrTableCell79.StylePriority.UseTextAlignment = False
        Me.XrTableCell79.Text = "Unit Cost"
        Me.XrTableCell79.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell79.Weight = 0.12660049014149985R
        '
        'XrTableCell80
        '
        Me.XrTableCell80.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell80.Dpi = 254.0!
        Me.XrTableCell80.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell80.StyleName = "LabelTitle"
        Me.XrTableCell80.StylePriority.UseBorders = False
        Me.XrTableCell80.StylePriority.UseForeColor = False
        Me.XrTableCell80.StylePriority.UseTextAlignment = False
        Me.XrTableCell80.Text = "Unit Sell"
        Me.XrTableCell80.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell80.Weight = 0.14824494164616836R
        '
        'XrTableCell81
        '
        Me.XrTableCell81.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell81.Dpi = 254.0!
        Me.XrTableCell81.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell81.StyleName = "LabelTitle"
        Me.XrTableCell81.StylePriority.UseBorders = False
        Me.XrTableCell81.StylePriority.UseForeColor = False
        Me.XrTableCell81.StylePriority.UseTextAlignment = False
        Me.XrTableCell81.Text = "Total Cost"
        Me.XrTableCell81.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell81.Weight = 0.10797112854484181R
        '
        'XrTableCell168
        '
        Me.XrTableCell168.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell168.Dpi = 254.0!
        Me.XrTableCell168.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell168.Name = "XrTableCell168"
        Me.XrTableCell168.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell168.StyleName = "LabelTitle"
        Me.XrTableCell168.StylePriority.UseBorders = False
        Me.XrTableCell168.StylePriority.UseForeColor = False
        Me.XrTableCell168.StylePriority.UseTextAlignment = False
        Me.XrTableCell168.Text = "Total Sell"
        Me.XrTableCell168.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell168.Weight = 0.11009419599738124R
        '
        'XrTable3
        '
        Me.XrTable3.Dpi = 254.0!
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(25.00009!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1834.0!, 55.0!)
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1})
        Me.XrTableRow3.Dpi = 254.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell1.StyleName = "LabelTitle"
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "Expense Details"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrTableCell1.Weight = 0.9999999999999999R
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable26})
        Me.GroupFooter4.Dpi = 254.0!
        Me.GroupFooter4.HeightF = 63.5!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'XrTable26
        '
        Me.XrTable26.Dpi = 254.0!
        Me.XrTable26.LocationFloat = New DevExpress.Utils.PointFloat(25.00041!, 0.0!)
        Me.XrTable26.Name = "XrTable26"
        Me.XrTable26.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable26.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow24})
        Me.XrTable26.SizeF = New System.Drawing.SizeF(1834.0!, 56.0!)
        Me.XrTable26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell102, Me.XrTableCell104, Me.XrTableCell105, Me.XrTableCell106})
        Me.XrTableRow24.Dpi = 254.0!
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow24.Weight = 1.0R
        '
        'XrTableCell102
        '
        Me.XrTableCell102.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell102.Dpi = 254.0!
        Me.XrTableCell102.Name = "XrTableCell102"
        Me.XrTableCell102.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell102.StyleName = "LabelData"
        Me.XrTableCell102.StylePriority.UseBorders = False
        Me.XrTableCell102.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell102.Weight = 0.2993453743963329R
        '
        'XrTableCell104
        '
        Me.XrTableCell104.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell104.Dpi = 254.0!
        Me.XrTableCell104.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell104.Name = "XrTableCell104"
        Me.XrTableCell104.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell104.StyleName = "LabelData"
        Me.XrTableCell104.StylePriority.UseBorders = False
        Me.XrTableCell104.StylePriority.UseFont = False
        Me.XrTableCell104.Text = "Expense Total:"
        Me.XrTableCell104.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell104.Weight = 0.48298636993069194R
        '
        'XrTableCell105
        '
        Me.XrTableCell105.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell105.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Expenses.TotalCostPrice")})
        Me.XrTableCell105.Dpi = 254.0!
        Me.XrTableCell105.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell105.Name = "XrTableCell105"
        Me.XrTableCell105.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell105.StyleName = "LabelData"
        Me.XrTableCell105.StylePriority.UseBorders = False
        Me.XrTableCell105.StylePriority.UseFont = False
        XrSummary120.FormatString = "{0:c2}"
        XrSummary120.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell105.Summary = XrSummary120
        Me.XrTableCell105.Text = "XrTableCell55"
        Me.XrTableCell105.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell105.Weight = 0.10805079355239183R
        '
        'XrTableCell106
        '
        Me.XrTableCell106.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell106.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Expenses.TotalSellPrice")})
        Me.XrTableCell106.Dpi = 254.0!
        Me.XrTableCell106.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell106.Name = "XrTableCell106"
        Me.XrTableCell106.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell106.StyleName = "LabelData"
        Me.XrTableCell106.StylePriority.UseBorders = False
        Me.XrTableCell106.StylePriority.UseFont = False
        XrSummary7.FormatString = "{0:c2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell106.Summary = XrSummary7
        Me.XrTableCell106.Text = "XrTableCell30"
        Me.XrTableCell106.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell106.Weight = 0.10961746212058325R
        '
        'DetailReport1
        '
        Me.DetailReport1.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail3, Me.GroupHeader3, Me.GroupFooter6})
        Me.DetailReport1.DataMember = "InstallJob.Actions"
        Me.DetailReport1.DataSource = Me.dataSale
        Me.DetailReport1.Dpi = 254.0!
        Me.DetailReport1.Level = 2
        Me.DetailReport1.Name = "DetailReport1"
        Me.DetailReport1.PrintOnEmptyDataSource = False
        '
        'Detail3
        '
        Me.Detail3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable17})
        Me.Detail3.Dpi = 254.0!
        Me.Detail3.HeightF = 112.0!
        Me.Detail3.Name = "Detail3"
        '
        'XrTable17
        '
        Me.XrTable17.Dpi = 254.0!
        Me.XrTable17.LocationFloat = New DevExpress.Utils.PointFloat(25.00041!, 0.0!)
        Me.XrTable17.Name = "XrTable17"
        Me.XrTable17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable17.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow20, Me.XrTableRow25})
        Me.XrTable17.SizeF = New System.Drawing.SizeF(1834.0!, 112.0!)
        Me.XrTable17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell120, Me.XrTableCell119, Me.XrTableCell83, Me.XrTableCell84, Me.XrTableCell4, Me.XrTableCell85, Me.XrTableCell86})
        Me.XrTableRow20.Dpi = 254.0!
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow20.Weight = 1.0R
        '
        'XrTableCell120
        '
        Me.XrTableCell120.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell120.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell120.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Actions.DateOfAction")})
        Me.XrTableCell120.Dpi = 254.0!
        Me.XrTableCell120.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell120.Name = "XrTableCell120"
        Me.XrTableCell120.StylePriority.UseBorderColor = False
        Me.XrTableCell120.StylePriority.UseBorders = False
        Me.XrTableCell120.StylePriority.UseFont = False
        Me.XrTableCell120.StylePriority.UseForeColor = False
        Me.XrTableCell120.Text = "XrTableCell120"
        Me.XrTableCell120.Weight = 0.19405998506655509R
        '
        'XrTableCell119
        '
        Me.XrTableCell119.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell119.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell119.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Actions.Technician.Fullname")})
        Me.XrTableCell119.Dpi = 254.0!
        Me.XrTableCell119.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell119.Name = "XrTableCell119"
        Me.XrTableCell119.StylePriority.UseBorderColor = False
        Me.XrTableCell119.StylePriority.UseBorders = False
        Me.XrTableCell119.StylePriority.UseFont = False
        Me.XrTableCell119.StylePriority.UseForeColor = False
        Me.XrTableCell119.StylePriority.UseTextAlignment = False
        Me.XrTableCell119.Text = "XrTableCell119"
        Me.XrTableCell119.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell119.Weight = 0.19518285250276982R
        '
        'XrTableCell83
        '
        Me.XrTableCell83.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell83.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell83.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Actions.UnitCostPrice", "{0:c2}")})
        Me.XrTableCell83.Dpi = 254.0!
        Me.XrTableCell83.Name = "XrTableCell83"
        Me.XrTableCell83.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell83.StyleName = "LabelData"
        Me.XrTableCell83.StylePriority.UseBorderColor = False
        Me.XrTableCell83.StylePriority.UseBorders = False
        Me.XrTableCell83.Text = "MaterialCellUnitCost"
        Me.XrTableCell83.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell83.Weight = 0.13918922411122772R
        '
        'XrTableCell84
        '
        Me.XrTableCell84.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell84.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell84.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Actions.UnitSellPrice", "{0:c2}")})
        Me.XrTableCell84.Dpi = 254.0!
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell84.StyleName = "LabelData"
        Me.XrTableCell84.StylePriority.UseBorderColor = False
        Me.XrTableCell84.StylePriority.UseBorders = False
        Me.XrTableCell84.Text = "MaterialCellUnitSell"
        Me.XrTableCell84.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell84.Weight = 0.1259227045927771R
        '
        'XrTableCell85
        '
        Me.XrTableCell85.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell85.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell85.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Actions.TotalCostPrice", "{0:c2}")})
        Me.XrTableCell85.Dpi = 254.0!
        Me.XrTableCell85.Name = "XrTableCell85"
        Me.XrTableCell85.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell85.StyleName = "LabelData"
        Me.XrTableCell85.StylePriority.UseBorderColor = False
        Me.XrTableCell85.StylePriority.UseBorders = False
        Me.XrTableCell85.Text = "MaterialCellTotalCost"
        Me.XrTableCell85.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell85.Weight = 0.15424906533653907R
        '
        'XrTableCell86
        '
        Me.XrTableCell86.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell86.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell86.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Actions.TotalSellPrice", "{0:c2}")})
        Me.XrTableCell86.Dpi = 254.0!
        Me.XrTableCell86.Name = "XrTableCell86"
        Me.XrTableCell86.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell86.StyleName = "LabelData"
        Me.XrTableCell86.StylePriority.UseBorderColor = False
        Me.XrTableCell86.StylePriority.UseBorders = False
        Me.XrTableCell86.Text = "MaterialTotalSell"
        Me.XrTableCell86.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell86.Weight = 0.15099527563108822R
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell164, Me.XrTableCell163})
        Me.XrTableRow25.Dpi = 254.0!
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Weight = 1.0R
        '
        'XrTableCell164
        '
        Me.XrTableCell164.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell164.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell164.Dpi = 254.0!
        Me.XrTableCell164.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell164.Name = "XrTableCell164"
        Me.XrTableCell164.StylePriority.UseBorderColor = False
        Me.XrTableCell164.StylePriority.UseBorders = False
        Me.XrTableCell164.StylePriority.UseFont = False
        Me.XrTableCell164.Text = "Action Description:"
        Me.XrTableCell164.Weight = 0.18801247251747927R
        '
        'XrTableCell163
        '
        Me.XrTableCell163.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell163.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell163.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Actions.Description")})
        Me.XrTableCell163.Dpi = 254.0!
        Me.XrTableCell163.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell163.Name = "XrTableCell163"
        Me.XrTableCell163.StylePriority.UseBorderColor = False
        Me.XrTableCell163.StylePriority.UseBorders = False
        Me.XrTableCell163.StylePriority.UseFont = False
        Me.XrTableCell163.Text = "XrTableCell163"
        Me.XrTableCell163.Weight = 0.811453053938961R
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable29, Me.XrTable5})
        Me.GroupHeader3.Dpi = 254.0!
        Me.GroupHeader3.HeightF = 110.5!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'XrTable29
        '
        Me.XrTable29.Dpi = 254.0!
        Me.XrTable29.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 55.5!)
        Me.XrTable29.Name = "XrTable29"
        Me.XrTable29.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable29.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow29})
        Me.XrTable29.SizeF = New System.Drawing.SizeF(1834.0!, 55.0!)
        Me.XrTable29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.XrTableCell18, Me.XrTableCell38, Me.XrTableCell118, Me.XrTableCell2, Me.XrTableCell169, Me.XrTableCell171})
        Me.XrTableRow29.Dpi = 254.0!
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow29.Weight = 1.0R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell17.Dpi = 254.0!
        Me.XrTableCell17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell17.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.StylePriority.UseForeColor = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "Date"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrTableCell17.Weight = 0.19416400164446065R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell18.Dpi = 254.0!
        Me.XrTableCell18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell18.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.StylePriority.UseForeColor = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = "Tech"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrTableCell18.Weight = 0.19675140318455195R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell38.Dpi = 254.0!
        Me.XrTableCell38.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell38.StyleName = "LabelTitle"
        Me.XrTableCell38.StylePriority.UseBorders = False
        Me.XrTableCell38.StylePriority.UseForeColor = False
        Me.XrTableCell38.StylePriority.UseTextAlignment = False
        Me.XrTableCell38.Text = "Unit Cost"
        Me.XrTableCell38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell38.Weight = 0.13746062541856888R
        '
        'XrTableCell118
        '
        Me.XrTableCell118.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell118.Dpi = 254.0!
        Me.XrTableCell118.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell118.Name = "XrTableCell118"
        Me.XrTableCell118.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell118.StyleName = "LabelTitle"
        Me.XrTableCell118.StylePriority.UseBorders = False
        Me.XrTableCell118.StylePriority.UseForeColor = False
        Me.XrTableCell118.StylePriority.UseTextAlignment = False
        Me.XrTableCell118.Text = "Unit Sell"
        Me.XrTableCell118.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell118.Weight = 0.12593137126790746R
        '
        'XrTableCell169
        '
        Me.XrTableCell169.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell169.Dpi = 254.0!
        Me.XrTableCell169.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell169.Name = "XrTableCell169"
        Me.XrTableCell169.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell169.StyleName = "LabelTitle"
        Me.XrTableCell169.StylePriority.UseBorders = False
        Me.XrTableCell169.StylePriority.UseForeColor = False
        Me.XrTableCell169.StylePriority.UseTextAlignment = False
        Me.XrTableCell169.Text = "Total Cost"
        Me.XrTableCell169.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell169.Weight = 0.15429181831924482R
        '
        'XrTableCell171
        '
        Me.XrTableCell171.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell171.Dpi = 254.0!
        Me.XrTableCell171.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell171.Name = "XrTableCell171"
        Me.XrTableCell171.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell171.StyleName = "LabelTitle"
        Me.XrTableCell171.StylePriority.UseBorders = False
        Me.XrTableCell171.StylePriority.UseForeColor = False
        Me.XrTableCell171.StylePriority.UseTextAlignment = False
        Me.XrTableCell171.Text = "Total Sell"
        Me.XrTableCell171.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell171.Weight = 0.1515525754787062R
        '
        'XrTable5
        '
        Me.XrTable5.Dpi = 254.0!
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(25.00041!, 0.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(1834.0!, 55.0!)
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell39})
        Me.XrTableRow5.Dpi = 254.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell39.Dpi = 254.0!
        Me.XrTableCell39.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell39.StyleName = "LabelTitle"
        Me.XrTableCell39.StylePriority.UseBorders = False
        Me.XrTableCell39.StylePriority.UseFont = False
        Me.XrTableCell39.StylePriority.UseTextAlignment = False
        Me.XrTableCell39.Text = "Action Details"
        Me.XrTableCell39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrTableCell39.Weight = 1.0R
        '
        'GroupFooter6
        '
        Me.GroupFooter6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable20})
        Me.GroupFooter6.Dpi = 254.0!
        Me.GroupFooter6.HeightF = 60.85417!
        Me.GroupFooter6.Name = "GroupFooter6"
        '
        'XrTable20
        '
        Me.XrTable20.Dpi = 254.0!
        Me.XrTable20.LocationFloat = New DevExpress.Utils.PointFloat(25.00041!, 0.0!)
        Me.XrTable20.Name = "XrTable20"
        Me.XrTable20.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable20.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow23})
        Me.XrTable20.SizeF = New System.Drawing.SizeF(1834.0!, 56.0!)
        Me.XrTable20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell97, Me.XrTableCell99, Me.XrTableCell5, Me.XrTableCell100, Me.XrTableCell101})
        Me.XrTableRow23.Dpi = 254.0!
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow23.Weight = 1.0R
        '
        'XrTableCell97
        '
        Me.XrTableCell97.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell97.Dpi = 254.0!
        Me.XrTableCell97.Name = "XrTableCell97"
        Me.XrTableCell97.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell97.StyleName = "LabelData"
        Me.XrTableCell97.StylePriority.UseBorders = False
        Me.XrTableCell97.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell97.Weight = 0.2993454409559363R
        '
        'XrTableCell99
        '
        Me.XrTableCell99.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell99.Dpi = 254.0!
        Me.XrTableCell99.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell99.Name = "XrTableCell99"
        Me.XrTableCell99.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell99.StyleName = "LabelData"
        Me.XrTableCell99.StylePriority.UseBorders = False
        Me.XrTableCell99.StylePriority.UseFont = False
        Me.XrTableCell99.Text = "Action Total:"
        Me.XrTableCell99.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell99.Weight = 0.35496163531714237R
        '
        'XrTableCell100
        '
        Me.XrTableCell100.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell100.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Actions.TotalCostPrice")})
        Me.XrTableCell100.Dpi = 254.0!
        Me.XrTableCell100.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell100.Name = "XrTableCell100"
        Me.XrTableCell100.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell100.StyleName = "LabelData"
        Me.XrTableCell100.StylePriority.UseBorders = False
        Me.XrTableCell100.StylePriority.UseFont = False
        XrSummary185.FormatString = "{0:c2}"
        XrSummary185.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell100.Summary = XrSummary185
        Me.XrTableCell100.Text = "XrTableCell55"
        Me.XrTableCell100.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell100.Weight = 0.152602798406427R
        '
        'XrTableCell101
        '
        Me.XrTableCell101.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell101.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Actions.TotalSellPrice")})
        Me.XrTableCell101.Dpi = 254.0!
        Me.XrTableCell101.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell101.Name = "XrTableCell101"
        Me.XrTableCell101.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell101.StyleName = "LabelData"
        Me.XrTableCell101.StylePriority.UseBorders = False
        Me.XrTableCell101.StylePriority.UseFont = False
        XrSummary198.FormatString = "{0:c2}"
        XrSummary198.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell101.Summary = XrSummary198
        Me.XrTableCell101.Text = "XrTableCell30"
        Me.XrTableCell101.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell101.Weight = 0.15001461528647747R
        '
        'DetailReport4
        '
        Me.DetailReport4.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail8, Me.GroupHeader4, Me.GroupFooter7})
        Me.DetailReport4.DataMember = "InstallJob.Materials"
        Me.DetailReport4.DataSource = Me.dataSale
        Me.DetailReport4.Dpi = 254.0!
        Me.DetailReport4.Level = 0
        Me.DetailReport4.Name = "DetailReport4"
        Me.DetailReport4.PrintOnEmptyDataSource = False
        '
        'Detail8
        '
        Me.Detail8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable12})
        Me.Detail8.Dpi = 254.0!
        Me.Detail8.HeightF = 112.0!
    End Sub

End Class
