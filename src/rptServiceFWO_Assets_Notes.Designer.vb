<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptServiceFWO_Assets_Notes
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Component overrides dispose to clean up the component list.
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.NoteText = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.AssetText = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.RDAText = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ClientDetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.ClientDataBand = New DevExpress.XtraReports.UI.DetailBand()
        Me.NoteReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.NoteBand = New DevExpress.XtraReports.UI.DetailBand()
        Me.NoteHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.dataJob = New DevExpress.Xpo.XPCollection()
        Me.AssetReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.AssetBand = New DevExpress.XtraReports.UI.DetailBand()
        Me.AssetHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.RDAReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.RDABand = New DevExpress.XtraReports.UI.DetailBand()
        Me.RDAHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me.dataJob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'NoteText
        '
        Me.NoteText.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.NoteText.CanShrink = True
        Me.NoteText.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Client.SiteNotes.Comment")})
        Me.NoteText.Dpi = 254.0!
        Me.NoteText.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.NoteText.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.NoteText.Name = "NoteText"
        Me.NoteText.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.NoteText.SizeF = New System.Drawing.SizeF(572.0!, 42.0!)
        Me.NoteText.Text = "NoteText"
        Me.NoteText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(572.0!, 45.0!)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "Site Specific Notes"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'AssetText
        '
        Me.AssetText.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.AssetText.CanShrink = True
        Me.AssetText.Dpi = 254.0!
        Me.AssetText.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.AssetText.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.AssetText.Name = "AssetText"
        Me.AssetText.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.AssetText.SizeF = New System.Drawing.SizeF(572.0!, 42.0!)
        Me.AssetText.Text = "AssetText"
        Me.AssetText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(572.0001!, 43.0!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "Assets"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'RDAText
        '
        Me.RDAText.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.RDAText.Dpi = 254.0!
        Me.RDAText.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.RDAText.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.RDAText.Name = "RDAText"
        Me.RDAText.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.RDAText.SizeF = New System.Drawing.SizeF(572.0!, 42.0!)
        Me.RDAText.Text = "RDAText"
        Me.RDAText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(572.0!, 43.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "RDA Records"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ClientDetailReport
        '
        Me.ClientDetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.ClientDataBand, Me.NoteReport, Me.AssetReport, Me.RDAReport})
        Me.ClientDetailReport.DataMember = "Client"
        Me.ClientDetailReport.DataSource = Me.dataJob
        Me.ClientDetailReport.Dpi = 254.0!
        Me.ClientDetailReport.Level = 0
        Me.ClientDetailReport.Name = "ClientDetailReport"
        Me.ClientDetailReport.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ClientDetailReport.PrintOnEmptyDataSource = False
        Me.ClientDetailReport.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ClientDataBand
        '
        Me.ClientDataBand.Dpi = 254.0!
        Me.ClientDataBand.HeightF = 0!
        Me.ClientDataBand.Name = "ClientDataBand"
        Me.ClientDataBand.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ClientDataBand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'NoteReport
        '
        Me.NoteReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.NoteBand, Me.NoteHeader})
        Me.NoteReport.DataMember = "Client.SiteNotes"
        Me.NoteReport.DataSource = Me.dataJob
        Me.NoteReport.Dpi = 254.0!
        Me.NoteReport.Level = 0
        Me.NoteReport.Name = "NoteReport"
        Me.NoteReport.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.NoteReport.PrintOnEmptyDataSource = False
        Me.NoteReport.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'NoteBand
        '
        Me.NoteBand.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.NoteText})
        Me.NoteBand.Dpi = 254.0!
        Me.NoteBand.HeightF = 42.0!
        Me.NoteBand.Name = "NoteBand"
        Me.NoteBand.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.NoteBand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'NoteHeader
        '
        Me.NoteHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3})
        Me.NoteHeader.Dpi = 254.0!
        Me.NoteHeader.HeightF = 45.0!
        Me.NoteHeader.Name = "NoteHeader"
        Me.NoteHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.NoteHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'dataJob
        '
        Me.dataJob.LoadingEnabled = False
        Me.dataJob.ObjectType = GetType(Expand.Data.Objects.Job)
        '
        'AssetReport
        '
        Me.AssetReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.AssetBand, Me.AssetHeader})
        Me.AssetReport.DataMember = "Client.Assets"
        Me.AssetReport.DataSource = Me.dataJob
        Me.AssetReport.Dpi = 254.0!
        Me.AssetReport.Level = 1
        Me.AssetReport.Name = "AssetReport"
        Me.AssetReport.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.AssetReport.PrintOnEmptyDataSource = False
        Me.AssetReport.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'AssetBand
        '
        Me.AssetBand.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.AssetText})
        Me.AssetBand.Dpi = 254.0!
        Me.AssetBand.HeightF = 42.0!
        Me.AssetBand.Name = "AssetBand"
        Me.AssetBand.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.AssetBand.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Primary", DevExpress.XtraReports.UI.XRColumnSortOrder.Descending)})
        Me.AssetBand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'AssetHeader
        '
        Me.AssetHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2})
        Me.AssetHeader.Dpi = 254.0!
        Me.AssetHeader.HeightF = 43.0!
        Me.AssetHeader.Name = "AssetHeader"
        Me.AssetHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.AssetHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'RDAReport
        '
        Me.RDAReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.RDABand, Me.RDAHeader})
        Me.RDAReport.DataMember = "Client.RemoteAccess"
        Me.RDAReport.DataSource = Me.dataJob
        Me.RDAReport.Dpi = 254.0!
        Me.RDAReport.Level = 2
        Me.RDAReport.Name = "RDAReport"
        Me.RDAReport.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.RDAReport.PrintOnEmptyDataSource = False
        Me.RDAReport.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'RDABand
        '
        Me.RDABand.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.RDAText})
        Me.RDABand.Dpi = 254.0!
        Me.RDABand.HeightF = 42.0!
        Me.RDABand.Name = "RDABand"
        Me.RDABand.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.RDABand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'RDAHeader
        '
        Me.RDAHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1})
        Me.RDAHeader.Dpi = 254.0!
        Me.RDAHeader.HeightF = 43.0!
        Me.RDAHeader.Name = "RDAHeader"
        Me.RDAHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.RDAHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'rptServiceFWO_Assets_Notes
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ClientDetailReport, Me.TopMargin, Me.BottomMargin})
        Me.BorderColor = System.Drawing.Color.Silver
        Me.DataSource = Me.dataJob
        Me.Dpi = 254.0!
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!)
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PageHeight = 2794
        Me.PageWidth = 574
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "10.1"
        CType(Me.dataJob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents NoteText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents AssetText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents RDAText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ClientDetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents ClientDataBand As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents NoteReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents NoteBand As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents NoteHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents AssetReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents AssetBand As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents AssetHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents RDAReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents RDABand As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents RDAHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents dataJob As DevExpress.Xpo.XPCollection
End Class
