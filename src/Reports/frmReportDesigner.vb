Namespace Reports
''' <summary>
''' The report designer window: the New and Save As handlers, the Report Details panel beside the
''' field list, and the preview filter dialog before every preview.
''' </summary>
Public Class frmReportDesigner
    Inherits DevExpress.XtraReports.UserDesigner.XRDesignForm
    Implements DevExpress.XtraReports.UserDesigner.ICommandHandler

    Private fReportInfo As ucReportInfo
    ' Set while the controller runs its own preview after the filter dialog.
    Private fPreviewing As Boolean

    Public Sub New()
        Text = "Report Designer"
        DesignMdiController.AddCommandHandler(New BmsDesignerNewCommandHandler(DesignMdiController))
        DesignMdiController.AddCommandHandler(New BmsDesignerSaveAsCommandHandler(DesignMdiController))
        DesignMdiController.AddCommandHandler(Me)
        fReportInfo = New ucReportInfo(Me)
        AddHandler DesignMdiController.ActiveDesignPanelChanged, Sub() fReportInfo.Report = TryCast(ActiveDesignPanel?.Report, BmsReport)
    End Sub

    Public ReadOnly Property ActiveDesignPanel As DevExpress.XtraReports.UserDesigner.XRDesignPanel
        Get
            Return DesignMdiController.ActiveDesignPanel
        End Get
    End Property

    Public Sub UpdateFieldList()
        Dim host = TryCast(ActiveDesignPanel.GetService(GetType(System.ComponentModel.Design.IDesignerHost)), System.ComponentModel.Design.IDesignerHost)
        For Each pnl In DesignDockManager.Panels
            If TypeOf pnl Is DevExpress.XtraReports.UserDesigner.FieldListDockPanel Then CType(pnl, DevExpress.XtraReports.UserDesigner.FieldListDockPanel).UpdateDataSource(host)
        Next
    End Sub

    ''' <summary>
    ''' Shows the report's new title on its tab: setting the panel's state refreshes the caption.
    ''' </summary>
    Public Sub UpdateDisplayName()
        If ActiveDesignPanel IsNot Nothing Then ActiveDesignPanel.ReportState = ActiveDesignPanel.ReportState
    End Sub

    Private Function CanHandleCommand(command As DevExpress.XtraReports.UserDesigner.ReportCommand, ByRef useNextHandler As Boolean) As Boolean Implements DevExpress.XtraReports.UserDesigner.ICommandHandler.CanHandleCommand
        Return command = DevExpress.XtraReports.UserDesigner.ReportCommand.ShowPreviewTab AndAlso Not fPreviewing
    End Function

    ''' <summary>
    ''' Asks for the preview's filter, loads the report's rows and lets the controller preview them;
    ''' a cancelled dialog shows no preview.
    ''' </summary>
    Private Sub HandleCommand(command As DevExpress.XtraReports.UserDesigner.ReportCommand, args() As Object) Implements DevExpress.XtraReports.UserDesigner.ICommandHandler.HandleCommand
        Dim report = TryCast(ActiveDesignPanel?.Report, BmsReport)
        If report Is Nothing Then Return
        Using frm As New frmReportPreviewFilter(DesignMdiController)
            If frm.ShowDialog() <> DialogResult.OK Then Return
            report.FilterString = frm.GetCriteria()
        End Using
        If report.SourceCollection IsNot Nothing Then
            report.SourceCollection.LoadingEnabled = True
            report.SourceCollection.Reload()
        End If
        fPreviewing = True
        Try
            DesignMdiController.ExecCommand(command)
        Finally
            fPreviewing = False
        End Try
    End Sub
End Class
End Namespace
