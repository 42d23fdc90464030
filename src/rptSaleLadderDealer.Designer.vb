<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptSaleLadderDealer
  Inherits DevExpress.XtraReports.UI.XtraReport

  'XtraReport overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Required by the Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Designer
  'It can be modified using the Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
    Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
    Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
    Me.SalesView = New DevExpress.Xpo.XPView()
    Me.UnitReport = New DevExpress.XtraReports.UI.DetailReportBand()
    Me.SaleCountRankDetail = New DevExpress.XtraReports.UI.DetailBand()
    Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
    Me.SaleCountRank = New DevExpress.XtraReports.UI.XRLabel()
    Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
    Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
    Me.SalePriceReport = New DevExpress.XtraReports.UI.DetailReportBand()
    Me.SalePriceRankDetail = New DevExpress.XtraReports.UI.DetailBand()
    Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
    Me.SalePriceRank = New DevExpress.XtraReports.UI.XRLabel()
    Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
    Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle()
    Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
    Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
    CType(Me.SalesView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.Dpi = 254.0!
    Me.Detail.HeightF = 0.0!
    Me.Detail.Name = "Detail"
    Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
    Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("TotalSalePrice", DevExpress.XtraReports.UI.XRColumnSortOrder.Descending)})
    Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'PageHeader
    '
    Me.PageHeader.Dpi = 254.0!
    Me.PageHeader.HeightF = 0.0!
    Me.PageHeader.Name = "PageHeader"
    Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
    Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'PageFooter
    '
    Me.PageFooter.Dpi = 254.0!
    Me.PageFooter.HeightF = 0.0!
    Me.PageFooter.Name = "PageFooter"
    Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
    Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'SalesView
    '
    Me.SalesView.ObjectType = GetType(Global.Expand.Data.Objects.Sale)
    Me.SalesView.Properties.AddRange(New DevExpress.Xpo.ViewProperty() {New DevExpress.Xpo.ViewProperty("Dealer.TradingName", DevExpress.Xpo.SortDirection.None, "[Dealer.TradingName]", True, True), New DevExpress.Xpo.ViewProperty("TotalSalePrice", DevExpress.Xpo.SortDirection.None, "Sum([TotalSalePrice])", False, True), New DevExpress.Xpo.ViewProperty("SaleCount", DevExpress.Xpo.SortDirection.None, "Count()", False, True)})
    '
    'UnitReport
    '
    Me.UnitReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.SaleCountRankDetail, Me.GroupHeader2})
    Me.UnitReport.DataSource = Me.SalesView
    Me.UnitReport.Dpi = 254.0!
    Me.UnitReport.Level = 0
    Me.UnitReport.Name = "UnitReport"
    Me.UnitReport.PrintOnEmptyDataSource = False
    '
    'SaleCountRankDetail
    '
    Me.SaleCountRankDetail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrLabel5, Me.SaleCountRank})
    Me.SaleCountRankDetail.Dpi = 254.0!
    Me.SaleCountRankDetail.HeightF = 64.0!
    Me.SaleCountRankDetail.MultiColumn.ColumnCount = 2
    Me.SaleCountRankDetail.Name = "SaleCountRankDetail"
    Me.SaleCountRankDetail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("SaleCount", DevExpress.XtraReports.UI.XRColumnSortOrder.Descending)})
    '
    'XrLabel4
    '
    Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SaleCount")})
    Me.XrLabel4.Dpi = 254.0!
    Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(741.0!, 0.0!)
    Me.XrLabel4.Name = "XrLabel4"
    Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.XrLabel4.SizeF = New System.Drawing.SizeF(212.0!, 64.0!)
    Me.XrLabel4.StylePriority.UseTextAlignment = False
    Me.XrLabel4.Text = "XrLabel2"
    Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
    '
    'XrLabel5
    '
    Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Dealer.TradingName")})
    Me.XrLabel5.Dpi = 254.0!
    Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(85.0!, 0.0!)
    Me.XrLabel5.Name = "XrLabel5"
    Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.XrLabel5.SizeF = New System.Drawing.SizeF(656.0!, 64.0!)
    Me.XrLabel5.Text = "XrLabel1"
    '
    'SaleCountRank
    '
    Me.SaleCountRank.Dpi = 254.0!
    Me.SaleCountRank.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
    Me.SaleCountRank.Name = "SaleCountRank"
    Me.SaleCountRank.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.SaleCountRank.SizeF = New System.Drawing.SizeF(84.0!, 64.0!)
    Me.SaleCountRank.StylePriority.UseTextAlignment = False
    Me.SaleCountRank.Text = "SaleCountRank"
    Me.SaleCountRank.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'GroupHeader2
    '
    Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11})
    Me.GroupHeader2.Dpi = 254.0!
    Me.GroupHeader2.HeightF = 128.0!
    Me.GroupHeader2.Name = "GroupHeader2"
    '
    'XrLabel8
    '
    Me.XrLabel8.Dpi = 254.0!
    Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(741.0!, 85.0!)
    Me.XrLabel8.Name = "XrLabel8"
    Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.XrLabel8.SizeF = New System.Drawing.SizeF(211.0!, 43.0!)
    Me.XrLabel8.StyleName = "XrControlStyle1"
    Me.XrLabel8.Text = "Units"
    Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'XrLabel9
    '
    Me.XrLabel9.Dpi = 254.0!
    Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(85.0!, 85.0!)
    Me.XrLabel9.Name = "XrLabel9"
    Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.XrLabel9.SizeF = New System.Drawing.SizeF(656.0!, 42.0!)
    Me.XrLabel9.StyleName = "XrControlStyle1"
    Me.XrLabel9.Text = "Dealer"
    '
    'XrLabel10
    '
    Me.XrLabel10.Dpi = 254.0!
    Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 85.0!)
    Me.XrLabel10.Name = "XrLabel10"
    Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.XrLabel10.SizeF = New System.Drawing.SizeF(84.0!, 43.0!)
    Me.XrLabel10.StyleName = "XrControlStyle1"
    Me.XrLabel10.Text = "#"
    Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'XrLabel11
    '
    Me.XrLabel11.Dpi = 254.0!
    Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XrLabel11.ForeColor = System.Drawing.Color.SteelBlue
    Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
    Me.XrLabel11.Name = "XrLabel11"
    Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.XrLabel11.SizeF = New System.Drawing.SizeF(656.0!, 64.0!)
    Me.XrLabel11.StyleName = "XrControlStyle1"
    Me.XrLabel11.StylePriority.UseFont = False
    Me.XrLabel11.StylePriority.UseForeColor = False
    Me.XrLabel11.Text = "Dealer Sale Units Ladder"
    '
    'SalePriceReport
    '
    Me.SalePriceReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.SalePriceRankDetail, Me.GroupHeader1})
    Me.SalePriceReport.DataSource = Me.SalesView
    Me.SalePriceReport.Dpi = 254.0!
    Me.SalePriceReport.Level = 1
    Me.SalePriceReport.Name = "SalePriceReport"
    '
    'SalePriceRankDetail
    '
    Me.SalePriceRankDetail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrLabel1, Me.SalePriceRank})
    Me.SalePriceRankDetail.Dpi = 254.0!
    Me.SalePriceRankDetail.HeightF = 64.0!
    Me.SalePriceRankDetail.Name = "SalePriceRankDetail"
    Me.SalePriceRankDetail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("TotalSalePrice", DevExpress.XtraReports.UI.XRColumnSortOrder.Descending)})
    '
    'XrLabel3
    '
    Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TotalSalePrice", "{0:$#,###0}")})
    Me.XrLabel3.Dpi = 254.0!
    Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(741.0!, 0.0!)
    Me.XrLabel3.Name = "XrLabel3"
    Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.XrLabel3.SizeF = New System.Drawing.SizeF(212.0!, 64.0!)
    Me.XrLabel3.StylePriority.UseTextAlignment = False
    Me.XrLabel3.Text = "XrLabel3"
    Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
    '
    'XrLabel1
    '
    Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Dealer.TradingName")})
    Me.XrLabel1.Dpi = 254.0!
    Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(85.0!, 0.0!)
    Me.XrLabel1.Name = "XrLabel1"
    Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.XrLabel1.SizeF = New System.Drawing.SizeF(656.0!, 64.0!)
    Me.XrLabel1.Text = "XrLabel1"
    '
    'SalePriceRank
    '
    Me.SalePriceRank.Dpi = 254.0!
    Me.SalePriceRank.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
    Me.SalePriceRank.Name = "SalePriceRank"
    Me.SalePriceRank.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.SalePriceRank.SizeF = New System.Drawing.SizeF(84.0!, 64.0!)
    Me.SalePriceRank.StylePriority.UseTextAlignment = False
    Me.SalePriceRank.Text = "SaleCountRank"
    Me.SalePriceRank.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'GroupHeader1
    '
    Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.XrLabel6, Me.XrLabel7, Me.XrLabel12})
    Me.GroupHeader1.Dpi = 254.0!
    Me.GroupHeader1.HeightF = 127.0!
    Me.GroupHeader1.Name = "GroupHeader1"
    '
    'XrLabel2
    '
    Me.XrLabel2.Dpi = 254.0!
    Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 85.0!)
    Me.XrLabel2.Name = "XrLabel2"
    Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.XrLabel2.SizeF = New System.Drawing.SizeF(85.0!, 42.0!)
    Me.XrLabel2.StyleName = "XrControlStyle1"
    Me.XrLabel2.Text = "#"
    Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'XrLabel6
    '
    Me.XrLabel6.Dpi = 254.0!
    Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(85.0!, 85.0!)
    Me.XrLabel6.Name = "XrLabel6"
    Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.XrLabel6.SizeF = New System.Drawing.SizeF(656.0!, 42.0!)
    Me.XrLabel6.StyleName = "XrControlStyle1"
    Me.XrLabel6.Text = "Dealer"
    '
    'XrLabel7
    '
    Me.XrLabel7.Dpi = 254.0!
    Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
    Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(741.0!, 85.0!)
    Me.XrLabel7.Name = "XrLabel7"
    Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.XrLabel7.SizeF = New System.Drawing.SizeF(212.0!, 42.0!)
    Me.XrLabel7.StyleName = "XrControlStyle1"
    Me.XrLabel7.Text = "Sales ($)"
    Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'XrLabel12
    '
    Me.XrLabel12.Dpi = 254.0!
    Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XrLabel12.ForeColor = System.Drawing.Color.SteelBlue
    Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
    Me.XrLabel12.Name = "XrLabel12"
    Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
    Me.XrLabel12.SizeF = New System.Drawing.SizeF(656.0!, 64.0!)
    Me.XrLabel12.StyleName = "XrControlStyle1"
    Me.XrLabel12.StylePriority.UseFont = False
    Me.XrLabel12.StylePriority.UseForeColor = False
    Me.XrLabel12.Text = "Dealer Sale Revenue Ladder"
    '
    'XrControlStyle1
    '
    Me.XrControlStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XrControlStyle1.Name = "XrControlStyle1"
    Me.XrControlStyle1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
    '
    'TopMarginBand1
    '
    Me.TopMarginBand1.Dpi = 254.0!
    Me.TopMarginBand1.HeightF = 254.0!
    Me.TopMarginBand1.Name = "TopMarginBand1"
    '
    'BottomMarginBand1
    '
    Me.BottomMarginBand1.Dpi = 254.0!
    Me.BottomMarginBand1.HeightF = 254.0!
    Me.BottomMarginBand1.Name = "BottomMarginBand1"
    '
    'rptSaleLadderDealer
    '
    Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.UnitReport, Me.SalePriceReport, Me.TopMarginBand1, Me.BottomMarginBand1})
    Me.Dpi = 254.0!
    Me.Font = New System.Drawing.Font("Tahoma", 9.75!)
    Me.Margins = New System.Drawing.Printing.Margins(54, 54, 254, 254)
    Me.PageHeight = 2969
    Me.PageWidth = 2101
    Me.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
    Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1})
    Me.Version = "9.3"
    CType(Me.SalesView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
  Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
  Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
  Friend WithEvents SalesView As DevExpress.Xpo.XPView
  Friend WithEvents UnitReport As DevExpress.XtraReports.UI.DetailReportBand
  Friend WithEvents SaleCountRankDetail As DevExpress.XtraReports.UI.DetailBand
  Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents SaleCountRank As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents SalePriceReport As DevExpress.XtraReports.UI.DetailReportBand
  Friend WithEvents SalePriceRankDetail As DevExpress.XtraReports.UI.DetailBand
  Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents SalePriceRank As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
  Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
  Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrControlStyle1 As DevExpress.XtraReports.UI.XRControlStyle
  Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
  Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
End Class
