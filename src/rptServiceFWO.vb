' Prints a report for one job, with nested detail bands for its sales, their materials and job
' notes. The Job constructor puts a copy of the job into the dataJob collection through a nested
' unit of work, and a flag decides whether the notes band shows. While printing, the materials
' group header takes its title from the sale row that SaleReport is currently on.
Imports DevExpress.Data.Filtering
Imports eXpand.Security
Imports Expand.Data.Objects
Imports Expand.Core
Imports Expand.Core.ReportsExtension
Imports Expand.Functional
Imports eXpandBMS.Common
Imports DevExpress.Persistent.Base
Imports Expand.Expressions
Imports eXpandBMS.Common.BusinessObjects
Imports eXpandBMS.Common.Modules
Imports eXpandBMS.Common.Modules.HR
Imports eXpandBMS.DataService.Core

Partial Public Class rptServiceFWO
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DetailReport3 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail5 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow37 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents SaleReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents SaleDetail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents SaleMaterialReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents SaleMaterialDetail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow36 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents SaleMaterialHeader As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SaleMaterialFooter As DevExpress.XtraReports.UI.GroupFooterBand
    Private WithEvents RptServiceFWO_WorkRequested1 As rptServiceFWO_WorkRequested
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand

    ''' <summary>
    ''' Holds the job the report prints; the Job constructor replaces its Session with a nested unit
    ''' of work before adding the job.
    ''' </summary>
    Friend WithEvents dataJob As DevExpress.Xpo.XPCollection
    Friend WithEvents JobNoteReport As DevExpress.XtraReports.UI.DetailReportBand

    ''' <summary>
    ''' Runs only the designer setup in InitializeComponent, so no job is added and the notes band
    ''' keeps its designer visibility.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' MyClass.New runs the designer setup first, so dataJob and JobNoteReport exist before they
    ''' are used; ShowJobNotes defaults to False, which hides the notes band.
    ''' </summary>
    Public Sub New(ByVal Job As Job, ByVal Optional ShowJobNotes As Boolean = False)
        MyClass.New()


        ' When Job is Nothing, dataJob keeps its designer session and gets no rows.
        If Job IsNot Nothing Then
            ' GetNestedObject loads the job again inside the nested unit, so the report binds to
            ' that copy rather than the caller's instance, and edits stay in the nested unit until
            ' it is committed.
            dataJob.Session = Job.Session.BeginNestedUnitOfWork
            dataJob.Add(CType(dataJob.Session, DevExpress.Xpo.NestedUnitOfWork).GetNestedObject(Of Expand.Data.Objects.Job)(Job))
        End If
        JobNoteReport.Visible = ShowJobNotes

    End Sub


    Private Sub NoteReport_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles NoteReport.BeforePrint

    End Sub

    Private Sub WorkRequestedReport_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles WorkRequestedReport.BeforePrint

    End Sub


    Private Sub CellSiteAddress_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles CellSiteAddress.BeforePrint

    End Sub

    Private Sub CellDealer_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles CellDealer.BeforePrint

    End Sub


    Private Sub TechnicianSignatureLabel_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TechnicianSignatureLabel.BeforePrint

    End Sub

    Private Sub XrLabel16_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel16.BeforePrint
        ' The type test sends a missing or non-Sale row to the generic title instead of failing on
        ' the cast; for a sale with ID 42 the header reads "Materials Assigned to Sale #42".
        If SaleReport.GetCurrentRow IsNot Nothing AndAlso TypeOf SaleReport.GetCurrentRow Is Sale Then
            Dim Sale As Sale = SaleReport.GetCurrentRow
            XrLabel16.Text = "Materials Assigned to Sale #" & Sale.ID
        Else
            XrLabel16.Text = "Materials Assigned to sale"
        End If

    End Sub

End Class
