' Stamps each printed page with its page position.
Partial Public Class rptBillingJob
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub lblPageInfo_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles lblPageInfo.PrintOnPage

        ' PageIndex counts from zero, so the first of three pages shows Page 1/3.
        lblPageInfo.Text = "Page " & (e.PageIndex + 1) & "/" & e.PageCount
    End Sub
End Class
