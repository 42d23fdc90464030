Partial Public Class rptBillingSale
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.XrTableCell56.StylePriority.UseBorderDashStyle = False
        Me.XrTableCell56.StylePriority.UseBorders = False
        Me.XrTableCell56.StylePriority.UseFont = False
        XrSummary1.FormatString = "{0:c2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell56.Summary = XrSummary1
        Me.XrTableCell56.Text = "XrTableCell56"
        Me.XrTableCell56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell56.Weight = 0.15155260804053281R
        '
        'XrTable12
        '
        Me.XrTable12.Dpi = 254.0!
        Me.XrTable12.LocationFloat = New DevExpress.Utils.PointFloat(25.00009!, 0.0!)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13, Me.XrTableRow30})
        Me.XrTable12.SizeF = New System.Drawing.SizeF(1834.0!, 112.0!)
        Me.XrTable12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell45, Me.XrTableCell46, Me.XrTableCell47, Me.XrTableCell74, Me.XrTableCell49, Me.XrTableCell50})
        Me.XrTableRow13.Dpi = 254.0!
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow13.Weight = 1.0R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell45.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell45.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Materials.PartCode")})
        Me.XrTableCell45.Dpi = 254.0!
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell45.StyleName = "LabelData"
        Me.XrTableCell45.StylePriority.UseBorderColor = False
        Me.XrTableCell45.StylePriority.UseBorders = False
        Me.XrTableCell45.Text = "MaterialCellTitle"
        Me.XrTableCell45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell45.Weight = 0.38924303672341317R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell46.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell46.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Materials.UnitCostPrice", "{0:c2}")})
        Me.XrTableCell46.Dpi = 254.0!
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell46.StyleName = "LabelData"
        Me.XrTableCell46.StylePriority.UseBorderColor = False
        Me.XrTableCell46.StylePriority.UseBorders = False
        Me.XrTableCell46.Text = "MaterialCellUnitCost"
        Me.XrTableCell46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell46.Weight = 0.13885048417366521R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell47.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell47.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Materials.UnitSellPrice", "{0:c2}")})
        Me.XrTableCell47.Dpi = 254.0!
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell47.StyleName = "LabelData"
        Me.XrTableCell47.StylePriority.UseBorderColor = False
        Me.XrTableCell47.StylePriority.UseBorders = False
        Me.XrTableCell47.Text = "MaterialCellUnitSell"
        Me.XrTableCell47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell47.Weight = 0.12586406158235613R
        '
        'XrTableCell74
        '
        Me.XrTableCell74.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell74.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell74.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Materials.Quantity")})
        Me.XrTableCell74.Dpi = 254.0!
        Me.XrTableCell74.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell74.Name = "XrTableCell74"
        Me.XrTableCell74.StylePriority.UseBorderColor = False
        Me.XrTableCell74.StylePriority.UseBorders = False
        Me.XrTableCell74.StylePriority.UseFont = False
        Me.XrTableCell74.StylePriority.UseTextAlignment = False
        Me.XrTableCell74.Text = "XrTableCell74"
        Me.XrTableCell74.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell74.Weight = 0.040117915385914549R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell49.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell49.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Materials.TotalCostPrice", "{0:c2}")})
        Me.XrTableCell49.Dpi = 254.0!
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell49.StyleName = "LabelData"
        Me.XrTableCell49.StylePriority.UseBorderColor = False
        Me.XrTableCell49.StylePriority.UseBorders = False
        Me.XrTableCell49.StylePriority.UseTextAlignment = False
        Me.XrTableCell49.Text = "MaterialCellTotalCost"
        Me.XrTableCell49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell49.Weight = 0.15391844091251333R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell50.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell50.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Materials.TotalSellPrice", "{0:c2}")})
        Me.XrTableCell50.Dpi = 254.0!
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell50.StyleName = "LabelData"
        Me.XrTableCell50.StylePriority.UseBorderColor = False
        Me.XrTableCell50.StylePriority.UseBorders = False
        Me.XrTableCell50.Text = "MaterialTotalSell"
        Me.XrTableCell50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell50.Weight = 0.15147158767857799R
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell43, Me.XrTableCell121})
        Me.XrTableRow30.Dpi = 254.0!
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.Weight = 1.0R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell43.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell43.Dpi = 254.0!
        Me.XrTableCell43.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.StylePriority.UseBorderColor = False
        Me.XrTableCell43.StylePriority.UseBorders = False
        Me.XrTableCell43.StylePriority.UseFont = False
        Me.XrTableCell43.Text = "Description:"
        Me.XrTableCell43.Weight = 0.11961023733071026R
        '
        'XrTableCell121
        '
        Me.XrTableCell121.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell121.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell121.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Materials.Description")})
        Me.XrTableCell121.Dpi = 254.0!
        Me.XrTableCell121.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell121.Name = "XrTableCell121"
        Me.XrTableCell121.StylePriority.UseBorderColor = False
        Me.XrTableCell121.StylePriority.UseBorders = False
        Me.XrTableCell121.StylePriority.UseFont = False
        Me.XrTableCell121.Text = "XrTableCell121"
        Me.XrTableCell121.Weight = 0.87985528912573017R
        '
        'ReportTitle
        '
        Me.ReportTitle.BackColor = System.Drawing.Color.Transparent
        Me.ReportTitle.BorderColor = System.Drawing.SystemColors.ControlText
        Me.ReportTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ReportTitle.BorderWidth = 1.0!
        Me.ReportTitle.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ReportTitle.Name = "ReportTitle"
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 29.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(463.0!, 55.0!)
        Me.XrLabel8.StyleName = "LabelData"
        Me.XrLabel8.Text = "Total Amount Ex GST:"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblInvoiceTotalEx
        '
        Me.lblInvoiceTotalEx.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TotalSalePrice", "{0:c2}")})
        Me.lblInvoiceTotalEx.Dpi = 254.0!
        Me.lblInvoiceTotalEx.LocationFloat = New DevExpress.Utils.PointFloat(833.0!, 29.0!)
        Me.lblInvoiceTotalEx.Name = "lblInvoiceTotalEx"
        Me.lblInvoiceTotalEx.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblInvoiceTotalEx.SizeF = New System.Drawing.SizeF(259.0!, 55.0!)
        Me.lblInvoiceTotalEx.StyleName = "LabelData"
        Me.lblInvoiceTotalEx.Text = "0"
        Me.lblInvoiceTotalEx.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'SaleFooter
        '
        Me.SaleFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TelstraGP, Me.XrLabel10, Me.lblInvoiceTotal, Me.XrLabel22, Me.XrLabel26, Me.lblInvoiceGST, Me.lblInvoiceTotalEx, Me.lblInvoicePayments, Me.XrLabel38, Me.XrLabel37, Me.lblInvoiceBalance, Me.XrLine4, Me.XrLabel8, Me.XrLine3})
        Me.SaleFooter.Dpi = 254.0!
        Me.SaleFooter.HeightF = 220.0!
        Me.SaleFooter.Name = "SaleFooter"
        Me.SaleFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.SaleFooter.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBandExceptLastEntry
        Me.SaleFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TelstraGP
        '
        Me.TelstraGP.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.TotalGrossProfit", "{0:c2}")})
        Me.TelstraGP.Dpi = 254.0!
        Me.TelstraGP.LocationFloat = New DevExpress.Utils.PointFloat(833.0!, 148.0!)
        Me.TelstraGP.Name = "TelstraGP"
        Me.TelstraGP.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.TelstraGP.SizeF = New System.Drawing.SizeF(259.0!, 55.0!)
        Me.TelstraGP.StyleName = "LabelData"
        XrSummary2.FormatString = "{0:$0.00}"
        Me.TelstraGP.Summary = XrSummary2
        Me.TelstraGP.Text = "TelstraGP"
        Me.TelstraGP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(574.0!, 148.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(259.0!, 55.0!)
        Me.XrLabel10.StyleName = "LabelData"
        Me.XrLabel10.Text = "Telstra GP:"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'SaleHeader
        '
        Me.SaleHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblReference, Me.TableSite, Me.XrLine1, Me.XrLabel4, Me.XrLabel2, Me.XrLabel9, Me.XrLabel24, Me.lblDate, Me.XrLabel19, Me.XrLabel5, Me.lblClientReference, Me.XrLabel20, Me.TableBilling, Me.XrLabel23, Me.XrLabel1, Me.XrLine6, Me.lblComment, Me.XrLine2})
        Me.SaleHeader.Dpi = 254.0!
        Me.SaleHeader.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("SID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.SaleHeader.HeightF = 661.1151!
        Me.SaleHeader.Name = "SaleHeader"
        Me.SaleHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.SaleHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblReference
        '
        Me.lblReference.Dpi = 254.0!
        Me.lblReference.LocationFloat = New DevExpress.Utils.PointFloat(1170.5!, 85.09549!)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblReference.SizeF = New System.Drawing.SizeF(352.0!, 56.0!)
        Me.lblReference.StyleName = "LabelTitle"
        Me.lblReference.Text = "Client Reference:"
        Me.lblReference.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'TableSite
        '
        Me.TableSite.Dpi = 254.0!
        Me.TableSite.LocationFloat = New DevExpress.Utils.PointFloat(1050.0!, 300.1151!)
        Me.TableSite.Name = "TableSite"
        Me.TableSite.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.TableSite.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.RowSiteCompany, Me.RowSiteAddress1, Me.RowSiteAddress2, Me.RowSiteAddress3})
        Me.TableSite.SizeF = New System.Drawing.SizeF(797.0!, 224.0!)
        Me.TableSite.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'RowSiteCompany
        '
        Me.RowSiteCompany.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellSiteCompany})
        Me.RowSiteCompany.Dpi = 254.0!
        Me.RowSiteCompany.Name = "RowSiteCompany"
        Me.RowSiteCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.RowSiteCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.RowSiteCompany.Weight = 0.25R
        '
        'CellSiteCompany
        '
        Me.CellSiteCompany.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Client.TradingName")})
        Me.CellSiteCompany.Dpi = 254.0!
        Me.CellSiteCompany.Name = "CellSiteCompany"
        Me.CellSiteCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.CellSiteCompany.StyleName = "LabelData"
        Me.CellSiteCompany.Text = "CellBillingCompany"
        Me.CellSiteCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.CellSiteCompany.Weight = 1.0R
        '
        'RowSiteAddress1
        '
        Me.RowSiteAddress1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellSiteAddress1})
        Me.RowSiteAddress1.Dpi = 254.0!
        Me.RowSiteAddress1.Name = "RowSiteAddress1"
        Me.RowSiteAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.RowSiteAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.RowSiteAddress1.Weight = 0.25R
        '
        'CellSiteAddress1
        '
        Me.CellSiteAddress1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Client.Street")})
        Me.CellSiteAddress1.Dpi = 254.0!
        Me.CellSiteAddress1.Name = "CellSiteAddress1"
        Me.CellSiteAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.CellSiteAddress1.StyleName = "LabelData"
        Me.CellSiteAddress1.Text = "CellBillingAddress1"
        Me.CellSiteAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.CellSiteAddress1.Weight = 1.0R
        '
        'RowSiteAddress2
        '
        Me.RowSiteAddress2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellSiteAddress2})
        Me.RowSiteAddress2.Dpi = 254.0!
        Me.RowSiteAddress2.Name = "RowSiteAddress2"
        Me.RowSiteAddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.RowSiteAddress2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.RowSiteAddress2.Weight = 0.25R
        '
        'CellSiteAddress2
        '
        Me.CellSiteAddress2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Client.Street2")})
        Me.CellSiteAddress2.Dpi = 254.0!
        Me.CellSiteAddress2.Name = "CellSiteAddress2"
        Me.CellSiteAddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.CellSiteAddress2.StyleName = "LabelData"
        Me.CellSiteAddress2.Text = "CellBillingAddress2"
        Me.CellSiteAddress2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.CellSiteAddress2.Weight = 1.0R
        '
        'RowSiteAddress3
        '
        Me.RowSiteAddress3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellSiteSuburb, Me.CellSiteState, Me.CellSitePostCode})
        Me.RowSiteAddress3.Dpi = 254.0!
        Me.RowSiteAddress3.Name = "RowSiteAddress3"
        Me.RowSiteAddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.RowSiteAddress3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.RowSiteAddress3.Weight = 0.25R
        '
        'CellSiteSuburb
        '
        Me.CellSiteSuburb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Client.Suburb")})
        Me.CellSiteSuburb.Dpi = 254.0!
        Me.CellSiteSuburb.Name = "CellSiteSuburb"
        Me.CellSiteSuburb.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.CellSiteSuburb.StyleName = "LabelData"
        Me.CellSiteSuburb.Text = "CellBillingSuburb"
        Me.CellSiteSuburb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.CellSiteSuburb.Weight = 0.62735257214554589R
        '
        'CellSiteState
        '
        Me.CellSiteState.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Client.State")})
        Me.CellSiteState.Dpi = 254.0!
        Me.CellSiteState.Name = "CellSiteState"
        Me.CellSiteState.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.CellSiteState.StyleName = "LabelData"
        Me.CellSiteState.Text = "CellSiteState"
        Me.CellSiteState.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.CellSiteState.Weight = 0.16311166875784192R
        '
        'CellSitePostCode
        '
        Me.CellSitePostCode.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Client.PostCode")})
        Me.CellSitePostCode.Dpi = 254.0!
        Me.CellSitePostCode.Name = "CellSitePostCode"
        Me.CellSitePostCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.CellSitePostCode.StyleName = "LabelData"
        Me.CellSitePostCode.Text = "CellBillingPostCode"
        Me.CellSitePostCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.CellSitePostCode.Weight = 0.20953575909661231R
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 217.615!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1871.0!, 18.0!)
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Dealer.TradingName")})
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(2.250061!, 74.00003!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(550.3958!, 56.00001!)
        Me.XrLabel4.StyleName = "LabelTitle"
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(1170.5!, 151.6043!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(352.0!, 56.0!)
        Me.XrLabel2.StyleName = "LabelTitle"
        Me.XrLabel2.Text = "Sale Person:"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel9
        '
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SalePerson.Fullname")})
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(1525.0!, 151.6043!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(352.0!, 55.0!)
        Me.XrLabel9.StyleName = "LabelData"
        Me.XrLabel9.Text = "[VendorReference]"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel24
        '
        Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Dealer.Address")})
        Me.XrLabel24.Dpi = 254.0!
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 137.5!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(1075.0!, 55.99997!)
        Me.XrLabel24.StyleName = "LabelTitle"
        Me.XrLabel24.Text = "XrLabel24"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrLabel24.Visible = False
        '
        'lblDate
        '
        Me.lblDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ID")})
        Me.lblDate.Dpi = 254.0!
        Me.lblDate.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(1525.0!, 20.00002!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(352.0!, 55.0!)
        Me.lblDate.StyleName = "LabelData"
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.Text = "lblDate"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel19
        '
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(12.49988!, 237.615!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(254.0!, 55.0!)
        Me.XrLabel19.Text = "Bill To:"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(1262.5!, 20.00002!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(260.0!, 55.0!)
        Me.XrLabel5.StyleName = "LabelTitle"
        Me.XrLabel5.Text = "Sale #:"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'lblClientReference
        '
        Me.lblClientReference.Dpi = 254.0!
        Me.lblClientReference.LocationFloat = New DevExpress.Utils.PointFloat(1525.0!, 86.0955!)
        Me.lblClientReference.Name = "lblClientReference"
        Me.lblClientReference.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblClientReference.SizeF = New System.Drawing.SizeF(352.0!, 55.0!)
        Me.lblClientReference.StyleName = "LabelData"
        Me.lblClientReference.Text = "[ClientReference]"
        Me.lblClientReference.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel20
        '
        Me.XrLabel20.Dpi = 254.0!
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(1050.0!, 237.615!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(254.0!, 55.0!)
        Me.XrLabel20.Text = "Site:"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TableBilling
        '
        Me.TableBilling.Dpi = 254.0!
        Me.TableBilling.LocationFloat = New DevExpress.Utils.PointFloat(12.49988!, 300.1151!)
        Me.TableBilling.Name = "TableBilling"
        Me.TableBilling.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.TableBilling.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.RowBillingCompany, Me.RowBillingAddress1, Me.RowBillingAddress2, Me.RowBillingAddress3})
        Me.TableBilling.SizeF = New System.Drawing.SizeF(797.0!, 224.0!)
        Me.TableBilling.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'RowBillingCompany
        '
        Me.RowBillingCompany.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellBillingCompany})
        Me.RowBillingCompany.Dpi = 254.0!
        Me.RowBillingCompany.Name = "RowBillingCompany"
        Me.RowBillingCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.RowBillingCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.RowBillingCompany.Weight = 0.25R
        '
        'CellBillingCompany
        '
        Me.CellBillingCompany.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ClientToBill.TradingName")})
        Me.CellBillingCompany.Dpi = 254.0!
        Me.CellBillingCompany.Name = "CellBillingCompany"
        Me.CellBillingCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.CellBillingCompany.StyleName = "LabelData"
        Me.CellBillingCompany.Text = "CellBillingCompany"
        Me.CellBillingCompany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.CellBillingCompany.Weight = 1.0R
        '
        'RowBillingAddress1
        '
        Me.RowBillingAddress1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellBillingAddress1})
        Me.RowBillingAddress1.Dpi = 254.0!
        Me.RowBillingAddress1.Name = "RowBillingAddress1"
        Me.RowBillingAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.RowBillingAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.RowBillingAddress1.Weight = 0.25R
        '
        'CellBillingAddress1
        '
        Me.CellBillingAddress1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ClientToBill.PostalAddress1")})
        Me.CellBillingAddress1.Dpi = 254.0!
        Me.CellBillingAddress1.Name = "CellBillingAddress1"
        Me.CellBillingAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.CellBillingAddress1.StyleName = "LabelData"
        Me.CellBillingAddress1.Text = "CellBillingAddress1"
        Me.CellBillingAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.CellBillingAddress1.Weight = 1.0R
        '
        'RowBillingAddress2
        '
        Me.RowBillingAddress2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellBillingAddress2})
        Me.RowBillingAddress2.Dpi = 254.0!
        Me.RowBillingAddress2.Name = "RowBillingAddress2"
        Me.RowBillingAddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.RowBillingAddress2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.RowBillingAddress2.Weight = 0.25R
        '
        'CellBillingAddress2
        '
        Me.CellBillingAddress2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ClientToBill.PostalAddress2")})
        Me.CellBillingAddress2.Dpi = 254.0!
        Me.CellBillingAddress2.Name = "CellBillingAddress2"
        Me.CellBillingAddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.CellBillingAddress2.StyleName = "LabelData"
        Me.CellBillingAddress2.Text = "CellBillingAddress2"
        Me.CellBillingAddress2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.CellBillingAddress2.Weight = 1.0R
        '
        'RowBillingAddress3
        '
        Me.RowBillingAddress3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellBillingSuburb, Me.CellBillingState, Me.CellBillingPostCode})
        Me.RowBillingAddress3.Dpi = 254.0!
        Me.RowBillingAddress3.Name = "RowBillingAddress3"
        Me.RowBillingAddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.RowBillingAddress3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.RowBillingAddress3.Weight = 0.25R
        '
        'CellBillingSuburb
        '
        Me.CellBillingSuburb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ClientToBill.PostalSuburb")})
        Me.CellBillingSuburb.Dpi = 254.0!
        Me.CellBillingSuburb.Name = "CellBillingSuburb"
        Me.CellBillingSuburb.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.CellBillingSuburb.StyleName = "LabelData"
        Me.CellBillingSuburb.Text = "CellBillingSuburb"
        Me.CellBillingSuburb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.CellBillingSuburb.Weight = 0.62735257214554589R
        '
        'CellBillingState
        '
        Me.CellBillingState.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ClientToBill.PostalState")})
        Me.CellBillingState.Dpi = 254.0!
        Me.CellBillingState.Name = "CellBillingState"
        Me.CellBillingState.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.CellBillingState.StyleName = "LabelData"
        Me.CellBillingState.Text = "CellBillingState"
        Me.CellBillingState.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.CellBillingState.Weight = 0.16311166875784192R
        '
        'CellBillingPostCode
        '
        Me.CellBillingPostCode.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ClientToBill.PostalPostCode")})
        Me.CellBillingPostCode.Dpi = 254.0!
        Me.CellBillingPostCode.Name = "CellBillingPostCode"
        Me.CellBillingPostCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.CellBillingPostCode.StyleName = "LabelData"
        Me.CellBillingPostCode.Text = "CellBillingPostCode"
        Me.CellBillingPostCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.CellBillingPostCode.Weight = 0.20953575909661231R
        '
        'XrLabel23
        '
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Dealer.ABN", "ABN: {0:}")})
        Me.XrLabel23.Dpi = 254.0!
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(552.6459!, 74.00003!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(389.0!, 56.0!)
        Me.XrLabel23.StyleName = "LabelTitle"
        Me.XrLabel23.Text = "XrLabel23"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(833.0!, 56.0!)
        Me.XrLabel1.Text = "Internal Sale Billing Report"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine6
        '
        Me.XrLine6.Dpi = 254.0!
        Me.XrLine6.LineWidth = 3
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 524.1151!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLine6.SizeF = New System.Drawing.SizeF(1871.0!, 39.0!)
        '
        'lblComment
        '
        Me.lblComment.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Comments", "Comment: {0}")})
        Me.lblComment.Dpi = 254.0!
        Me.lblComment.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 563.115!)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblComment.SizeF = New System.Drawing.SizeF(1871.0!, 57.00006!)
        Me.lblComment.StyleName = "LabelData"
        Me.lblComment.Text = "lblComment"
        Me.lblComment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 254.0!
        Me.XrLine2.LineWidth = 3
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 620.1151!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1871.0!, 41.0!)
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 63.68749!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 29.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'XrTable16
        '
        Me.XrTable16.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable16.Dpi = 254.0!
        Me.XrTable16.LocationFloat = New DevExpress.Utils.PointFloat(25.00009!, 9.0!)
        Me.XrTable16.Name = "XrTable16"
        Me.XrTable16.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable16.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19})
        Me.XrTable16.SizeF = New System.Drawing.SizeF(1834.0!, 54.375!)
        Me.XrTable16.StylePriority.UseBorders = False
        Me.XrTable16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell73})
        Me.XrTableRow19.Dpi = 254.0!
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow19.Weight = 1.0R
        '
        'XrTableCell73
        '
        Me.XrTableCell73.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell73.Dpi = 254.0!
        Me.XrTableCell73.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell73.Name = "XrTableCell73"
        Me.XrTableCell73.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell73.StyleName = "LabelTitle"
        Me.XrTableCell73.StylePriority.UseBorders = False
        Me.XrTableCell73.StylePriority.UseFont = False
        Me.XrTableCell73.StylePriority.UseTextAlignment = False
        Me.XrTableCell73.Text = "Mobile Contract Details"
        Me.XrTableCell73.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrTableCell73.Weight = 1.0R
        '
        'XrCrossBandBox4
        '
        Me.XrCrossBandBox4.Dpi = 254.0!
        Me.XrCrossBandBox4.EndBand = Me.GroupFooter8
        Me.XrCrossBandBox4.EndPointFloat = New DevExpress.Utils.PointFloat(2.250186!, 73.79169!)
        Me.XrCrossBandBox4.LocationFloat = New DevExpress.Utils.PointFloat(2.250186!, 0.0!)
        Me.XrCrossBandBox4.Name = "XrCrossBandBox4"
        Me.XrCrossBandBox4.StartBand = Me.ReportHeader3
        Me.XrCrossBandBox4.StartPointFloat = New DevExpress.Utils.PointFloat(2.250186!, 0.0!)
        Me.XrCrossBandBox4.WidthF = 1874.75!
        '
        'GroupFooter8
        '
        Me.GroupFooter8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable27})
        Me.GroupFooter8.Dpi = 254.0!
        Me.GroupFooter8.HeightF = 84.66666!
        Me.GroupFooter8.Name = "GroupFooter8"
        '
        'XrTable27
        '
        Me.XrTable27.Dpi = 254.0!
        Me.XrTable27.LocationFloat = New DevExpress.Utils.PointFloat(25.00009!, 0.0!)
        Me.XrTable27.Name = "XrTable27"
    End Sub

End Class
