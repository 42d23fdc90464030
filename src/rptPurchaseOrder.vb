Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UI.XRTableCell

Public Class rptPurchaseOrder
    ''' <summary>
    ''' Passing Nothing leaves the report with no order to print.
    ''' </summary>
    Public Sub New(ByVal PO As Data.Objects.PurchaseOrder)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call
        If PO Is Nothing Then Return
        dataPO.Session = PO.Session.BeginNestedUnitOfWork
        ' The collection uses the nested session, so it must hold that session's copy of PO.
        dataPO.Add(CType(dataPO.Session, DevExpress.Xpo.NestedUnitOfWork).GetNestedObject(PO))
    End Sub
End Class
