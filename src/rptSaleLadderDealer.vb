' Prints a dealer sales ladder as two ranked lists, by sale price and by sale count, each cut off
' after TopN rows. The report's BeforePrint resets both rank counters, then each detail band
' numbers its rows and cancels those past TopN. SalesView reads from the caller's UnitOfWork.
Imports DevExpress.Data.Filtering
Imports DevExpress.Xpo
Imports DevExpress.XtraReports.UI

Public Class rptSaleLadderDealer
  ''' <summary>
  ''' Next rank for the sale price list; starts at 1.
  ''' </summary>
  Private SalePriceRankCount As Integer = 1
  Private SaleCountRankCount As Integer = 1
  ''' <summary>
  ''' options is ignored; this overload just forwards.
  ''' </summary>
  Public Sub New(ByVal UOW As UnitOfWork, ByVal criteria As CriteriaOperator, ByVal options As Object)
    Me.New(UOW, criteria)
  End Sub
  Public Property TopN As Integer = 10

  Public Property ShowSalePriceReport() As Boolean
    Get
      Return _showSalePriceReport
    End Get
    Set(ByVal value As Boolean)
      _showSalePriceReport = value
      SalePriceReport.Visible = value
    End Set
  End Property
  Private _showSalePriceReport As Boolean = True
  Public Property ShowUnitReport As Boolean
    Get
      Return _showUnitReport
    End Get
    Set(ByVal value As Boolean)
      _showUnitReport = value
      UnitReport.Visible = value
    End Set
  End Property
  Private _showUnitReport As Boolean = True
  Private Sub rptSaleLadderDealer_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
    ' Resetting here restarts ranks at 1 on every reprint instead of continuing the previous run.
    SalePriceRankCount = 1
    SaleCountRankCount = 1
  End Sub
  Public Sub New(ByVal UOW As UnitOfWork, criteria As CriteriaOperator)
    Me.InitializeComponent()
    ' Add any initialization after the InitializeComponent() call.
    SalesView.Session = UOW
    ' With no criteria, SalesView keeps its existing criteria.
    If criteria IsNot Nothing Then
      SalesView.Criteria = criteria
    End If
  End Sub

  Private Sub SaleCountRankDetail_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles SaleCountRankDetail.BeforePrint
    ' With TopN 10, rows 1 to 10 get ranks 1 to 10; the 11th sees 11 > 10 and is cancelled, as are
    ' all later rows, and a TopN of 0 or less hides every row.
    If SaleCountRankCount > TopN Then
      e.Cancel = True
      Exit Sub
    End If
    SaleCountRank.Text = CStr(SaleCountRankCount)
    SaleCountRankCount += 1
  End Sub

  Private Sub SalePriceRankDetail_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles SalePriceRankDetail.BeforePrint
    If SalePriceRankCount > TopN Then
      e.Cancel = True
      Exit Sub
    End If
    SalePriceRank.Text = CStr(SalePriceRankCount)
    SalePriceRankCount += 1

  End Sub
End Class
