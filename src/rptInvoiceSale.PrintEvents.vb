' Fills in cell and label text on an invoice report while it prints, using DevExpress print events
' on its controls. The contract cell handlers take the current row of MobileContracts with
' GetCurrentRow. They replace the cell text only when that row and the value they need are
' present; otherwise the text set in the designer stays. The footer label is rewritten on each
' page with its page position, and its HTML brick text is emptied.
Imports DevExpress.Xpo
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraReports.Parameters
Imports Expand.Data
Imports Expand.Data.Objects

Partial Public Class rptInvoiceSale
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' WithEvents lets the Handles clause on ContractCellMRORate_BeforePrint attach to this cell's
    ''' BeforePrint event.
    ''' </summary>
    Friend WithEvents ContractCellMRORate As DevExpress.XtraReports.UI.XRTableCell

#Region " MOBILE CONTRACTS: SHOW MRO RATE, CII RATE "
    Private Sub ContractCellPlanMobileNumber_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ContractCellPlanMobileNumber.BeforePrint
        ' CType gives Nothing when there is no current row, and the Nothing check that follows
        ' covers that case. A row of any other type would throw InvalidCastException.
        Dim ContractItem As Data.Objects.MobileContract = CType(Me.MobileContracts.GetCurrentRow, MobileContract)
        If ContractItem IsNot Nothing AndAlso ContractItem.MobileNumber <> "" AndAlso IsNumeric(ContractItem.MobileNumber.Replace(" ", "")) AndAlso ContractItem.MobileNumber.Replace(" ", "").Length <= 10 Then
            ' Spaces are stripped and the number is reformatted. Converting to an integer drops
            ' the leading zero, so "0" is added back: "0412 345 678" becomes 412345678, then "0412
            ' 345 678". Numbers longer than ten characters keep their existing text.
            Me.ContractCellPlanMobileNumber.Text = "0" & String.Format("{0:### ### ###}", CLng(ContractItem.MobileNumber.Replace(" ", "")))
        End If
    End Sub

#Region " FOOTER: PAGE INFO "
    Private Sub XrLabel25_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs)

    End Sub
    Private Sub lblPageInfo_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblPageInfo.BeforePrint

    End Sub
    Private Sub lblPageInfo_HtmlItemCreated(sender As Object, e As DevExpress.XtraReports.UI.HtmlEventArgs) Handles lblPageInfo.HtmlItemCreated
        ' Emptying the brick text means no page numbering appears in HTML output.
        e.Brick.Text = ""
    End Sub
    Private Sub lblPageInfo_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles lblPageInfo.PrintOnPage
        ' PageIndex counts from zero, so one is added. The third page of five reads "Page 3/5".
        ' The + is evaluated before the & joins, so the page index is added as a number and not as
        ' text.
        lblPageInfo.Text = "Page " & e.PageIndex + 1 & "/" & e.PageCount
    End Sub
#End Region

#Region " FOOTER: CALCULATION, PAYMENTS"
    Private Sub lblInvoicePayments_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblInvoicePayments.BeforePrint

    End Sub
    Private Sub lblInvoiceBalance_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblInvoiceBalance.BeforePrint

    End Sub
#End Region

    Private Sub ContractCellMRORate_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ContractCellMRORate.BeforePrint
        ' Same row lookup as the mobile number cell, so both cells read from the same contract
        ' row.
        Dim ContractItem As Data.Objects.MobileContract = CType(Me.MobileContracts.GetCurrentRow, MobileContract)
        If (ContractItem IsNot Nothing) AndAlso (ContractItem.MRORate IsNot Nothing) Then
            ' Dividing AmountInc by 11 and multiplying by 10 gives ten-elevenths of it: 110.00
            ' becomes 100.00. "c2" then shows it in the current culture's currency format with two
            ' decimals.
            Me.ContractCellMRORate.Text = Convert.ToDecimal((ContractItem.MRORate.AmountInc / 11) * 10).ToString("c2")
        End If
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint

    End Sub
    Private Sub ReportContractItemsDetail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs)

    End Sub
#End Region

    Private Sub lblInvoiceTotalEx_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblInvoiceTotalEx.BeforePrint

    End Sub
    Private Sub lblInvoiceGST_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblInvoiceGST.BeforePrint

    End Sub

    Private Sub TelstraGP_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TelstraGP.BeforePrint

    End Sub
    Private Sub ReportContractItems_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs)

    End Sub
    Private Sub ReportContract_DataSourceRowChanged(sender As Object, e As DevExpress.XtraReports.UI.DataSourceRowEventArgs)

    End Sub
    Private Sub rptInvoiceSale_AfterPrint(sender As Object, e As System.EventArgs) Handles Me.AfterPrint

    End Sub

    Private Sub XrTableCell10_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrTableCell10.BeforePrint

    End Sub
End Class
