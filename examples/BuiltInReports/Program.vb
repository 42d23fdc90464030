Imports DevExpress.Data.Filtering
Imports DevExpress.XtraReports.UI
Imports Expand
Imports Expand.Communication
Imports Expand.Data.Objects

''' <summary>
''' Prints each built-in report the way the program's callers do, as HTML files in the folder
''' given on the command line. The data is the sample data file copied beside this program.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim folder = args(0)
        IO.Directory.CreateDirectory(folder)
        CommunicationModule.CurrentBmsClient = New BmsClient(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ExpandData.xml"))
        Dim session = CommunicationModule.CurrentBmsClient.CreateSession()
        Dim job = session.FindObject(Of Job)(Nothing)
        Dim sale = session.FindObject(Of Sale)(Nothing)

        Export(folder, "BillingJob", New rptBillingJob(job))
        Export(folder, "BillingJobs", New rptBillingJob(session, CriteriaOperator.Parse("[ID] = ?", job.ID)))
        Export(folder, "ServiceFWO", New rptServiceFWO(job, True))
        Export(folder, "BillingSale", New rptBillingSale(sale))
        Export(folder, "InvoiceSale", New rptInvoiceSale(sale))
        Export(folder, "PurchaseOrder", New rptPurchaseOrder(session.FindObject(Of PurchaseOrder)(Nothing)))
        Export(folder, "SaleLadderDealer", New rptSaleLadderDealer(session, Nothing) With {.TopN = 2})
        Export(folder, "SubscriptionUsage", New rptSubscriptionUsage(session))
        Export(folder, "NoteActivity", New rptNoteActivity())
    End Sub

    Private Sub Export(folder As String, name As String, report As XtraReport)
        report.ExportToHtml(IO.Path.Combine(folder, name & ".html"))
        Console.WriteLine(name & ".html")
    End Sub
End Module
