Partial Class rptInvoiceSale
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        '
        'XrTableCell148
        '
        Me.XrTableCell148.Dpi = 254.0!
        Me.XrTableCell148.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell148.Name = "XrTableCell148"
        Me.XrTableCell148.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell148.StyleName = "LabelTitle"
        Me.XrTableCell148.StylePriority.UseBorders = False
        Me.XrTableCell148.StylePriority.UseForeColor = False
        Me.XrTableCell148.StylePriority.UseTextAlignment = False
        Me.XrTableCell148.Text = "Qty"
        Me.XrTableCell148.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell148.Weight = 0.045905707196029781R
        '
        'XrTableCell149
        '
        Me.XrTableCell149.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell149.Dpi = 254.0!
        Me.XrTableCell149.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell149.Name = "XrTableCell149"
        Me.XrTableCell149.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell149.StyleName = "LabelTitle"
        Me.XrTableCell149.StylePriority.UseBorders = False
        Me.XrTableCell149.StylePriority.UseForeColor = False
        Me.XrTableCell149.StylePriority.UseTextAlignment = False
        Me.XrTableCell149.Text = "Total Cost"
        Me.XrTableCell149.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell149.Weight = 0.12655086848635236R
        '
        'XrTableCell150
        '
        Me.XrTableCell150.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell150.Dpi = 254.0!
        Me.XrTableCell150.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell150.Name = "XrTableCell150"
        Me.XrTableCell150.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell150.StyleName = "LabelTitle"
        Me.XrTableCell150.StylePriority.UseBorders = False
        Me.XrTableCell150.StylePriority.UseForeColor = False
        Me.XrTableCell150.StylePriority.UseTextAlignment = False
        Me.XrTableCell150.Text = "Total Sell"
        Me.XrTableCell150.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell150.Weight = 0.12655086848635236R
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable25})
        Me.GroupFooter3.Dpi = 254.0!
        Me.GroupFooter3.HeightF = 71.87497!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupFooter9
        '
        Me.GroupFooter9.Dpi = 254.0!
        Me.GroupFooter9.HeightF = 0.0!
        Me.GroupFooter9.Name = "GroupFooter9"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Dpi = 254.0!
        Me.ReportFooter1.HeightF = 15.875!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'XrCrossBandBox8
        '
        Me.XrCrossBandBox8.Dpi = 254.0!
        Me.XrCrossBandBox8.EndBand = Me.Detail
        Me.XrCrossBandBox8.EndPointFloat = New DevExpress.Utils.PointFloat(912.5!, 5.291667!)
        Me.XrCrossBandBox8.LocationFloat = New DevExpress.Utils.PointFloat(912.5!, 0.0!)
        Me.XrCrossBandBox8.Name = "XrCrossBandBox8"
        Me.XrCrossBandBox8.StartBand = Me.ReportHeader2
        Me.XrCrossBandBox8.StartPointFloat = New DevExpress.Utils.PointFloat(912.5!, 0.0!)
        Me.XrCrossBandBox8.WidthF = 50.27083!
        '
        'XrCrossBandBox10
        '
        Me.XrCrossBandBox10.Dpi = 254.0!
        Me.XrCrossBandBox10.EndBand = Me.Detail
        Me.XrCrossBandBox10.EndPointFloat = New DevExpress.Utils.PointFloat(912.5!, 5.291667!)
        Me.XrCrossBandBox10.LocationFloat = New DevExpress.Utils.PointFloat(912.5!, 0.0!)
        Me.XrCrossBandBox10.Name = "XrCrossBandBox10"
        Me.XrCrossBandBox10.StartBand = Me.ReportHeader2
        Me.XrCrossBandBox10.StartPointFloat = New DevExpress.Utils.PointFloat(912.5!, 0.0!)
        Me.XrCrossBandBox10.WidthF = 50.27083!
        '
        'XrCrossBandBox9
        '
        Me.XrCrossBandBox9.Dpi = 254.0!
        Me.XrCrossBandBox9.EndBand = Me.ReportFooter1
        Me.XrCrossBandBox9.EndPointFloat = New DevExpress.Utils.PointFloat(0.0!, 5.0!)
        Me.XrCrossBandBox9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.645833!)
        Me.XrCrossBandBox9.Name = "XrCrossBandBox9"
        Me.XrCrossBandBox9.StartBand = Me.ReportHeader4
        Me.XrCrossBandBox9.StartPointFloat = New DevExpress.Utils.PointFloat(0.0!, 2.645833!)
        Me.XrCrossBandBox9.WidthF = 1877.0!
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell2.Dpi = 254.0!
        Me.XrTableCell2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell2.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseForeColor = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "Qty"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell2.Weight = 0.039848204686560085R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Actions.Quantity")})
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "XrTableCell4"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell4.Weight = 0.039866419215483417R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "InstallJob.Actions.Quantity")})
        Me.XrTableCell5.Dpi = 254.0!
        Me.XrTableCell5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseFont = False
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell5.Summary = XrSummary8
        Me.XrTableCell5.Text = "XrTableCell5"
        Me.XrTableCell5.Weight = 0.043075510034016938R
        '
        'rptInvoiceSale
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportFooter, Me.SaleFooter, Me.SaleHeader, Me.TopMarginBand1, Me.BottomMarginBand1, Me.InstallJobReport, Me.Agreements, Me.DetailReport2, Me.MobileContracts})
        Me.CrossBandControls.AddRange(New DevExpress.XtraReports.UI.XRCrossBandControl() {Me.XrCrossBandBox9, Me.XrCrossBandBox10, Me.XrCrossBandBox8, Me.XrCrossBandBox7, Me.XrCrossBandBox6, Me.XrCrossBandBox5, Me.XrCrossBandBox2, Me.XrCrossBandBox1, Me.XrCrossBandBox4, Me.XrCrossBandBox3})
        Me.DataSource = Me.dataSale
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(172, 50, 64, 29)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.LabelData, Me.LabelTitle, Me.ReportTitle})
        Me.Version = "10.2"
        CType(Me.dataSale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableSite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableBilling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContractTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
