Partial Public Class rptBillingSale
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.XrTable27.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable27.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow27})
        Me.XrTable27.SizeF = New System.Drawing.SizeF(1834.0!, 56.0!)
        Me.XrTable27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell44, Me.XrTableCell165, Me.XrTableCell166, Me.XrTableCell167})
        Me.XrTableRow27.Dpi = 254.0!
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow27.Weight = 1.0R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell3.Dpi = 254.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell3.StyleName = "LabelData"
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell3.Weight = 0.3457093796816979R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell44.Dpi = 254.0!
        Me.XrTableCell44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell44.StyleName = "LabelData"
        Me.XrTableCell44.StylePriority.UseBorders = False
        Me.XrTableCell44.StylePriority.UseFont = False
        Me.XrTableCell44.Text = "Total:"
        Me.XrTableCell44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell44.Weight = 0.30859817914850478R
        '
        'XrTableCell165
        '
        Me.XrTableCell165.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell165.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Materials.Quantity")})
        Me.XrTableCell165.Dpi = 254.0!
        Me.XrTableCell165.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell165.Name = "XrTableCell165"
        Me.XrTableCell165.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell165.StyleName = "LabelData"
        Me.XrTableCell165.StylePriority.UseBorders = False
        Me.XrTableCell165.StylePriority.UseFont = False
        Me.XrTableCell165.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0}"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Count
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell165.Summary = XrSummary1
        Me.XrTableCell165.Text = "XrTableCell165"
        Me.XrTableCell165.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell165.Weight = 0.039848014533549987R
        '
        'XrTableCell166
        '
        Me.XrTableCell166.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell166.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Materials.TotalCostPrice")})
        Me.XrTableCell166.Dpi = 254.0!
        Me.XrTableCell166.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell166.Name = "XrTableCell166"
        Me.XrTableCell166.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell166.StyleName = "LabelData"
        Me.XrTableCell166.StylePriority.UseBorders = False
        Me.XrTableCell166.StylePriority.UseFont = False
        XrSummary2.FormatString = "{0:c2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell166.Summary = XrSummary2
        Me.XrTableCell166.Text = "XrTableCell36"
        Me.XrTableCell166.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell166.Weight = 0.15535337770916183R
        '
        'XrTableCell167
        '
        Me.XrTableCell167.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell167.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Materials.TotalSellPrice")})
        Me.XrTableCell167.Dpi = 254.0!
        Me.XrTableCell167.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell167.Name = "XrTableCell167"
        Me.XrTableCell167.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell167.StyleName = "LabelData"
        Me.XrTableCell167.StylePriority.UseBorders = False
        Me.XrTableCell167.StylePriority.UseFont = False
        XrSummary3.FormatString = "{0:c2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell167.Summary = XrSummary3
        Me.XrTableCell167.Text = "XrTableCell37"
        Me.XrTableCell167.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell167.Weight = 0.15049104892708542R
        '
        'ReportHeader3
        '
        Me.ReportHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7})
        Me.ReportHeader3.Dpi = 254.0!
        Me.ReportHeader3.HeightF = 124.3542!
        Me.ReportHeader3.Name = "ReportHeader3"
        '
        'XrTable7
        '
        Me.XrTable7.BorderColor = System.Drawing.Color.Transparent
        Me.XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable7.Dpi = 254.0!
        Me.XrTable7.LocationFloat = New DevExpress.Utils.PointFloat(25.00009!, 7.0!)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7, Me.XrTableRow15})
        Me.XrTable7.SizeF = New System.Drawing.SizeF(1834.0!, 110.0!)
        Me.XrTable7.StylePriority.UseBorderColor = False
        Me.XrTable7.StylePriority.UseBorders = False
        Me.XrTable7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell31, Me.XrTableCell21})
        Me.XrTableRow7.Dpi = 254.0!
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow7.Weight = 1.0R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell31.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Category.Title", "Sale Material: {0}")})
        Me.XrTableCell31.Dpi = 254.0!
        Me.XrTableCell31.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell31.StyleName = "LabelTitle"
        Me.XrTableCell31.StylePriority.UseBorderColor = False
        Me.XrTableCell31.StylePriority.UseBorders = False
        Me.XrTableCell31.StylePriority.UseFont = False
        Me.XrTableCell31.Text = "Sale Materials"
        Me.XrTableCell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell31.Weight = 0.5R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell21.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TotalSalePrice", "Total Sale Price: {0:c2}")})
        Me.XrTableCell21.Dpi = 254.0!
        Me.XrTableCell21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseBorderColor = False
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "XrTableCell21"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell21.Weight = 0.48601962148913192R
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell59, Me.XrTableCell57, Me.XrTableCell54, Me.XrTableCell42, Me.XrTableCell32, Me.XrTableCell64})
        Me.XrTableRow15.Dpi = 254.0!
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Weight = 1.0R
        '
        'XrTableCell59
        '
        Me.XrTableCell59.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell59.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell59.Dpi = 254.0!
        Me.XrTableCell59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell59.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.StylePriority.UseBorderColor = False
        Me.XrTableCell59.StylePriority.UseBorders = False
        Me.XrTableCell59.StylePriority.UseFont = False
        Me.XrTableCell59.StylePriority.UseForeColor = False
        Me.XrTableCell59.StylePriority.UseTextAlignment = False
        Me.XrTableCell59.Text = "Part Code"
        Me.XrTableCell59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrTableCell59.Weight = 0.38400652418643109R
        '
        'XrTableCell57
        '
        Me.XrTableCell57.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell57.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell57.Dpi = 254.0!
        Me.XrTableCell57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell57.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.StylePriority.UseBorderColor = False
        Me.XrTableCell57.StylePriority.UseBorders = False
        Me.XrTableCell57.StylePriority.UseFont = False
        Me.XrTableCell57.StylePriority.UseForeColor = False
        Me.XrTableCell57.StylePriority.UseTextAlignment = False
        Me.XrTableCell57.Text = "Unit Cost"
        Me.XrTableCell57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell57.Weight = 0.13698242000974029R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell54.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell54.Dpi = 254.0!
        Me.XrTableCell54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell54.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.StylePriority.UseBorderColor = False
        Me.XrTableCell54.StylePriority.UseBorders = False
        Me.XrTableCell54.StylePriority.UseFont = False
        Me.XrTableCell54.StylePriority.UseForeColor = False
        Me.XrTableCell54.StylePriority.UseTextAlignment = False
        Me.XrTableCell54.Text = "Unit Sell"
        Me.XrTableCell54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell54.Weight = 0.12417102833663965R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell42.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell42.Dpi = 254.0!
        Me.XrTableCell42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell42.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.StylePriority.UseBorderColor = False
        Me.XrTableCell42.StylePriority.UseBorders = False
        Me.XrTableCell42.StylePriority.UseFont = False
        Me.XrTableCell42.StylePriority.UseForeColor = False
        Me.XrTableCell42.StylePriority.UseTextAlignment = False
        Me.XrTableCell42.Text = "Qty"
        Me.XrTableCell42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell42.Weight = 0.039703359392939963R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell32.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell32.Dpi = 254.0!
        Me.XrTableCell32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell32.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.StylePriority.UseBorderColor = False
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.StylePriority.UseFont = False
        Me.XrTableCell32.StylePriority.UseForeColor = False
        Me.XrTableCell32.StylePriority.UseTextAlignment = False
        Me.XrTableCell32.Text = "Total Cost"
        Me.XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell32.Weight = 0.15172247629907299R
        '
        'XrTableCell64
        '
        Me.XrTableCell64.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell64.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell64.Dpi = 254.0!
        Me.XrTableCell64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell64.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.StyleName = "LabelData"
        Me.XrTableCell64.StylePriority.UseBorderColor = False
        Me.XrTableCell64.StylePriority.UseBorders = False
        Me.XrTableCell64.StylePriority.UseFont = False
        Me.XrTableCell64.StylePriority.UseForeColor = False
        Me.XrTableCell64.StylePriority.UseTextAlignment = False
        Me.XrTableCell64.Text = "Total Sell"
        Me.XrTableCell64.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell64.Weight = 0.14943381326430816R
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Dpi = 254.0!
        Me.GroupFooter2.HeightF = 92.60416!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Dpi = 254.0!
        Me.GroupHeader5.HeightF = 124.3542!
        Me.GroupHeader5.Level = 1
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'Detail1
        '
        Me.Detail1.Dpi = 254.0!
        Me.Detail1.HeightF = 63.5!
        Me.Detail1.Name = "Detail1"
        '
        'XrTable8
        '
        Me.XrTable8.Dpi = 254.0!
        Me.XrTable8.LocationFloat = New DevExpress.Utils.PointFloat(25.00009!, 0.0!)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8, Me.XrTableRow32})
        Me.XrTable8.SizeF = New System.Drawing.SizeF(1834.0!, 112.0!)
        Me.XrTable8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29})
        Me.XrTableRow8.Dpi = 254.0!
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow8.Weight = 1.0R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Materials.PartCode")})
        Me.XrTableCell24.Dpi = 254.0!
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell24.StyleName = "LabelData"
        Me.XrTableCell24.StylePriority.UseBorderColor = False
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.Text = "MaterialCellTitle"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell24.Weight = 0.38924300346139884R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Materials.UnitCostPrice", "{0:c2}")})
        Me.XrTableCell25.Dpi = 254.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell25.StyleName = "LabelData"
        Me.XrTableCell25.StylePriority.UseBorderColor = False
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.Text = "MaterialCellUnitCost"
        Me.XrTableCell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell25.Weight = 0.13885051743567953R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Materials.UnitSellPrice", "{0:c2}")})
        Me.XrTableCell26.Dpi = 254.0!
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell26.StyleName = "LabelData"
        Me.XrTableCell26.StylePriority.UseBorderColor = False
        Me.XrTableCell26.StylePriority.UseBorders = False
        Me.XrTableCell26.Text = "MaterialCellUnitSell"
        Me.XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell26.Weight = 0.12586421334029724R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Materials.Quantity")})
        Me.XrTableCell27.Dpi = 254.0!
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell27.StyleName = "LabelData"
        Me.XrTableCell27.StylePriority.UseBorderColor = False
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "MaterialCellQuantity"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell27.Weight = 0.040244754797603111R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Materials.TotalCostPrice", "{0:c2}")})
        Me.XrTableCell28.Dpi = 254.0!
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell28.StyleName = "LabelData"
        Me.XrTableCell28.StylePriority.UseBorderColor = False
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.Text = "MaterialCellTotalCost"
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell28.Weight = 0.15532862048050175R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Materials.TotalSellPrice", "{0:c2}")})
        Me.XrTableCell29.Dpi = 254.0!
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell29.StyleName = "LabelData"
        Me.XrTableCell29.StylePriority.UseBorderColor = False
        Me.XrTableCell29.StylePriority.UseBorders = False
        Me.XrTableCell29.Text = "MaterialTotalSell"
        Me.XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell29.Weight = 0.14993441694095985R
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell114, Me.XrTableCell115})
        Me.XrTableRow32.Dpi = 254.0!
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Weight = 1.0R
        '
        'XrTableCell114
        '
        Me.XrTableCell114.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell114.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell114.Dpi = 254.0!
        Me.XrTableCell114.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell114.Name = "XrTableCell114"
        Me.XrTableCell114.StylePriority.UseBorderColor = False
        Me.XrTableCell114.StylePriority.UseBorders = False
        Me.XrTableCell114.StylePriority.UseFont = False
        Me.XrTableCell114.Text = "Description:"
        Me.XrTableCell114.Weight = 0.11961023811334592R
        '
        'XrTableCell115
        '
        Me.XrTableCell115.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell115.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell115.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Materials.Description")})
        Me.XrTableCell115.Dpi = 254.0!
        Me.XrTableCell115.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell115.Name = "XrTableCell115"
        Me.XrTableCell115.StylePriority.UseBorderColor = False
        Me.XrTableCell115.StylePriority.UseBorders = False
        Me.XrTableCell115.StylePriority.UseFont = False
        Me.XrTableCell115.Text = "XrTableCell115"
        Me.XrTableCell115.Weight = 0.87985528834309452R
        '
        'XrCrossBandBox1
        '
        Me.XrCrossBandBox1.Dpi = 254.0!
        Me.XrCrossBandBox1.EndBand = Nothing
        Me.XrCrossBandBox1.EndPointFloat = New DevExpress.Utils.PointFloat(2.645833!, 298.9792!)
        Me.XrCrossBandBox1.LocationFloat = New DevExpress.Utils.PointFloat(2.645833!, 0.0!)
        Me.XrCrossBandBox1.Name = "XrCrossBandBox1"
        Me.XrCrossBandBox1.StartBand = Me.ReportHeader4
        Me.XrCrossBandBox1.StartPointFloat = New DevExpress.Utils.PointFloat(2.645833!, 0.0!)
        Me.XrCrossBandBox1.WidthF = 1874.354!
        '
        'ReportHeader4
        '
        Me.ReportHeader4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable16})
        Me.ReportHeader4.Dpi = 254.0!
        Me.ReportHeader4.HeightF = 73.95834!
        Me.ReportHeader4.Name = "ReportHeader4"
        '
        'XrTable25
        '
        Me.XrTable25.Dpi = 254.0!
        Me.XrTable25.LocationFloat = New DevExpress.Utils.PointFloat(25.00041!, 0.0!)
        Me.XrTable25.Name = "XrTable25"
        Me.XrTable25.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable25.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow40})
        Me.XrTable25.SizeF = New System.Drawing.SizeF(1834.0!, 56.0!)
        Me.XrTable25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow40
        '
        Me.XrTableRow40.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell158, Me.XrTableCell159, Me.XrTableCell160, Me.XrTableCell161})
        Me.XrTableRow40.Dpi = 254.0!
        Me.XrTableRow40.Name = "XrTableRow40"
        Me.XrTableRow40.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow40.Weight = 1.0R
        '
        'XrTableCell158
        '
        Me.XrTableCell158.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell158.Dpi = 254.0!
        Me.XrTableCell158.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell158.Name = "XrTableCell158"
        Me.XrTableCell158.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell158.StyleName = "LabelData"
        Me.XrTableCell158.StylePriority.UseBorders = False
        Me.XrTableCell158.StylePriority.UseFont = False
        Me.XrTableCell158.StylePriority.UseTextAlignment = False
        Me.XrTableCell158.Text = "Total:"
        Me.XrTableCell158.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell158.Weight = 0.64984749915481038R
        '
        'XrTableCell159
        '
        Me.XrTableCell159.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell159.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.Materials.Quantity")})
        Me.XrTableCell159.Dpi = 254.0!
        Me.XrTableCell159.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell159.Name = "XrTableCell159"
        Me.XrTableCell159.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell159.StyleName = "LabelData"
        Me.XrTableCell159.StylePriority.UseBorders = False
        Me.XrTableCell159.StylePriority.UseFont = False
        Me.XrTableCell159.StylePriority.UseTextAlignment = False
        XrSummary4.Func = DevExpress.XtraReports.UI.SummaryFunc.Count
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell159.Summary = XrSummary4
        Me.XrTableCell159.Text = "XrTableCell159"
        Me.XrTableCell159.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell159.Weight = 0.039576565012967281R
        '
        'XrTableCell160
        '
        Me.XrTableCell160.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell160.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.Materials.TotalCostPrice")})
        Me.XrTableCell160.Dpi = 254.0!
        Me.XrTableCell160.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell160.Name = "XrTableCell160"
        Me.XrTableCell160.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell160.StyleName = "LabelData"
        Me.XrTableCell160.StylePriority.UseBorders = False
        Me.XrTableCell160.StylePriority.UseFont = False
        Me.XrTableCell160.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:c2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell160.Summary = XrSummary5
        Me.XrTableCell160.Text = "XrTableCell160"
        Me.XrTableCell160.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell160.Weight = 0.15324017062052847R
        '
        'XrTableCell161
        '
        Me.XrTableCell161.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell161.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.Materials.TotalSellPrice")})
        Me.XrTableCell161.Dpi = 254.0!
        Me.XrTableCell161.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell161.Name = "XrTableCell161"
        Me.XrTableCell161.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell161.StyleName = "LabelData"
        Me.XrTableCell161.StylePriority.UseBorders = False
        Me.XrTableCell161.StylePriority.UseFont = False
        Me.XrTableCell161.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:c2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell161.Summary = XrSummary6
        Me.XrTableCell161.Text = "XrTableCell161"
        Me.XrTableCell161.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell161.Weight = 0.15051979559269163R
        '
        'XrCrossBandBox2
        '
        Me.XrCrossBandBox2.Dpi = 254.0!
        Me.XrCrossBandBox2.EndBand = Nothing
        Me.XrCrossBandBox2.EndPointFloat = New DevExpress.Utils.PointFloat(2.250186!, 56.0!)
        Me.XrCrossBandBox2.LocationFloat = New DevExpress.Utils.PointFloat(2.250186!, 0.0!)
        Me.XrCrossBandBox2.Name = "XrCrossBandBox2"
        Me.XrCrossBandBox2.StartBand = Nothing
        Me.XrCrossBandBox2.StartPointFloat = New DevExpress.Utils.PointFloat(2.250186!, 0.0!)
        Me.XrCrossBandBox2.WidthF = 1881.25!
        '
        'XrCrossBandBox3
        '
        Me.XrCrossBandBox3.Dpi = 254.0!
        Me.XrCrossBandBox3.EndBand = Me.GroupFooter5
        Me.XrCrossBandBox3.EndPointFloat = New DevExpress.Utils.PointFloat(2.250186!, 84.37502!)
        Me.XrCrossBandBox3.LocationFloat = New DevExpress.Utils.PointFloat(2.250186!, 0.0!)
        Me.XrCrossBandBox3.Name = "XrCrossBandBox3"
        Me.XrCrossBandBox3.StartBand = Me.ReportHeader2
        Me.XrCrossBandBox3.StartPointFloat = New DevExpress.Utils.PointFloat(2.250186!, 0.0!)
        Me.XrCrossBandBox3.WidthF = 1874.75!
        '
        'GroupFooter5
        '
        Me.GroupFooter5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable13})
        Me.GroupFooter5.Dpi = 254.0!
        Me.GroupFooter5.HeightF = 105.8333!
        Me.GroupFooter5.Name = "GroupFooter5"
        '
        'ReportHeader2
        '
        Me.ReportHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11})
        Me.ReportHeader2.Dpi = 254.0!
        Me.ReportHeader2.HeightF = 76.72916!
        Me.ReportHeader2.Name = "ReportHeader2"
        '
        'InstallJobReport
        '
        Me.InstallJobReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail6, Me.ReportHeader2, Me.GroupFooter5, Me.DetailReport, Me.DetailReport1, Me.DetailReport4})
        Me.InstallJobReport.DataMember = "InstallJob"
        Me.InstallJobReport.DataSource = Me.dataSale
        Me.InstallJobReport.Dpi = 254.0!
        Me.InstallJobReport.Level = 1
        Me.InstallJobReport.Name = "InstallJobReport"
        Me.InstallJobReport.PrintOnEmptyDataSource = False
        '
        'Detail6
        '
        Me.Detail6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.Detail6.Dpi = 254.0!
        Me.Detail6.HeightF = 76.72916!
        Me.Detail6.Name = "Detail6"
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2, Me.GroupHeader2, Me.GroupFooter4})
        Me.DetailReport.DataMember = "InstallJob.Expenses"
        Me.DetailReport.DataSource = Me.dataSale
        Me.DetailReport.Dpi = 254.0!
        Me.DetailReport.Level = 1
        Me.DetailReport.Name = "DetailReport"
        Me.DetailReport.PrintOnEmptyDataSource = False
        '
        'Detail2
        '
        Me.Detail2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable18})
        Me.Detail2.Dpi = 254.0!
        Me.Detail2.HeightF = 112.0!
        Me.Detail2.Name = "Detail2"
        '
        'XrTable18
        '
        Me.XrTable18.Dpi = 254.0!
        Me.XrTable18.LocationFloat = New DevExpress.Utils.PointFloat(25.00041!, 0.0!)
        Me.XrTable18.Name = "XrTable18"
        Me.XrTable18.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable18.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow21, Me.XrTableRow26})
        Me.XrTable18.SizeF = New System.Drawing.SizeF(1834.0!, 112.0!)
        Me.XrTable18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell87, Me.XrTableCell162, Me.XrTableCell88, Me.XrTableCell89, Me.XrTableCell90, Me.XrTableCell91})
        Me.XrTableRow21.Dpi = 254.0!
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow21.Weight = 1.0R
        '
        'XrTableCell87
        '
        Me.XrTableCell87.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell87.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell87.Dpi = 254.0!
        Me.XrTableCell87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.XrTableCell87.Name = "XrTableCell87"
        Me.XrTableCell87.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell87.StyleName = "LabelData"
        Me.XrTableCell87.StylePriority.UseBorderColor = False
        Me.XrTableCell87.StylePriority.UseBorders = False
        Me.XrTableCell87.StylePriority.UseFont = False
        Me.XrTableCell87.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell87.Weight = 0.24075165827200489R
        '
        'XrTableCell162
        '
        Me.XrTableCell162.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell162.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell162.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Expenses.DateOfExpense")})
        Me.XrTableCell162.Dpi = 254.0!
        Me.XrTableCell162.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell162.Name = "XrTableCell162"
        Me.XrTableCell162.StylePriority.UseBorderColor = False
        Me.XrTableCell162.StylePriority.UseBorders = False
        Me.XrTableCell162.StylePriority.UseFont = False
        Me.XrTableCell162.StylePriority.UseForeColor = False
        Me.XrTableCell162.Text = "XrTableCell162"
        Me.XrTableCell162.Weight = 0.26460269346100037R
        '
        'XrTableCell88
        '
        Me.XrTableCell88.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell88.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell88.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Expenses.UnitCostPrice", "{0:c2}")})
        Me.XrTableCell88.Dpi = 254.0!
        Me.XrTableCell88.Name = "XrTableCell88"
        Me.XrTableCell88.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell88.StyleName = "LabelData"
        Me.XrTableCell88.StylePriority.UseBorderColor = False
        Me.XrTableCell88.StylePriority.UseBorders = False
        Me.XrTableCell88.Text = "MaterialCellUnitCost"
        Me.XrTableCell88.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell88.Weight = 0.12833535895734666R
        '
        'XrTableCell89
        '
        Me.XrTableCell89.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell89.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell89.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Expenses.UnitSellPrice", "{0:c2}")})
        Me.XrTableCell89.Dpi = 254.0!
        Me.XrTableCell89.Name = "XrTableCell89"
        Me.XrTableCell89.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell89.StyleName = "LabelData"
        Me.XrTableCell89.StylePriority.UseBorderColor = False
        Me.XrTableCell89.StylePriority.UseBorders = False
        Me.XrTableCell89.Text = "MaterialCellUnitSell"
        Me.XrTableCell89.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell89.Weight = 0.14822385002779109R
        '
        'XrTableCell90
        '
        Me.XrTableCell90.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell90.Borders = DevExpress.XtraPrinting.BorderSide.None
    End Sub

End Class
