' Declares the section bands and layout controls of a DevExpress XtraReport subclass, as one part
' of a partial class that the compiler merges with the class's other parts. Every field is Friend
' WithEvents, so code in the same assembly can reach each control, and Handles clauses in the
' class subscribe to that control's events. Assigning a new object to one of these fields moves
' its Handles subscriptions to the new object. The bands (report header, detail, group header and
' footer, nested detail reports) define the printed sections, and the tables, rows, cells and
' cross-band boxes are the controls placed in them.
Partial Public Class rptBillingSale
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Each field stays Nothing until it is assigned, so touching a control before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents XrTableCell69 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell48 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' A GroupFooterBand prints once after each group of records, so anything placed in it repeats
    ''' per group, not per detail row.
    ''' </summary>
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable15 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow17 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell58 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell71 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell67 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell68 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' An XRCrossBandBox draws one rectangle from a start band to an end band, so it can frame
    ''' content across band boundaries.
    ''' </summary>
    Friend WithEvents XrCrossBandBox5 As DevExpress.XtraReports.UI.XRCrossBandBox
    Friend WithEvents XrCrossBandBox6 As DevExpress.XtraReports.UI.XRCrossBandBox
    Friend WithEvents XrCrossBandBox7 As DevExpress.XtraReports.UI.XRCrossBandBox
    Friend WithEvents XrTable16 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow19 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell73 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' A ReportHeaderBand prints once at the start of the report or nested report that holds it.
    ''' </summary>
    Friend WithEvents ReportHeader3 As DevExpress.XtraReports.UI.ReportHeaderBand
    ''' <summary>
    ''' A DetailReportBand is a nested report that prints its own DetailBand once for each row of
    ''' the data it is bound to, separately from the main report's rows.
    ''' </summary>
    Friend WithEvents DetailReport2 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail5 As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' MobileContracts is another DetailReportBand, so it also repeats its own detail band for each
    ''' row of its bound data.
    ''' </summary>
    Friend WithEvents MobileContracts As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents MobileContractsDetail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents ReportHeader4 As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents DetailReport5 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail9 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable24 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow39 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell151 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell152 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell153 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell154 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell155 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell156 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable23 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow38 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell145 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell146 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell147 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell148 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell149 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell150 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable25 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow40 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell158 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell159 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell160 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell161 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCrossBandBox8 As DevExpress.XtraReports.UI.XRCrossBandBox
    Friend WithEvents XrCrossBandBox10 As DevExpress.XtraReports.UI.XRCrossBandBox
    ''' <summary>
    ''' A GroupHeaderBand prints before each group, and a group footer closes it, so the two bracket
    ''' each group's detail rows.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter3 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail2 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport1 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail3 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport4 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail8 As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' In an XRTable, every cell in a row takes that row's height, and each row's cell widths add
    ''' up to the table's width, so resizing one cell changes the cells next to it.
    ''' </summary>
    Friend WithEvents ContractTable As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents PlanRow As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents ContractCellPlanMobileNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ContractCellPlanTitle As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell125 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell126 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PhoneRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents ContractCellPhoneMobileNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ContractCellPhoneDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell129 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell130 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell131 As DevExpress.XtraReports.UI.XRTableCell
End Class
