' Prints one sale with a section per mobile contract. The constructor puts the sale into dataSale,
' and the Sale property reads it back from the report's DataSource. For each contract row, the
' detail band's BeforePrint handler fills in the plan and repayment text and shows or hides rows.
' The mobile-number cell handler then reads the visibility of PlanRow and PhoneRow1, so it depends
' on the band handler having already run for the same row.
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI
Imports Expand.Data.Objects

Partial Public Class rptBillingSale
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Rows, cells, bands and labels are declared WithEvents so that Handles clauses in this class
    ''' can attach to their events.
    ''' </summary>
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
    ''' Returns the first element of DataSource. It throws if DataSource is not a List(Of Sale) or
    ''' if the list is empty, and a Nothing DataSource also fails when indexed.
    ''' </summary>
    Public ReadOnly Property Sale As Sale
        Get
            Return DirectCast(MyBase.DataSource, List(Of Sale))(0)
        End Get
    End Property
    ''' <summary>
    ''' DO NOT USE THIS PARAMETERLESS CONSTRUCTOR
    ''' it is used for serialization and maybe the DX project designer in 15.1
    ''' </summary>
    <Obsolete("FOR DESIGNER USE ONLY, DO NOT USE IN CODE"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
    Public Sub New()
        MyBase.New()
        '
        ' Required for Windows Forms Designer support
        '
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' This is the constructor for code use; the parameterless one is kept for the designer.
    ''' </summary>
    Public Sub New(Sale As Sale)
        MyBase.New()
        '
        ' Required for Windows Forms Designer support
        '
        InitializeComponent()
        ' When Sale is Nothing, dataSale is left empty and its Session is left unchanged.
        If Sale IsNot Nothing Then
            ' The sale's Session is assigned to dataSale before the sale is added.
            dataSale.Session = Sale.Session
            dataSale.Add(Sale)
        End If
    End Sub
    ''' <summary>
    ''' Runs once per contract row and reads the current record from MobileContracts. The height is
    ''' reset to 10 at the start of each contract before rows are shown or hidden.
    ''' </summary>
    Private Sub ReportContractDetail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles MobileContractsDetail.BeforePrint
        MobileContractsDetail.Height = 10
        ' Layout is suspended while texts and row visibility change, then PerformLayout re-lays
        ' the table once at the end.
        ContractTable.SuspendLayout()
        Dim mobileContract As MobileContract = TryCast(MobileContracts.GetCurrentRow, MobileContract)
        ' Any missing part becomes an empty string, but its separating space remains. For example,
        ' a contract with only a plan titled "Max" prints " Max ".
        ContractCellPlanTitle.Text = String.Format("{0} {1} {2}", If(mobileContract.PlanCallSpend IsNot Nothing, mobileContract.PlanCallSpend.Title, ""), If(mobileContract.Plan IsNot Nothing, mobileContract.Plan.Title, ""), If(mobileContract.PlanTerm IsNot Nothing, mobileContract.PlanTerm.Title, ""))
        ' The suffix text is always printed here; whether the reader sees it is decided by MRORow
        ' on the next line.
        ContractCellMRO.Text = String.Format("{0} {1} Mobile Repayment Option", If(mobileContract.MRORate IsNot Nothing, mobileContract.MRORate.Title, ""), If(mobileContract.MROTerm IsNot Nothing, mobileContract.MROTerm.Title, ""))
        ' The repayment row appears only when both the rate and the term are set.
        MRORow.Visible = mobileContract.MROTerm IsNot Nothing And mobileContract.MRORate IsNot Nothing
        PhoneRow1.Visible = mobileContract.StockItem IsNot Nothing
        ' Both SIM cells are blanked when there is no SIM card. When a card is present, this
        ' handler does not set their text.
        If mobileContract.SimCard Is Nothing Then
            ContractCellSimCard.Text = ""
            ContractCellSimCardTitle.Text=""
        End If
        ' PlanRow's visibility set here is later read by the mobile-number cell handler for the
        ' same contract.
        PlanRow.Visible = mobileContract.Category.IsPlanAvailable
        ' The phone sale price is hidden for phone-plan categories and shown for every other
        ' category.
        If mobileContract.Category.IsPhonePlan Then
            ContractCellPhoneSalePrice.Visible = False
        Else
            ContractCellPhoneSalePrice.Visible = True
        End If
        ContractTable.PerformLayout()
    End Sub

    ''' <summary>
    ''' Uses PlanRow and PhoneRow1 as set by the detail band handler for the current contract, so it
    ''' reflects that contract's category and stock item.
    ''' </summary>
    Private Sub ContractCellPhoneMobileNumber_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles ContractCellPhoneMobileNumber.BeforePrint
        Dim cell = CType(sender, XRTableCell)
        ' If both the plan row and the phone row are shown, this cell is left empty.
        If PlanRow.Visible And PhoneRow1.Visible Then
            cell.Text = ""
            Return
        End If
        Dim mobileContract = CType(MobileContracts.GetCurrentRow, MobileContract)
        ' A Nothing or empty number prints a placeholder rather than a blank cell.
        If String.IsNullOrEmpty(mobileContract.MobileNumber) Then
            cell.Text = "<no number>"
            Return
        End If
        If IsNumeric(mobileContract.MobileNumber.Replace(" ", "")) AndAlso mobileContract.MobileNumber.Replace(" ", "").Length <= 10 Then
            ' CLng drops the leading zero and the format groups the digits in threes from the
            ' right, so "0"+ restores it. For example, "0412 345 678" becomes 412345678, then "412
            ' 345 678", then "0412 345 678". A five-digit number gives "012 345". Longer numbers,
            ' such as one with a country code, are shown as stored.
            cell.Text = "0" & String.Format("{0:### ### ###}", CLng(mobileContract.MobileNumber.Replace(" ", "")))
            Return
        End If
        ' This is reached when the number still has non-digit characters after spaces are removed,
        ' or has more than 10 digits, and it is printed exactly as stored.
        cell.Text = mobileContract.MobileNumber
    End Sub
End Class
