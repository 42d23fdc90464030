Partial Class rptBillingJob
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblPageInfo = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInvoiceTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.LabelData = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.LabelTitle = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.ReportTitle = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInvoiceTotalEx = New DevExpress.XtraReports.UI.XRLabel()
        Me.JobFooter = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblInvoiceGST = New DevExpress.XtraReports.UI.XRLabel()
        Me.JobHeader = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.TableSite = New DevExpress.XtraReports.UI.XRTable()
        Me.RowSiteCompany = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellSiteCompany = New DevExpress.XtraReports.UI.XRTableCell()
        Me.RowSiteAddress1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellSiteAddress1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.RowSiteAddress2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellSiteAddress2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.RowSiteAddress3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellSiteSuburb = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellSiteState = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellSitePostCode = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblReference = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSalesPerson = New DevExpress.XtraReports.UI.XRLabel()
        Me.TableBilling = New DevExpress.XtraReports.UI.XRTable()
        Me.RowBillingCompany = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellBillingCompany = New DevExpress.XtraReports.UI.XRTableCell()
        Me.RowBillingAddress1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellBillingAddress1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.RowBillingAddress2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellBillingAddress2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.RowBillingAddress3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellBillingSuburb = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellBillingState = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellBillingPostCode = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblClientReference = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.MaterialReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.MaterialDetail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell72 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.MaterialCellUnitCost = New DevExpress.XtraReports.UI.XRTableCell()
        Me.MaterialCellUnitSell = New DevExpress.XtraReports.UI.XRTableCell()
        Me.MaterialCellQuantity = New DevExpress.XtraReports.UI.XRTableCell()
        Me.MaterialCellTotalCost = New DevExpress.XtraReports.UI.XRTableCell()
        Me.MaterialTotalSell = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell82 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell83 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell84 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell85 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell86 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell87 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xpcDesign = New DevExpress.Xpo.XPCollection()
        Me.SaleReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell63 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell65 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell64 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.SaleMaterialReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell74 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell80 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell81 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell75 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell76 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell77 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell78 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell79 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter5 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.ActionReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.ActionDetail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowActionDescription = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblActionDescription = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell62 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter3 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail4 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader4 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter4 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable13 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCrossBandBox1 = New DevExpress.XtraReports.UI.XRCrossBandBox()
        Me.XrCrossBandBox2 = New DevExpress.XtraReports.UI.XRCrossBandBox()
        Me.DetailReport1 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail3 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable15 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell68 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell70 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell69 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader5 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable14 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter6 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrCrossBandBox3 = New DevExpress.XtraReports.UI.XRCrossBandBox()
        Me.XrCrossBandBox4 = New DevExpress.XtraReports.UI.XRCrossBandBox()
        Me.XrCrossBandBox6 = New DevExpress.XtraReports.UI.XRCrossBandBox()
        Me.XrCrossBandBox5 = New DevExpress.XtraReports.UI.XRCrossBandBox()
        Me.TaxAmount = New DevExpress.XtraReports.UI.CalculatedField()
        Me.TotalSellPriceInc = New DevExpress.XtraReports.UI.CalculatedField()
        CType(Me.TableSite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xpcDesign, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Dpi = 254.0!
        Me.Detail.Expanded = False
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrLabel2})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 108.5417!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel3.BorderColor = System.Drawing.Color.LightGray
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 76.00001!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(1871.0!, 28.54166!)
        Me.XrLabel3.StyleName = "LabelData"
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseBorderColor = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ID", "Job ID: {0}")})
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(1518.0!, 21.00001!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(352.0!, 55.0!)
        Me.XrLabel2.StyleName = "LabelData"
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "lblDate"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPageInfo})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Expanded = False
        Me.PageFooter.HeightF = 55.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPageInfo
        '
        Me.lblPageInfo.Dpi = 254.0!
        Me.lblPageInfo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPageInfo.Name = "lblPageInfo"
        Me.lblPageInfo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblPageInfo.SizeF = New System.Drawing.SizeF(259.0!, 55.0!)
        Me.lblPageInfo.StyleName = "LabelData"
        Me.lblPageInfo.Text = "lblPageInfo"
        Me.lblPageInfo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportFooter
        '
        Me.ReportFooter.Dpi = 254.0!
        Me.ReportFooter.HeightF = 0.0!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ReportFooter.PrintAtBottom = True
        Me.ReportFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine3
        '
        Me.XrLine3.Dpi = 254.0!
        Me.XrLine3.LineWidth = 3
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1871.0!, 18.0!)
        '
        'XrLabel22
        '
        Me.XrLabel22.Dpi = 254.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(1145.375!, 167.6458!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(464.3126!, 54.99998!)
        Me.XrLabel22.StyleName = "LabelData"
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.Text = "Total Amount Inc GST:"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblInvoiceTotal
        '
        Me.lblInvoiceTotal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TotalSellPriceInc", "{0:c2}")})
        Me.lblInvoiceTotal.Dpi = 254.0!
        Me.lblInvoiceTotal.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvoiceTotal.LocationFloat = New DevExpress.Utils.PointFloat(1609.687!, 167.6458!)
        Me.lblInvoiceTotal.Name = "lblInvoiceTotal"
        Me.lblInvoiceTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblInvoiceTotal.SizeF = New System.Drawing.SizeF(260.3127!, 54.99998!)
        Me.lblInvoiceTotal.StyleName = "LabelData"
        Me.lblInvoiceTotal.StylePriority.UseFont = False
        Me.lblInvoiceTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'LabelData
        '
        Me.LabelData.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelData.Name = "LabelData"
        '
        'LabelTitle
        '
        Me.LabelTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.Name = "LabelTitle"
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
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(1145.375!, 56.64577!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(464.3126!, 54.99999!)
        Me.XrLabel8.StyleName = "LabelData"
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "Total Amount Ex GST:"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblInvoiceTotalEx
        '
        Me.lblInvoiceTotalEx.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TotalSellPrice", "{0:c2}")})
        Me.lblInvoiceTotalEx.Dpi = 254.0!
        Me.lblInvoiceTotalEx.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvoiceTotalEx.LocationFloat = New DevExpress.Utils.PointFloat(1609.687!, 56.64577!)
        Me.lblInvoiceTotalEx.Name = "lblInvoiceTotalEx"
        Me.lblInvoiceTotalEx.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblInvoiceTotalEx.SizeF = New System.Drawing.SizeF(260.3127!, 54.99999!)
        Me.lblInvoiceTotalEx.StyleName = "LabelData"
        Me.lblInvoiceTotalEx.StylePriority.UseFont = False
        Me.lblInvoiceTotalEx.Text = "lblInvoiceTotalEx"
        Me.lblInvoiceTotalEx.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'JobFooter
        '
        Me.JobFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblInvoiceTotal, Me.XrLabel22, Me.XrLabel26, Me.lblInvoiceGST, Me.lblInvoiceTotalEx, Me.XrLabel8, Me.XrLine3})
        Me.JobFooter.Dpi = 254.0!
        Me.JobFooter.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.WithLastDetail
        Me.JobFooter.HeightF = 233.0!
        Me.JobFooter.Name = "JobFooter"
        Me.JobFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.JobFooter.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBandExceptLastEntry
        Me.JobFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel26
        '
        Me.XrLabel26.Dpi = 254.0!
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(1349.374!, 112.6459!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(260.313!, 55.00002!)
        Me.XrLabel26.StyleName = "LabelData"
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.Text = "GST Amount:"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblInvoiceGST
        '
        Me.lblInvoiceGST.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TaxAmount", "{0:c2}")})
        Me.lblInvoiceGST.Dpi = 254.0!
        Me.lblInvoiceGST.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvoiceGST.LocationFloat = New DevExpress.Utils.PointFloat(1609.687!, 112.6459!)
        Me.lblInvoiceGST.Name = "lblInvoiceGST"
        Me.lblInvoiceGST.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblInvoiceGST.SizeF = New System.Drawing.SizeF(260.3127!, 55.00002!)
        Me.lblInvoiceGST.StyleName = "LabelData"
        Me.lblInvoiceGST.StylePriority.UseFont = False
        Me.lblInvoiceGST.Text = "lblInvoiceGST"
        Me.lblInvoiceGST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'JobHeader
        '
        Me.JobHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel9, Me.XrLabel7, Me.XrLabel24, Me.XrLabel19, Me.lblDate, Me.TableSite, Me.lblReference, Me.XrLine1, Me.XrLabel4, Me.lblSalesPerson, Me.TableBilling, Me.XrLabel23, Me.XrLabel20, Me.XrLabel5, Me.lblClientReference, Me.XrLabel27, Me.XrLabel1})
        Me.JobHeader.Dpi = 254.0!
        Me.JobHeader.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.JobHeader.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        Me.JobHeader.HeightF = 595.0001!
        Me.JobHeader.Name = "JobHeader"
        Me.JobHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.JobHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(1519.0!, 187.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(352.0!, 55.0!)
        Me.XrLabel9.StyleName = "LabelData"
        Me.XrLabel9.Text = "[VendorReference]"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(1167.0!, 186.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(352.0!, 56.0!)
        Me.XrLabel7.StyleName = "LabelTitle"
        Me.XrLabel7.Text = "Vendor Reference:"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel24
        '
        Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Dealer.Address")})
        Me.XrLabel24.Dpi = 254.0!
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 130.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(1075.0!, 55.99997!)
        Me.XrLabel24.StyleName = "LabelTitle"
        Me.XrLabel24.Text = "XrLabel24"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrLabel24.Visible = False
        '
        'XrLabel19
        '
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(17.99979!, 276.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(254.0!, 55.0!)
        Me.XrLabel19.Text = "Bill To:"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblDate
        '
        Me.lblDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ID")})
        Me.lblDate.Dpi = 254.0!
        Me.lblDate.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(1519.0!, 19.0!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(352.0!, 55.0!)
        Me.lblDate.StyleName = "LabelData"
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.Text = "lblDate"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'TableSite
        '
        Me.TableSite.Dpi = 254.0!
        Me.TableSite.LocationFloat = New DevExpress.Utils.PointFloat(1055.0!, 332.0!)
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
        Me.CellSiteSuburb.Weight = 0.6273525721455459R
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
        Me.CellSitePostCode.Weight = 0.2095357590966123R
        '
        'lblReference
        '
        Me.lblReference.Dpi = 254.0!
        Me.lblReference.LocationFloat = New DevExpress.Utils.PointFloat(1167.0!, 130.0!)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblReference.SizeF = New System.Drawing.SizeF(352.0!, 56.0!)
        Me.lblReference.StyleName = "LabelTitle"
        Me.lblReference.Text = "Client Reference:"
        Me.lblReference.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 242.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1871.0!, 18.0!)
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Dealer.TradingName")})
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 74.00001!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(550.3958!, 56.00001!)
        Me.XrLabel4.StyleName = "LabelTitle"
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblSalesPerson
        '
        Me.lblSalesPerson.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Category.Title")})
        Me.lblSalesPerson.Dpi = 254.0!
        Me.lblSalesPerson.LocationFloat = New DevExpress.Utils.PointFloat(1519.0!, 74.0!)
        Me.lblSalesPerson.Name = "lblSalesPerson"
        Me.lblSalesPerson.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblSalesPerson.SizeF = New System.Drawing.SizeF(352.0!, 55.0!)
        Me.lblSalesPerson.StyleName = "LabelData"
        Me.lblSalesPerson.Text = "lblSalesPerson"
        Me.lblSalesPerson.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'TableBilling
        '
        Me.TableBilling.Dpi = 254.0!
        Me.TableBilling.LocationFloat = New DevExpress.Utils.PointFloat(17.99979!, 332.0!)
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
        Me.CellBillingCompany.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BillTo.TradingName")})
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
        Me.CellBillingAddress1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BillTo.PostalAddress1")})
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
        Me.CellBillingAddress2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BillTo.PostalAddress2")})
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
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
