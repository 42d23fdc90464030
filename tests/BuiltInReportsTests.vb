Imports DevExpress.XtraReports.UI
Imports Expand.Communication
Imports Expand.Data.Objects

Public Class BuiltInReportsTests
    ''' <summary>
    ''' UseSampleData runs before the session is opened, so the session comes from whatever client
    ''' CommunicationModule.CurrentBmsClient holds once that call returns; every test calls this
    ''' afresh instead of sharing one session.
    ''' </summary>
    Private Shared Function Session() As Expand.Data.ExpandSession
        UseSampleData()
        Return CommunicationModule.CurrentBmsClient.CreateSession()
    End Function

    ''' <summary>The printed texts of the report's document, one line per printed band.</summary>
    Private Shared Function Printed(report As XtraReport) As String
        ' Pages is filled only by CreateDocument, so the document has to be built before the page
        ' texts are read; the texts are then joined with newlines so one Contains can search the
        ' whole document.
        report.CreateDocument()
        Return String.Join(Environment.NewLine, report.Pages.Select(Function(p) p.Text))
    End Function

    <Fact>
    Public Sub BillingJob_PrintsPageOfCount_ButNotInHtml()
        ' Built for the job with key 1 of the sample data, the same job the service tests below
        ' use.
        Dim report As New rptBillingJob(Session().GetObjectByKey(Of Job)(1))
        Dim text = Printed(report)
        Dim html As New IO.MemoryStream()
        report.ExportToHtml(html)

        ' The expected count comes from report.Pages after Printed, so a three-page document must
        ' show "Page 1/3"; the HTML export of the same report must not contain the page-of-count
        ' text at all.
        Assert.Contains("Page 1/" & report.Pages.Count, text)
        Assert.DoesNotContain("Page 1/", System.Text.Encoding.UTF8.GetString(html.ToArray()))
    End Sub

    <Fact>
    Public Sub BillingJob_StartsEachJobOnANewPage_WithItsTotals()
        ' Given Nothing instead of a single job, the document covers more than one job, which the
        ' search for bill-to 2 below relies on.
        Dim report As New rptBillingJob(Session(), Nothing)
        report.CreateDocument()
        Dim pages = report.Pages.Select(Function(p) p.Text).ToList()
        ' Page text keeps a tab between a label and its value, so the search matches the second
        ' job's bill-to line exactly.
        Dim secondJob = pages.FindIndex(Function(p) p.Contains("Bill To:" & vbTab & "2"))

        ' The first page holding a totals line comes before the second job's page, and the last
        ' page holding one is that page itself. So the first job's totals print before the page
        ' break, and the second job starts a fresh page that carries its own totals.
        Assert.True(secondJob > pages.FindIndex(Function(p) p.Contains("Total Amount Inc GST:")))
        Assert.Equal(secondJob, pages.FindLastIndex(Function(p) p.Contains("Total Amount Inc GST:")))
    End Sub

    <Fact>
    Public Sub BillingSale_FormatsMobileNumbers_AndMarksAMissingOne()
        Dim sale = Session().GetObjectByKey(Of Sale)(1)
        Dim text = Printed(New rptBillingSale(sale))

        ' The sample sale has one contract whose number gets spaced as a mobile number and one
        ' with no number at all.
        Assert.Contains("0412 345 678", text)
        Assert.Contains("<no number>", text)

        ' A number with a country code is too long to format: both sale reports print it as stored.
        For Each contract In sale.MobileContracts
            ' The contracts are changed only on the loaded objects. Both reports below are built
            ' from this same sale and so print the changed numbers.
            contract.MobileNumber = "61 412 345 678"
        Next
        For Each report As XtraReport In {New rptBillingSale(sale), New rptInvoiceSale(sale)}
            text = Printed(report)
            Assert.Contains("61 412 345 678", text)
            ' "061 412" is what the text would hold if the longer number were padded and regrouped
            ' like a local one.
            Assert.DoesNotContain("061 412", text)
        Next
    End Sub

    <Fact>
    Public Sub InvoiceSale_ShowsTheMRORateExGST()
        Dim text = Printed(New rptInvoiceSale(Session().GetObjectByKey(Of Sale)(1)))

        ' The expected text uses the current culture's currency format with two decimals, so it
        ' matches however the machine's culture writes 50.
        Assert.Contains((50D).ToString("c2"), text) ' 55.00 inc GST
    End Sub

    <Fact>
    Public Sub ServiceFWO_TitlesTheMaterialsWithTheSaleNumber()
        Dim text = Printed(New rptServiceFWO(Session().GetObjectByKey(Of Job)(1)))

        Assert.Contains("Materials Assigned to Sale #1", text)
    End Sub

    <Fact>
    Public Sub ServiceFWO_AssetsNotes_PrintsAssetAndRemoteAccessLines()
        Dim text = Printed(New rptServiceFWO(Session().GetObjectByKey(Of Job)(1)))

        ' The asset lines and the remote-access lines of the job's site must all be printed. Each
        ' remote-access entry shows its extra fields in parentheses after the number or host.
        Assert.Contains("X200 Phone System SN:X200-0042", text)
        Assert.Contains("Panasonic - KX-TDE100 SN:PA-7781", text)
        Assert.Contains("(02) 9123 4567 (Usr:admin) (Pwd:acme2026) (Type:TeamViewer)", text)
        Assert.Contains("acme.example.net (VPN first)", text)
    End Sub

    <Fact>
    Public Sub ServiceFWO_WorkRequested_PutsTheRequestersInitialsFirst()
        Dim text = Printed(New rptServiceFWO(Session().GetObjectByKey(Of Job)(1)))

        ' Each work request is printed as the requester's initials, a spaced dash and then the
        ' request text.
        Assert.Contains("ML - Replace faulty handsets at reception", text)
        Assert.Contains("JS - Check the voicemail settings", text)
    End Sub

    <Fact>
    Public Sub SaleLadderDealer_CutsBothLaddersAtTopN()
        ' With TopN = 1, each ladder keeps only its first-ranked dealer. A dealer that tops
        ' neither ladder must not appear at all.
        Dim report As New rptSaleLadderDealer(Session(), Nothing) With {.TopN = 1}

        ' A second document of the same report ranks from 1 again.
        For Each printedText In {Printed(report), Printed(report)}
            Assert.Contains("Westgate Mobile" & vbTab & "1", printedText) ' most units
            Assert.Contains("Northside Comms" & vbTab & "1", printedText) ' most revenue
            Assert.DoesNotContain("Harbour Phones", printedText)
        Next
    End Sub

    <Fact>
    Public Sub SubscriptionUsage_GroupsUsersWhoMayLogIn_AtActiveDealers()
        Dim text = Printed(New rptSubscriptionUsage(Session()))
        ' The expected order of appearance: a group heading, then that group's dealers, with each
        ' dealer followed by its users.
        Dim order = {"Agent", "Westgate Mobile", "tnguyen", "Franchise", "Harbour Phones", "pbrown", "Northside Comms", "jsmith", "mlee"}

        ' Sorting the tokens by their position in the text and comparing with the list proves the
        ' order. A missing token has IndexOf -1 and sorts to the front, so any missing token other
        ' than "Agent" also breaks the equality.
        Assert.Equal(order, order.OrderBy(Function(t) text.IndexOf(t)).ToArray())
        Assert.DoesNotContain("akhan", text) ' may not log in
        Assert.DoesNotContain("rjones", text) ' inactive dealer
    End Sub
End Class
