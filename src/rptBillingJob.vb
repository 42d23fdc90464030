' Builds a billing report for jobs held in the XPO collection xpcDesign. Each constructor runs
' InitializeComponent first and then fills that collection in one of two ways. The first gives it
' a session and criteria so that it queries on its own. The second places a nested-unit-of-work
' copy of a given Job into it. The Job property then reads the first object from whichever source
' was used. The page-info label's text is emptied for HTML output only.
Option Explicit On
Imports Expand.Data
Imports Expand.Data.Objects
Imports DevExpress.Xpo
Imports DevExpress.Data.Filtering

Partial Public Class rptBillingJob
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' The layout controls are declared Friend WithEvents so that handlers in this class can attach
    ''' to them with Handles clauses, as the page-info handler at the end of the class does.
    ''' </summary>
    Friend WithEvents XrTable11 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell54 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell57 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter4 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable13 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell58 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell59 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell60 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter5 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell61 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell62 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow15 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell63 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell65 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell64 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCrossBandBox1 As DevExpress.XtraReports.UI.XRCrossBandBox
    Friend WithEvents XrCrossBandBox2 As DevExpress.XtraReports.UI.XRCrossBandBox
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell66 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DetailReport1 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail3 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable15 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow18 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell68 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell69 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader5 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable14 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow17 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell67 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCrossBandBox3 As DevExpress.XtraReports.UI.XRCrossBandBox
    Friend WithEvents XrCrossBandBox4 As DevExpress.XtraReports.UI.XRCrossBandBox
    Friend WithEvents XrCrossBandBox6 As DevExpress.XtraReports.UI.XRCrossBandBox
    Friend WithEvents XrCrossBandBox5 As DevExpress.XtraReports.UI.XRCrossBandBox
    Friend WithEvents XrTableCell70 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter6 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTableCell72 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell74 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow21 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow22 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell82 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell83 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell84 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell85 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell86 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell87 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow19 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell80 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell81 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow20 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell75 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell76 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell77 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell78 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell79 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TaxAmount As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents TotalSellPriceInc As DevExpress.XtraReports.UI.CalculatedField

    ''' <summary>
    ''' Returns the element at index 0 without checking the count. When the Job constructor was
    ''' given Nothing, nothing was added, so there is no first element. With the criteria
    ''' constructor, index 0 is whichever matching job the collection loaded first.
    ''' </summary>
    Public ReadOnly Property Job As Job
        Get
            Return xpcDesign.Object(0)
        End Get
    End Property
    ''' <summary>
    ''' Query-driven mode: the collection loads its own rows through the given session, so the
    ''' report shows whichever jobs the criteria match rather than an object already in memory.
    ''' </summary>
    Public Sub New(ByVal Session As IExpandSession, ByVal Criteria As CriteriaOperator)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        xpcDesign.Session = Session
        ' Loading is switched on so the collection may fetch from the database when it is first
        ' read; the criteria assigned next decide which rows that fetch returns.
        xpcDesign.LoadingEnabled = True
        xpcDesign.Criteria = Criteria
    End Sub
    ''' <summary>
    ''' Object-driven mode: no query is run. When Job is Nothing the collection stays empty and has
    ''' no session set here.
    ''' </summary>
    Public Sub New(ByVal Job As Job)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        If Job IsNot Nothing Then
            ' A nested unit of work is opened on the job's own session, and the collection is
            ' bound to it. Objects in an XPCollection must belong to the collection's session,
            ' which is why the caller's job is not added directly.
            xpcDesign.Session = Job.Session.BeginNestedUnitOfWork
            ' GetNestedObject returns the job's counterpart inside the nested unit, reflecting the
            ' parent session's current state, including unsaved changes. Nothing in this class
            ' commits the nested unit, so edits made through the report's copy do not reach the
            ' parent session from here.
            xpcDesign.Add(CType(xpcDesign.Session, NestedUnitOfWork).GetNestedObject(Of Job)(Job))
        End If
    End Sub
    Private Sub lblPageInfo_HtmlItemCreated(sender As Object, e As DevExpress.XtraReports.UI.HtmlEventArgs) Handles lblPageInfo.HtmlItemCreated
        ' Runs while the label is rendered as HTML. Clearing the brick text hides the label's
        ' content in HTML output only, and leaves print, preview and other export formats as they
        ' are.
        e.Brick.Text = ""
    End Sub
End Class
