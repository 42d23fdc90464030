' Prints a sale invoice report for one Sale. The constructor adds the sale to the dataSale
' collection under the sale's own session, and the Sale property reads the first element back from
' the report's DataSource list. As each mobile contract row prints, the detail band's BeforePrint
' handler fills the plan and repayment text and shows or hides the plan, phone and repayment rows.
' The mobile number cell's handler then reads the PlanRow and PhoneRow1 visibility set for that
' row, so it depends on the detail handler having run first for the same contract.
Imports Expand.Data.Objects

Partial Public Class rptInvoiceSale
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrTableCell162 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow26 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell170 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell175 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell120 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell119 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow25 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell164 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell163 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter8 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable27 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow27 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell165 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell166 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell167 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable28 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow28 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell78 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell79 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell80 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell81 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell168 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable29 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow29 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell118 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell169 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell171 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable9 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter9 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents ReportFooter1 As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTableCell74 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell66 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell75 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow30 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell121 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow32 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell114 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell115 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell

    ''' <summary>
    ''' Casts DataSource to List(Of Sale) and returns index 0, so DataSource must be a non-empty
    ''' list of sales; an empty list raises an out-of-range exception.
    ''' </summary>
    Public ReadOnly Property Sale As Sale
        Get
            Return CType(DataSource, List(Of Sale))(0)
        End Get
    End Property

    ''' <summary>
    ''' The Obsolete and browsability attributes make code that calls this parameterless constructor
    ''' get a warning and hide it from editors, while the designer can still create the report.
    ''' </summary>
    <Obsolete("FOR DESIGNER USE ONLY, DO NOT USE IN CODE"), System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Builds the layout first and then binds the sale; when Sale is Nothing it returns after
    ''' layout, and no sale is added.
    ''' </summary>
    Public Sub New(ByVal Sale As Sale)
        InitializeComponent()
        If (Sale Is Nothing) Then
            Return
        End If
        ' The collection's Session is set to the sale's own before Add, so the collection and the
        ' added sale use the same session.
        Me.dataSale.Session = Sale.Session
        dataSale.Add(Sale)
    End Sub

    ''' <summary>
    ''' Runs once for each contract row, before that row prints, and sets the row's text and
    ''' visibility from the current MobileContract.
    ''' </summary>
    Private Sub ReportContractDetail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MobileContractsDetail.BeforePrint
        ' Resets the band height on every row, so a height left by the previous contract does not
        ' carry over.
        MobileContractsDetail.Height = 10
        ' Layout is suspended while several rows and cells change visibility, and PerformLayout at
        ' the end recalculates the table once.
        ContractTable.SuspendLayout()
        Dim mobileContract = TryCast(MobileContracts.GetCurrentRow(), MobileContract)
        ' Joins three optional titles with single spaces, and a missing one becomes an empty
        ' string; with only a Plan titled "X" the text is " X ", with both outer spaces kept.
        ContractCellPlanTitle.Text = String.Format("{0} {1} {2}", If(mobileContract.PlanCallSpend IsNot Nothing, mobileContract.PlanCallSpend.Title, ""), If(mobileContract.Plan IsNot Nothing, mobileContract.Plan.Title, ""), If(mobileContract.PlanTerm IsNot Nothing, mobileContract.PlanTerm.Title, ""))
        ContractCellMRO.Text = String.Format("{0} {1} Mobile Repayment Option", If(mobileContract.MRORate IsNot Nothing, mobileContract.MRORate.Title, ""), If(mobileContract.MROTerm IsNot Nothing, mobileContract.MROTerm.Title, ""))
        ' The repayment row appears only when both term and rate are set, so its text is never
        ' printed with one half missing.
        MRORow.Visible = ((mobileContract.MROTerm IsNot Nothing) And (mobileContract.MRORate IsNot Nothing))
        PhoneRow1.Visible = mobileContract.StockItem IsNot Nothing
        ' SIM cells are cleared only when there is no SIM card; otherwise their text is left as it
        ' is.
        If mobileContract.SimCard Is Nothing Then
            ContractCellSimCard.Text = ""
            ContractCellSimCardTitle.Text = ""
        End If
        ' Plan row visibility follows the category, and phone-plan categories hide the phone sale
        ' price cell.
        PlanRow.Visible = mobileContract.Category.IsPlanAvailable
        If mobileContract.Category.IsPhonePlan Then
            ContractCellPhoneSalePrice.Visible = False
        Else
            ContractCellPhoneSalePrice.Visible = True
        End If
        ContractTable.PerformLayout()
    End Sub

    Private Sub ContractCellPhoneMobileNumber_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ContractCellPhoneMobileNumber.BeforePrint
        Dim cell As DevExpress.XtraReports.UI.XRTableCell = sender
        ' When both the plan row and the phone row are visible for this contract, the number cell
        ' is left blank. These flags come from the detail handler for the current row.
        If PlanRow.Visible And PhoneRow1.Visible Then
            cell.Text = ""
            Return
        End If
        ' Reads the same current contract row that the detail handler used.
        Dim mobileContract As MobileContract = MobileContracts.GetCurrentRow()
        ' A Nothing or empty number prints the placeholder text instead of a blank cell.
        If String.IsNullOrEmpty(mobileContract.MobileNumber) Then
            cell.Text = "<no number>"
            Return
        End If
        ' Spaces are stripped before both the numeric test and the length test. For example, "02
        ' 9876 5432" becomes "0298765432", which is 10 characters long, so it is converted and
        ' printed as "0298 765 432".
        If IsNumeric(mobileContract.MobileNumber.Replace(" ", "")) AndAlso mobileContract.MobileNumber.Replace(" ", "").Length <= 10 Then
            ' CLng drops the leading zero, so it is added back. For example, "0412 345 678"
            ' becomes 412345678, which is formatted as "412 345 678" and printed as "0412 345
            ' 678". Longer numbers are printed as stored.
            cell.Text = "0" + String.Format("{0:### ### ###}", CLng(mobileContract.MobileNumber.Replace(" ", "")))
        Else
            cell.Text = mobileContract.MobileNumber
        End If
    End Sub
End Class
