' Handles the report designer's Save As command for BmsReport documents by writing the layout to a
' chosen .bmsreport file. It first shows frmReportSaveAs; only if the user confirms with the file
' option checked does it ask for a path. After the layout is written, it marks the active design
' panel as saved. CanHandleCommand claims only SaveFileAs, and HandleCommand checks that again
' before doing any work.
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraReports.UI
Imports System.Windows.Forms

Namespace Reports
Public Class BmsDesignerSaveAsCommandHandler
    Implements ICommandHandler

    ''' <summary>
    ''' Source of the active design panel: the report is read from it, and it is marked saved once
    ''' the file is written.
    ''' </summary>
    Private controller As XRDesignMdiController

    Sub New(ByVal controller As XRDesignMdiController)
        Me.controller = controller
    End Sub

    Public Overridable Sub HandleCommand(command As ReportCommand, args() As Object) Implements ICommandHandler.HandleCommand
        Dim handled As Boolean = False
        If (CanHandleCommand(command, handled)) Then
            ' Returns without any dialog when there is no controller, no active panel, or a report
            ' of another type.
            If controller Is Nothing OrElse controller.ActiveDesignPanel Is Nothing _
                OrElse TypeOf (controller.ActiveDesignPanel.Report) IsNot BmsReport Then Return
            Dim report = CType(controller.ActiveDesignPanel.Report, BmsReport)

            Using frm As New frmReportSaveAs(report)
                Dim dr = frm.ShowDialog()
                ' Any result other than OK, or an unchecked file option, ends the command here
                ' with nothing written.
                If dr = Windows.Forms.DialogResult.OK AndAlso frm.chkFile.Checked Then
                    Using sfd As New SaveFileDialog
                        sfd.Title = "Save BMS Report to file"
                        sfd.DefaultExt = "bmsreport"
                        sfd.Filter = "BMS Report|*.bmsreport"
                        ' Removes path separators, wildcard characters, quotes, colons and angle
                        ' brackets from the display name to build the suggested file name; for
                        ' example "Q1/Q2: Sales" becomes "Q1Q2 Sales".
                        Dim RegPattern As String = "[\\\/:\*\?""'<>|]"
                        Dim FilenameCreator As New Text.RegularExpressions.Regex(RegPattern)
                        sfd.FileName = FilenameCreator.Replace(report.DisplayName, "")
                        Dim res = sfd.ShowDialog()
                        If res = Windows.Forms.DialogResult.OK Then
                            report.SaveLayout(sfd.FileName)
                            ' Reached only after SaveLayout returns, so a failed write leaves the
                            ' panel's state unchanged.
                            controller.ActiveDesignPanel.ReportState = ReportState.Saved
                        End If
                    End Using
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' useNextHandler is never assigned, so it keeps whatever value the caller passed in.
    ''' </summary>
    Public Function CanHandleCommand(ByVal command As ReportCommand, ByRef useNextHandler As Boolean) As Boolean Implements ICommandHandler.CanHandleCommand
        Return command = ReportCommand.SaveFileAs
    End Function

End Class
End Namespace
