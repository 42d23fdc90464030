<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptSubscriptionUsage
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim ShapeRectangle1 As DevExpress.XtraPrinting.Shape.ShapeRectangle = New DevExpress.XtraPrinting.Shape.ShapeRectangle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSubscriptionUsage))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblUsername = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFullname = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.groupDealer = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCount = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.groupDealerType = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblCategoryCount = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDealerCategory = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrShape1 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrCrossBandBox1 = New DevExpress.XtraReports.UI.XRCrossBandBox()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrCrossBandBox2 = New DevExpress.XtraReports.UI.XRCrossBandBox()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblUsername, Me.lblFullname})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 49.08335!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblUsername
        '
        Me.lblUsername.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Username")})
        Me.lblUsername.Dpi = 254.0!
        Me.lblUsername.LocationFloat = New DevExpress.Utils.PointFloat(181.7708!, 0.0!)
        Me.lblUsername.Name = "lblUsername"
        Me.lblUsername.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblUsername.SizeF = New System.Drawing.SizeF(359.8333!, 49.08335!)
        Me.lblUsername.Text = "lblUsername"
        '
        'lblFullname
        '
        Me.lblFullname.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Fullname")})
        Me.lblFullname.Dpi = 254.0!
        Me.lblFullname.LocationFloat = New DevExpress.Utils.PointFloat(619.7916!, 0.0!)
        Me.lblFullname.Name = "lblFullname"
        Me.lblFullname.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFullname.SizeF = New System.Drawing.SizeF(359.8333!, 49.08335!)
        Me.lblFullname.Text = "lblFullname"
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 87.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 85.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'groupDealer
        '
        Me.groupDealer.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.lblCount, Me.XrLabel2, Me.XrLabel1, Me.XrShape1})
        Me.groupDealer.Dpi = 254.0!
        Me.groupDealer.HeightF = 108.0!
        Me.groupDealer.Name = "groupDealer"
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Dealer.TradingName")})
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.ForeColor = System.Drawing.Color.DimGray
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(102.3959!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(777.3957!, 60.00001!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'lblCount
        '
        Me.lblCount.Dpi = 254.0!
        Me.lblCount.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.lblCount.LocationFloat = New DevExpress.Utils.PointFloat(1516.0!, 0.0!)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCount.SizeF = New System.Drawing.SizeF(260.0!, 60.0!)
        Me.lblCount.StylePriority.UseFont = False
        Me.lblCount.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Count
        Me.lblCount.Summary = XrSummary1
        Me.lblCount.Text = "lblCount"
        Me.lblCount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(619.7916!, 60.00005!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(260.0001!, 41.47918!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "Fullname"
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(181.7708!, 60.00005!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(260.0!, 41.47918!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Username"
        '
        'groupDealerType
        '
        Me.groupDealerType.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDealerCategory, Me.lblCategoryCount})
        Me.groupDealerType.Dpi = 254.0!
        Me.groupDealerType.HeightF = 85.0!
        Me.groupDealerType.Level = 1
        Me.groupDealerType.Name = "groupDealerType"
        '
        'lblCategoryCount
        '
        Me.lblCategoryCount.Dpi = 254.0!
        Me.lblCategoryCount.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.lblCategoryCount.LocationFloat = New DevExpress.Utils.PointFloat(1516.0!, 24.99999!)
        Me.lblCategoryCount.Name = "lblCategoryCount"
        Me.lblCategoryCount.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCategoryCount.SizeF = New System.Drawing.SizeF(260.0!, 60.0!)
        Me.lblCategoryCount.StylePriority.UseFont = False
        Me.lblCategoryCount.StylePriority.UseTextAlignment = False
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.Count
        Me.lblCategoryCount.Summary = XrSummary2
        Me.lblCategoryCount.Text = "lblCount"
        Me.lblCategoryCount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDealerCategory
        '
        Me.lblDealerCategory.Dpi = 254.0!
        Me.lblDealerCategory.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblDealerCategory.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblDealerCategory.LocationFloat = New DevExpress.Utils.PointFloat(31.0!, 24.99999!)
        Me.lblDealerCategory.Name = "lblDealerCategory"
        Me.lblDealerCategory.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDealerCategory.SizeF = New System.Drawing.SizeF(777.3957!, 60.00001!)
        Me.lblDealerCategory.StylePriority.UseFont = False
        Me.lblDealerCategory.StylePriority.UseForeColor = False
        Me.lblDealerCategory.Text = "Dealer.Category.Title"
        '
        'XrShape1
        '
        Me.XrShape1.BorderColor = System.Drawing.Color.OrangeRed
        Me.XrShape1.Dpi = 254.0!
        Me.XrShape1.FillColor = System.Drawing.Color.BlanchedAlmond
        Me.XrShape1.ForeColor = System.Drawing.Color.OrangeRed
        Me.XrShape1.LocationFloat = New DevExpress.Utils.PointFloat(102.396!, 0.0!)
        Me.XrShape1.Name = "XrShape1"
        Me.XrShape1.Shape = ShapeRectangle1
        Me.XrShape1.SizeF = New System.Drawing.SizeF(1673.604!, 102.3333!)
        Me.XrShape1.StylePriority.UseBorderColor = False
        Me.XrShape1.StylePriority.UseForeColor = False
        '
        'XrCrossBandBox1
        '
        Me.XrCrossBandBox1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.XrCrossBandBox1.BorderColor = System.Drawing.Color.OrangeRed
        Me.XrCrossBandBox1.BorderWidth = 1.0!
        Me.XrCrossBandBox1.Dpi = 254.0!
        Me.XrCrossBandBox1.EndBand = Me.GroupFooter1
        Me.XrCrossBandBox1.EndPointFloat = New DevExpress.Utils.PointFloat(102.396!, 5.0!)
        Me.XrCrossBandBox1.LocationFloat = New DevExpress.Utils.PointFloat(102.396!, 100.5417!)
        Me.XrCrossBandBox1.Name = "XrCrossBandBox1"
        Me.XrCrossBandBox1.StartBand = Me.groupDealer
        Me.XrCrossBandBox1.StartPointFloat = New DevExpress.Utils.PointFloat(102.396!, 100.5417!)
        Me.XrCrossBandBox1.WidthF = 1673.604!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 8.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrCrossBandBox2
        '
        Me.XrCrossBandBox2.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.XrCrossBandBox2.Dpi = 254.0!
        Me.XrCrossBandBox2.EndBand = Me.GroupFooter2
        Me.XrCrossBandBox2.EndPointFloat = New DevExpress.Utils.PointFloat(25.00009!, 8.479134!)
        Me.XrCrossBandBox2.LocationFloat = New DevExpress.Utils.PointFloat(25.00009!, 15.875!)
        Me.XrCrossBandBox2.Name = "XrCrossBandBox2"
        Me.XrCrossBandBox2.StartBand = Me.groupDealerType
        Me.XrCrossBandBox2.StartPointFloat = New DevExpress.Utils.PointFloat(25.00009!, 15.875!)
        Me.XrCrossBandBox2.WidthF = 1758.0!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrPictureBox1})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 280.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Century Gothic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(853.2083!, 147.9375!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(922.7917!, 96.93747!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Subscription User Report"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Dpi = 254.0!
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(10.58333!, 10.58333!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(825.4998!, 234.2917!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 82.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        Me.XrPageInfo1.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(1541.0!, 10.58333!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(260.0!, 60.0!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Dpi = 254.0!
        Me.XrPageInfo2.Font = New System.Drawing.Font("Century Gothic", 8.0!)
        Me.XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.58333!)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo2.SizeF = New System.Drawing.SizeF(789.1666!, 46.77084!)
        Me.XrPageInfo2.StylePriority.UseFont = False
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Dpi = 254.0!
        Me.GroupFooter2.HeightF = 32.0!
        Me.GroupFooter2.Level = 1
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBandExceptLastEntry
        '
        'rptSubscriptionUsage
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.groupDealer, Me.groupDealerType, Me.GroupFooter1, Me.ReportHeader, Me.PageFooter, Me.GroupFooter2})
        Me.CrossBandControls.AddRange(New DevExpress.XtraReports.UI.XRCrossBandControl() {Me.XrCrossBandBox1, Me.XrCrossBandBox2})
        Me.DesignerOptions.ShowExportWarnings = False
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(150, 150, 87, 85)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 20.0!
        Me.Version = "9.3"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblFullname As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUsername As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents groupDealer As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents groupDealerType As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblDealerCategory As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCategoryCount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrShape1 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrCrossBandBox1 As DevExpress.XtraReports.UI.XRCrossBandBox
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrCrossBandBox2 As DevExpress.XtraReports.UI.XRCrossBandBox
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
End Class
