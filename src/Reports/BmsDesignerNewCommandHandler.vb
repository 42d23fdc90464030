Imports System.ComponentModel.Design
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.Design
Imports DevExpress.XtraReports.UserDesigner

Namespace Reports
Public Class BmsDesignerNewCommandHandler
    Implements ICommandHandler

    ''' <summary>
    ''' Designer controller supplied at construction; new reports are opened in it and its active
    ''' design panel supplies the designer host.
    ''' </summary>
    Private controller As XRDesignMdiController

    Public Sub New(ByVal controller As XRDesignMdiController)
        Me.controller = controller
    End Sub

    Public Overridable Sub HandleCommand(ByVal command As ReportCommand, ByVal args As Object()) _
        Implements ICommandHandler.HandleCommand

        ' The interface's CanHandleCommand is reused as the gate; Nothing stands in for its ByRef
        ' flag, whose result is ignored here.
        Dim handler As ICommandHandler = CType(Me, ICommandHandler)
        If handler.CanHandleCommand(command, Nothing) Then

            If command = ReportCommand.NewReport Then
                Using selectDataTypeForm = New frmSelectReportDataType()

                    Dim dr = selectDataTypeForm.ShowDialog()

                    ' Cancelling the dialog creates no report.
                    If System.Windows.Forms.DialogResult.OK = dr Then
                        Dim report As BmsReport = New BmsReport()

                        ' For a selected type named Customer this gives "New Customer Report".
                        report.DisplayName = "New " & selectDataTypeForm.SelectedDataType.Name & " Report"
                        report.DataTypeString = selectDataTypeForm.SelectedDataType.FullName
                        ' Must run before the next line, so that ActiveDesignPanel is the panel
                        ' holding this report.
                        controller.OpenReport(report)
                        ' TryCast yields Nothing if the panel's service is not an IDesignerHost.
                        Design.DesignToolHelper.AddToContainer(TryCast(controller.ActiveDesignPanel.GetService(GetType(IDesignerHost)), IDesignerHost), report.SourceCollection, report.DataTypeDisplayName)
                    End If
                End Using
            End If

        End If
    End Sub

    Public Function CanHandleCommand(ByVal command As ReportCommand, ByRef useNextHandler As Boolean) As Boolean _
        Implements ICommandHandler.CanHandleCommand

        If command = ReportCommand.NewReport Or command = ReportCommand.AddChartPanel Then
            ' False keeps later handlers from also processing these two commands.
            useNextHandler = False
            Return True
        End If
        Return False
    End Function
End Class
End Namespace
