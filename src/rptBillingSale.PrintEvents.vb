' Print-time handlers for a DevExpress billing report that reformat values from the current
' mobile-contract row just before their cells render, and write the page counter as each page is
' laid out. The contract cells read MobileContracts.GetCurrentRow(), so they depend on that data
' source being positioned on the row being printed. Most handlers are empty, and those controls
' keep their default output.
Imports DevExpress.XtraReports.UI
Imports Expand.Data.Objects
Partial Public Class rptBillingSale
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Declared WithEvents so the Handles clause on the MRO rate handler can bind to this cell.
    ''' </summary>
    Friend WithEvents ContractCellMRORate As DevExpress.XtraReports.UI.XRTableCell

    Private Sub ContractCellPlanMobileNumber_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles ContractCellPlanMobileNumber.BeforePrint

        Dim Record As MobileContract = MobileContracts.GetCurrentRow()
        ' With no current row or no number, the cell keeps its bound text.
        If Not Record Is Nothing AndAlso Not String.IsNullOrEmpty(Record.MobileNumber) Then
            If IsNumeric(Record.MobileNumber.Replace(" ", "")) = True AndAlso Record.MobileNumber.Replace(" ", "").Length <= 10 Then
                ' CLng drops the leading zero, so it is put back: "0412 345 678" becomes
                ' 412345678, formats as "412 345 678", and shows as "0412 345 678". Numbers that
                ' are not numeric, or longer than ten digits, keep their bound text.
                ContractCellPlanMobileNumber.Text = "0" & String.Format("{0:### ### ###}", CLng(Record.MobileNumber.Replace(" ", "")))
            End If
        End If


    End Sub

    ''' <summary>
    ''' Has no Handles clause, so nothing in this class attaches it to an event.
    ''' </summary>
    Private Sub XrLabel25_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs)

    End Sub

    Private Sub lblPageInfo_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblPageInfo.BeforePrint

    End Sub


    Private Sub lblPageInfo_HtmlItemCreated(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.HtmlEventArgs) Handles lblPageInfo.HtmlItemCreated
        ' Blanking the brick means HTML export shows no page counter, while other outputs get the
        ' text set in PrintOnPage.
        e.Brick.Text = ""
    End Sub


    Private Sub lblPageInfo_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles lblPageInfo.PrintOnPage
        ' PageIndex is zero-based, so the first of three pages prints "Page 1/3".
        lblPageInfo.Text = ("Page " & (e.PageIndex + 1) & ("/" & e.PageCount))
    End Sub

    Private Sub lblInvoicePayments_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblInvoicePayments.BeforePrint

    End Sub

    Private Sub lblInvoiceBalance_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblInvoiceBalance.BeforePrint

    End Sub

    Private Sub ContractCellMRORate_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles ContractCellMRORate.BeforePrint

        Dim Record As MobileContract = MobileContracts.GetCurrentRow()
        ' If there is no row or no rate, the cell is left with its bound text.
        If Not Record Is Nothing AndAlso Not Record.MRORate Is Nothing Then

            ' Multiplying by 10/11 takes out the one-eleventh share: 110.00 becomes 100.00, shown
            ' as currency with two decimals in the current culture.
            ContractCellMRORate.Text = (Record.MRORate.AmountInc / 11 * 10).ToString("c2")

        End If

    End Sub


    Private Sub Detail_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint

    End Sub

    Private Sub ReportContractItemsDetail_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs)

    End Sub

    Private Sub lblInvoiceTotalEx_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblInvoiceTotalEx.BeforePrint

    End Sub

    Private Sub lblInvoiceGST_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblInvoiceGST.BeforePrint

    End Sub

    Private Sub TelstraGP_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles TelstraGP.BeforePrint

    End Sub

    Private Sub ReportContractItems_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs)

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so nothing in this class attaches it to the row-change event.
    ''' </summary>
    Private Sub ReportContract_DataSourceRowChanged(sender As Object, e As DataSourceRowEventArgs)
    End Sub


    Private Sub rptBillingSale_AfterPrint(sender As System.Object, e As System.EventArgs) Handles Me.AfterPrint

    End Sub

    Private Sub XrTableCell10_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCell10.BeforePrint

    End Sub

End Class
