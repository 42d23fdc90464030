Partial Public Class rptBillingSale
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.XrCrossBandBox5.Name = "XrCrossBandBox5"
        Me.XrCrossBandBox5.StartBand = Me.ReportHeader2
        Me.XrCrossBandBox5.StartPointFloat = New DevExpress.Utils.PointFloat(912.5!, 0.0!)
        Me.XrCrossBandBox5.WidthF = 50.27087!
        Me.XrCrossBandBox6.Dpi = 254.0!
        Me.XrCrossBandBox6.EndBand = Nothing
        Me.XrCrossBandBox6.EndPointFloat = New DevExpress.Utils.PointFloat(2.250186!, 112.0!)
        Me.XrCrossBandBox6.LocationFloat = New DevExpress.Utils.PointFloat(2.250186!, 0.0!)
        Me.XrCrossBandBox6.Name = "XrCrossBandBox6"
        Me.XrCrossBandBox6.StartBand = Nothing
        Me.XrCrossBandBox6.StartPointFloat = New DevExpress.Utils.PointFloat(2.250186!, 0.0!)
        Me.XrCrossBandBox6.WidthF = 1874.75!
        Me.XrCrossBandBox7.Dpi = 254.0!
        Me.XrCrossBandBox7.EndBand = Me.GroupFooter1
        Me.XrCrossBandBox7.EndPointFloat = New DevExpress.Utils.PointFloat(2.250186!, 74.08334!)
        Me.XrCrossBandBox7.LocationFloat = New DevExpress.Utils.PointFloat(2.250186!, 0.0!)
        Me.XrCrossBandBox7.Name = "XrCrossBandBox7"
        Me.XrCrossBandBox7.StartBand = Me.ReportHeader1
        Me.XrCrossBandBox7.StartPointFloat = New DevExpress.Utils.PointFloat(2.250186!, 0.0!)
        Me.XrCrossBandBox7.WidthF = 1874.75!
        '
        'DetailReport2
        '
        Me.DetailReport2.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail5, Me.ReportHeader3, Me.GroupFooter8})
        Me.DetailReport2.DataMember = "Materials"
        Me.DetailReport2.DataSource = Me.dataSale
        Me.DetailReport2.Dpi = 254.0!
        Me.DetailReport2.Level = 0
        Me.DetailReport2.Name = "DetailReport2"
        Me.DetailReport2.PrintOnEmptyDataSource = False
        '
        'Detail5
        '
        Me.Detail5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8})
        Me.Detail5.Dpi = 254.0!
        Me.Detail5.HeightF = 112.0!
        Me.Detail5.Name = "Detail5"
        '
        'MobileContracts
        '
        Me.MobileContracts.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.MobileContractsDetail, Me.ReportHeader4, Me.DetailReport5, Me.GroupFooter9, Me.ReportFooter1})
        Me.MobileContracts.DataMember = "MobileContracts"
        Me.MobileContracts.DataSource = Me.dataSale
        Me.MobileContracts.Dpi = 254.0!
        Me.MobileContracts.Level = 2
        Me.MobileContracts.Name = "MobileContracts"
        Me.MobileContracts.PrintOnEmptyDataSource = False
        '
        'MobileContractsDetail
        '
        Me.MobileContractsDetail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.ContractTable})
        Me.MobileContractsDetail.Dpi = 254.0!
        Me.MobileContractsDetail.HeightF = 362.5626!
        Me.MobileContractsDetail.Name = "MobileContractsDetail"
        '
        'ContractTable
        '
        Me.ContractTable.Dpi = 254.0!
        Me.ContractTable.LocationFloat = New DevExpress.Utils.PointFloat(25.00009!, 24.99977!)
        Me.ContractTable.Name = "ContractTable"
        Me.ContractTable.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.ContractTable.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.PlanRow, Me.PhoneRow1, Me.XrTableRow35, Me.MRORow, Me.XrTableRow37})
        Me.ContractTable.SizeF = New System.Drawing.SizeF(1834.0!, 337.5627!)
        Me.ContractTable.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.XrTableCell15})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 0.23430962343096234R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell14.Dpi = 254.0!
        Me.XrTableCell14.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.Text = "Mobile Contract ID:"
        Me.XrTableCell14.Weight = 0.19416392871953742R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.ID")})
        Me.XrTableCell15.Dpi = 254.0!
        Me.XrTableCell15.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.StylePriority.UseFont = False
        Me.XrTableCell15.Text = "XrTableCell15"
        Me.XrTableCell15.Weight = 0.8058360712804625R
        '
        'PlanRow
        '
        Me.PlanRow.BackColor = System.Drawing.Color.Transparent
        Me.PlanRow.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.ContractCellPlanMobileNumber, Me.ContractCellPlanTitle, Me.XrTableCell125, Me.XrTableCell126})
        Me.PlanRow.Dpi = 254.0!
        Me.PlanRow.Name = "PlanRow"
        Me.PlanRow.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 50, 50, 254.0!)
        Me.PlanRow.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.PlanRow.Weight = 0.23430962343096234R
        '
        'ContractCellPlanMobileNumber
        '
        Me.ContractCellPlanMobileNumber.BackColor = System.Drawing.Color.Transparent
        Me.ContractCellPlanMobileNumber.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.MobileNumber")})
        Me.ContractCellPlanMobileNumber.Dpi = 254.0!
        Me.ContractCellPlanMobileNumber.Name = "ContractCellPlanMobileNumber"
        Me.ContractCellPlanMobileNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ContractCellPlanMobileNumber.StyleName = "LabelTitle"
        Me.ContractCellPlanMobileNumber.Text = "ContractCellPlanMobileNumber"
        Me.ContractCellPlanMobileNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.ContractCellPlanMobileNumber.Weight = 0.13842864778193475R
        '
        'ContractCellPlanTitle
        '
        Me.ContractCellPlanTitle.Dpi = 254.0!
        Me.ContractCellPlanTitle.Name = "ContractCellPlanTitle"
        Me.ContractCellPlanTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ContractCellPlanTitle.StyleName = "LabelData"
        Me.ContractCellPlanTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.ContractCellPlanTitle.Weight = 0.6632816675574559R
        '
        'XrTableCell125
        '
        Me.XrTableCell125.Dpi = 254.0!
        Me.XrTableCell125.Name = "XrTableCell125"
        Me.XrTableCell125.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell125.StyleName = "LabelTitle"
        Me.XrTableCell125.Text = "Plan GP:"
        Me.XrTableCell125.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell125.Weight = 0.08925708177445217R
        '
        'XrTableCell126
        '
        Me.XrTableCell126.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell126.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.PlanGrossProfit", "{0:c2}")})
        Me.XrTableCell126.Dpi = 254.0!
        Me.XrTableCell126.Name = "XrTableCell126"
        Me.XrTableCell126.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell126.StyleName = "LabelData"
        Me.XrTableCell126.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell126.Weight = 0.10903260288615714R
        '
        'PhoneRow1
        '
        Me.PhoneRow1.BackColor = System.Drawing.Color.Transparent
        Me.PhoneRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.ContractCellPhoneMobileNumber, Me.ContractCellPhoneDesc, Me.XrTableCell129, Me.XrTableCell130, Me.XrTableCell131, Me.ContractCellPhoneSalePrice, Me.XrTableCell133, Me.XrTableCell134})
        Me.PhoneRow1.Dpi = 254.0!
        Me.PhoneRow1.Name = "PhoneRow1"
        Me.PhoneRow1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 50, 50, 254.0!)
        Me.PhoneRow1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.PhoneRow1.Weight = 0.23430962343096234R
        '
        'ContractCellPhoneMobileNumber
        '
        Me.ContractCellPhoneMobileNumber.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.MobileNumber")})
        Me.ContractCellPhoneMobileNumber.Dpi = 254.0!
        Me.ContractCellPhoneMobileNumber.Name = "ContractCellPhoneMobileNumber"
        Me.ContractCellPhoneMobileNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ContractCellPhoneMobileNumber.StyleName = "LabelTitle"
        Me.ContractCellPhoneMobileNumber.Text = "ContractCellPhoneMobileNumber"
        Me.ContractCellPhoneMobileNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.ContractCellPhoneMobileNumber.Weight = 0.13842864778193478R
        '
        'ContractCellPhoneDesc
        '
        Me.ContractCellPhoneDesc.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.PhoneDescription")})
        Me.ContractCellPhoneDesc.Dpi = 254.0!
        Me.ContractCellPhoneDesc.Name = "ContractCellPhoneDesc"
        Me.ContractCellPhoneDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ContractCellPhoneDesc.StyleName = "LabelData"
        Me.ContractCellPhoneDesc.Text = "ContractCellPhoneDesc"
        Me.ContractCellPhoneDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.ContractCellPhoneDesc.Weight = 0.29716729021913413R
        '
        'XrTableCell129
        '
        Me.XrTableCell129.Dpi = 254.0!
        Me.XrTableCell129.Name = "XrTableCell129"
        Me.XrTableCell129.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell129.StyleName = "LabelTitle"
        Me.XrTableCell129.Text = "Cost:"
        Me.XrTableCell129.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell129.Weight = 0.059326563335114914R
        '
        'XrTableCell130
        '
        Me.XrTableCell130.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.PhoneCostPrice", "{0:c2}")})
        Me.XrTableCell130.Dpi = 254.0!
        Me.XrTableCell130.Name = "XrTableCell130"
        Me.XrTableCell130.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell130.StyleName = "LabelData"
        Me.XrTableCell130.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell130.Weight = 0.10742918225547836R
        '
        'XrTableCell131
        '
        Me.XrTableCell131.Dpi = 254.0!
        Me.XrTableCell131.Name = "XrTableCell131"
        Me.XrTableCell131.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell131.StyleName = "LabelTitle"
        Me.XrTableCell131.Text = "Sell:"
        Me.XrTableCell131.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell131.Weight = 0.06948156066274719R
        '
        'ContractCellPhoneSalePrice
        '
        Me.ContractCellPhoneSalePrice.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.PhoneSellPriceInc", "{0:c2}")})
        Me.ContractCellPhoneSalePrice.Dpi = 254.0!
        Me.ContractCellPhoneSalePrice.Name = "ContractCellPhoneSalePrice"
        Me.ContractCellPhoneSalePrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ContractCellPhoneSalePrice.StyleName = "LabelData"
        Me.ContractCellPhoneSalePrice.Text = "ContractCellPhoneSalePrice"
        Me.ContractCellPhoneSalePrice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.ContractCellPhoneSalePrice.Weight = 0.10689470871191876R
        '
        'XrTableCell133
        '
        Me.XrTableCell133.Dpi = 254.0!
        Me.XrTableCell133.Name = "XrTableCell133"
        Me.XrTableCell133.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell133.StyleName = "LabelTitle"
        Me.XrTableCell133.Text = "Phone GP:"
        Me.XrTableCell133.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell133.Weight = 0.11384286477819348R
        '
        'XrTableCell134
        '
        Me.XrTableCell134.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.PhoneGrossProfit", "{0:c2}")})
        Me.XrTableCell134.Dpi = 254.0!
        Me.XrTableCell134.Name = "XrTableCell134"
        Me.XrTableCell134.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell134.StyleName = "LabelData"
        Me.XrTableCell134.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell134.Weight = 0.10742918225547836R
        '
        'XrTableRow35
        '
        Me.XrTableRow35.BackColor = System.Drawing.Color.Transparent
        Me.XrTableRow35.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow35.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell135, Me.ContractCellSimCardTitle, Me.ContractCellSimCard, Me.XrTableCell138, Me.ContractCellPhoneSN})
        Me.XrTableRow35.Dpi = 254.0!
        Me.XrTableRow35.Name = "XrTableRow35"
        Me.XrTableRow35.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 50, 50, 254.0!)
        Me.XrTableRow35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow35.Weight = 0.23430962343096234R
        '
        'XrTableCell135
        '
        Me.XrTableCell135.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.Materials.MobileContractPhoneId")})
        Me.XrTableCell135.Dpi = 254.0!
        Me.XrTableCell135.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrTableCell135.Name = "XrTableCell135"
        Me.XrTableCell135.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell135.StylePriority.UseFont = False
        Me.XrTableCell135.Text = "ContractCellPhoneID"
        Me.XrTableCell135.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell135.Weight = 0.13842864778193478R
        '
        'ContractCellSimCardTitle
        '
        Me.ContractCellSimCardTitle.Dpi = 254.0!
        Me.ContractCellSimCardTitle.Name = "ContractCellSimCardTitle"
        Me.ContractCellSimCardTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ContractCellSimCardTitle.StyleName = "LabelTitle"
        Me.ContractCellSimCardTitle.Text = "Sim Card:"
        Me.ContractCellSimCardTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.ContractCellSimCardTitle.Weight = 0.10245192281673779R
        '
        'ContractCellSimCard
        '
        Me.ContractCellSimCard.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.SimCard")})
        Me.ContractCellSimCard.Dpi = 254.0!
        Me.ContractCellSimCard.Name = "ContractCellSimCard"
        Me.ContractCellSimCard.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ContractCellSimCard.StyleName = "LabelData"
        Me.ContractCellSimCard.Text = "ContractCellSimCard"
        Me.ContractCellSimCard.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.ContractCellSimCard.Weight = 0.2676732289168883R
        '
        'XrTableCell138
        '
        Me.XrTableCell138.Dpi = 254.0!
        Me.XrTableCell138.Name = "XrTableCell138"
        Me.XrTableCell138.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell138.StyleName = "LabelTitle"
        Me.XrTableCell138.Text = "EMEI/ESN:"
        Me.XrTableCell138.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell138.Weight = 0.14575365252045203R
        '
        'ContractCellPhoneSN
        '
        Me.ContractCellPhoneSN.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.PhoneSerialNumber")})
        Me.ContractCellPhoneSN.Dpi = 254.0!
        Me.ContractCellPhoneSN.Name = "ContractCellPhoneSN"
        Me.ContractCellPhoneSN.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ContractCellPhoneSN.StyleName = "LabelData"
        Me.ContractCellPhoneSN.Text = "ContractCellPhoneSN"
        Me.ContractCellPhoneSN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.ContractCellPhoneSN.Weight = 0.34569254796398713R
        '
        'MRORow
        '
        Me.MRORow.BackColor = System.Drawing.Color.Transparent
        Me.MRORow.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell140, Me.ContractCellMRO, Me.XrTableCell142, Me.ContractCellMRORate})
        Me.MRORow.Dpi = 254.0!
        Me.MRORow.Name = "MRORow"
        Me.MRORow.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 50, 50, 254.0!)
        Me.MRORow.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.MRORow.Visible = False
        Me.MRORow.Weight = 0.23430962343096234R
        '
        'XrTableCell140
        '
        Me.XrTableCell140.Dpi = 254.0!
        Me.XrTableCell140.Name = "XrTableCell140"
        Me.XrTableCell140.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell140.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell140.Weight = 0.13842864778193478R
        '
        'ContractCellMRO
        '
        Me.ContractCellMRO.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.PlanTitle")})
        Me.ContractCellMRO.Dpi = 254.0!
        Me.ContractCellMRO.Name = "ContractCellMRO"
        Me.ContractCellMRO.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ContractCellMRO.StyleName = "LabelData"
        Me.ContractCellMRO.Text = "ContractCellMRO"
        Me.ContractCellMRO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.ContractCellMRO.Weight = 0.6521827820961211R
        '
        'XrTableCell142
        '
        Me.XrTableCell142.Dpi = 254.0!
        Me.XrTableCell142.Name = "XrTableCell142"
        Me.XrTableCell142.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell142.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell142.Weight = 0.027272863306524005R
        '
        'ContractCellMRORate
        '
        Me.ContractCellMRORate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.MROPrice", "{0:c2}")})
        Me.ContractCellMRORate.Dpi = 254.0!
        Me.ContractCellMRORate.Name = "ContractCellMRORate"
        Me.ContractCellMRORate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ContractCellMRORate.StyleName = "LabelData"
        Me.ContractCellMRORate.Text = "$0"
        Me.ContractCellMRORate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.ContractCellMRORate.Weight = 0.18211570681542014R
        '
        'XrTableRow37
        '
        Me.XrTableRow37.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell144})
        Me.XrTableRow37.Dpi = 254.0!
        Me.XrTableRow37.Name = "XrTableRow37"
        Me.XrTableRow37.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow37.Weight = 0.06276150627615062R
        '
        'XrTableCell144
        '
        Me.XrTableCell144.BorderColor = System.Drawing.Color.DarkGray
        Me.XrTableCell144.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell144.CanGrow = False
        Me.XrTableCell144.Dpi = 254.0!
        Me.XrTableCell144.Name = "XrTableCell144"
        Me.XrTableCell144.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell144.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell144.Weight = 1.0R
        '
        'DetailReport5
        '
        Me.DetailReport5.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail9, Me.GroupHeader1, Me.GroupFooter3})
        Me.DetailReport5.DataMember = "MobileContracts.Materials"
        Me.DetailReport5.DataSource = Me.dataSale
        Me.DetailReport5.Dpi = 254.0!
        Me.DetailReport5.Level = 0
        Me.DetailReport5.Name = "DetailReport5"
        Me.DetailReport5.PrintOnEmptyDataSource = False
        '
        'Detail9
        '
        Me.Detail9.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable24})
        Me.Detail9.Dpi = 254.0!
        Me.Detail9.HeightF = 60.85417!
        Me.Detail9.Name = "Detail9"
        '
        'XrTable24
        '
        Me.XrTable24.Dpi = 254.0!
        Me.XrTable24.LocationFloat = New DevExpress.Utils.PointFloat(25.00009!, 0.0!)
        Me.XrTable24.Name = "XrTable24"
        Me.XrTable24.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable24.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow39})
        Me.XrTable24.SizeF = New System.Drawing.SizeF(1834.0!, 56.0!)
        Me.XrTable24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow39
        '
        Me.XrTableRow39.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell151, Me.XrTableCell152, Me.XrTableCell153, Me.XrTableCell154, Me.XrTableCell155, Me.XrTableCell156})
        Me.XrTableRow39.Dpi = 254.0!
        Me.XrTableRow39.Name = "XrTableRow39"
        Me.XrTableRow39.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrTableRow39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow39.Weight = 1.0R
        '
        'XrTableCell151
        '
        Me.XrTableCell151.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell151.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell151.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.Materials.Description")})
        Me.XrTableCell151.Dpi = 254.0!
        Me.XrTableCell151.Name = "XrTableCell151"
        Me.XrTableCell151.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell151.StyleName = "LabelData"
        Me.XrTableCell151.StylePriority.UseBorderColor = False
        Me.XrTableCell151.StylePriority.UseBorders = False
        Me.XrTableCell151.Text = "MaterialCellTitle"
        Me.XrTableCell151.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell151.Weight = 0.44789078415322525R
        '
        'XrTableCell152
        '
        Me.XrTableCell152.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell152.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell152.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.Materials.UnitCostPrice", "{0:c2}")})
        Me.XrTableCell152.Dpi = 254.0!
        Me.XrTableCell152.Name = "XrTableCell152"
        Me.XrTableCell152.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell152.StyleName = "LabelData"
        Me.XrTableCell152.StylePriority.UseBorderColor = False
        Me.XrTableCell152.StylePriority.UseBorders = False
        Me.XrTableCell152.Text = "MaterialCellUnitCost"
        Me.XrTableCell152.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell152.Weight = 0.12655088948651616R
        '
        'XrTableCell153
        '
        Me.XrTableCell153.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell153.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell153.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.Materials.UnitSellPrice", "{0:c2}")})
        Me.XrTableCell153.Dpi = 254.0!
        Me.XrTableCell153.Name = "XrTableCell153"
        Me.XrTableCell153.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell153.StyleName = "LabelData"
        Me.XrTableCell153.StylePriority.UseBorderColor = False
        Me.XrTableCell153.StylePriority.UseBorders = False
        Me.XrTableCell153.Text = "XrTableCell153"
        Me.XrTableCell153.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell153.Weight = 0.12655096984229594R
        '
        'XrTableCell154
        '
        Me.XrTableCell154.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell154.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell154.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.Materials.Quantity")})
        Me.XrTableCell154.Dpi = 254.0!
        Me.XrTableCell154.Name = "XrTableCell154"
        Me.XrTableCell154.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell154.StyleName = "LabelData"
        Me.XrTableCell154.StylePriority.UseBorderColor = False
        Me.XrTableCell154.StylePriority.UseBorders = False
        Me.XrTableCell154.StylePriority.UseTextAlignment = False
        Me.XrTableCell154.Text = "XrTableCell154"
        Me.XrTableCell154.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell154.Weight = 0.04590562483213106R
        '
        'XrTableCell155
        '
        Me.XrTableCell155.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell155.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell155.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.Materials.TotalCostPrice", "{0:c2}")})
        Me.XrTableCell155.Dpi = 254.0!
        Me.XrTableCell155.Name = "XrTableCell155"
        Me.XrTableCell155.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell155.StyleName = "LabelData"
        Me.XrTableCell155.StylePriority.UseBorderColor = False
        Me.XrTableCell155.StylePriority.UseBorders = False
        XrSummary1.FormatString = "{0}"
        Me.XrTableCell155.Summary = XrSummary1
        Me.XrTableCell155.Text = "XrTableCell155"
        Me.XrTableCell155.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell155.Weight = 0.1265508408830645R
        '
        'XrTableCell156
        '
        Me.XrTableCell156.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell156.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell156.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MobileContracts.Materials.TotalSellPrice", "{0:c2}")})
        Me.XrTableCell156.Dpi = 254.0!
        Me.XrTableCell156.Name = "XrTableCell156"
        Me.XrTableCell156.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell156.StyleName = "LabelData"
        Me.XrTableCell156.StylePriority.UseBorderColor = False
        Me.XrTableCell156.StylePriority.UseBorders = False
        Me.XrTableCell156.Text = "MaterialTotalSell"
        Me.XrTableCell156.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell156.Weight = 0.126550890802767R
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable23})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.HeightF = 55.5625!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable23
        '
        Me.XrTable23.Dpi = 254.0!
        Me.XrTable23.LocationFloat = New DevExpress.Utils.PointFloat(25.00009!, 0.0!)
        Me.XrTable23.Name = "XrTable23"
        Me.XrTable23.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTable23.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow38})
        Me.XrTable23.SizeF = New System.Drawing.SizeF(1834.0!, 55.0!)
        Me.XrTable23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow38
        '
        Me.XrTableRow38.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell145, Me.XrTableCell146, Me.XrTableCell147, Me.XrTableCell148, Me.XrTableCell149, Me.XrTableCell150})
        Me.XrTableRow38.Dpi = 254.0!
        Me.XrTableRow38.Name = "XrTableRow38"
        Me.XrTableRow38.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 96.0!)
        Me.XrTableRow38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableRow38.Weight = 1.0R
        '
        'XrTableCell145
        '
        Me.XrTableCell145.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell145.Dpi = 254.0!
        Me.XrTableCell145.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell145.ForeColor = System.Drawing.Color.Black
        Me.XrTableCell145.Name = "XrTableCell145"
        Me.XrTableCell145.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell145.StyleName = "LabelTitle"
        Me.XrTableCell145.StylePriority.UseBorders = False
        Me.XrTableCell145.StylePriority.UseFont = False
        Me.XrTableCell145.StylePriority.UseForeColor = False
        Me.XrTableCell145.Text = "Accessories:"
        Me.XrTableCell145.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell145.Weight = 0.4478908188585608R
        '
        'XrTableCell146
        '
        Me.XrTableCell146.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell146.Dpi = 254.0!
        Me.XrTableCell146.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell146.Name = "XrTableCell146"
        Me.XrTableCell146.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell146.StyleName = "LabelTitle"
        Me.XrTableCell146.StylePriority.UseBorders = False
        Me.XrTableCell146.StylePriority.UseForeColor = False
        Me.XrTableCell146.StylePriority.UseTextAlignment = False
        Me.XrTableCell146.Text = "Unit Cost"
        Me.XrTableCell146.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell146.Weight = 0.12655086848635236R
        '
        'XrTableCell147
        '
        Me.XrTableCell147.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell147.Dpi = 254.0!
        Me.XrTableCell147.ForeColor = System.Drawing.Color.DimGray
        Me.XrTableCell147.Name = "XrTableCell147"
        Me.XrTableCell147.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell147.StyleName = "LabelTitle"
        Me.XrTableCell147.StylePriority.UseBorders = False
        Me.XrTableCell147.StylePriority.UseForeColor = False
        Me.XrTableCell147.StylePriority.UseTextAlignment = False
        Me.XrTableCell147.Text = "Unit Sell"
        Me.XrTableCell147.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        Me.XrTableCell147.Weight = 0.12655086848635236R
        '
        'XrTableCell148
        '
        Me.XrTableCell148.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
    End Sub

End Class
