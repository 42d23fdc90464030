' Stand-in for the component library: the designer's controller, written from the project's callers.
' It keeps the open reports (one design panel each, shown as tabs of the design form), runs commands
' through the added handlers and then through its own handling (open, save, save as, preview, new).
Imports DevExpress.XtraReports.Extensions
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.UserDesigner

    Public Class XRDesignMdiController
        Inherits Component

        Private ReadOnly fHandlers As New List(Of ICommandHandler)
        Private fActive As XRDesignPanel
        Private fTabs As TabControl

        Public Event ActiveDesignPanelChanged As EventHandler

        ''' <summary>The tab control the design panels are shown in (the design form's).</summary>
        Friend Property Tabs As TabControl
            Get
                Return fTabs
            End Get
            Set(value As TabControl)
                fTabs = value
                AddHandler value.SelectedIndexChanged, Sub()
                                                           Dim page = value.SelectedTab
                                                           If page IsNot Nothing AndAlso page.Controls.Count > 0 Then SetActive(TryCast(page.Controls(0), XRDesignPanel))
                                                       End Sub
            End Set
        End Property

        Public ReadOnly Property ActiveDesignPanel As XRDesignPanel
            Get
                Return fActive
            End Get
        End Property

        Private Sub SetActive(panel As XRDesignPanel)
            If panel Is fActive Then Return
            fActive = panel
            RaiseEvent ActiveDesignPanelChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub AddCommandHandler(handler As ICommandHandler)
            fHandlers.Add(handler)
        End Sub

        ''' <summary>Opens the report in a new design panel (a new tab) and makes it active.</summary>
        Public Sub OpenReport(report As XtraReport)
            Dim panel As New XRDesignPanel(report) With {.Dock = DockStyle.Fill}
            panel.ReportState = ReportState.Opened
            If fTabs IsNot Nothing Then
                Dim page As New TabPage()
                page.Controls.Add(panel)
                panel.UpdateCaption()
                fTabs.TabPages.Add(page)
                fTabs.SelectedTab = page
            End If
            SetActive(panel)
        End Sub

        ''' <summary>Asks the handlers, last added first: the first that can handle the command runs
        ''' it, and the next ones (then the controller's own handling) are asked only when it set
        ''' useNextHandler.</summary>
        Public Sub ExecCommand(command As ReportCommand, ParamArray args() As Object)
            For i = fHandlers.Count - 1 To 0 Step -1
                Dim useNextHandler = False
                If fHandlers(i).CanHandleCommand(command, useNextHandler) Then
                    fHandlers(i).HandleCommand(command, args)
                    If Not useNextHandler Then Return
                End If
            Next
            Select Case command
                Case ReportCommand.NewReport
                    OpenReport(New XtraReport())
                Case ReportCommand.OpenFile
                    OpenFromStorage()
                Case ReportCommand.SaveFile
                    If fActive Is Nothing Then Return
                    If String.IsNullOrEmpty(fActive.FileName) Then
                        SaveAs()
                    Else
                        ReportStorageExtension.RegisteredGlobal.SetData(fActive.Report, fActive.FileName)
                        fActive.ReportState = ReportState.Saved
                    End If
                Case ReportCommand.SaveFileAs
                    SaveAs()
                Case ReportCommand.ShowPreviewTab
                    If fActive Is Nothing Then Return
                    fActive.Report.CreateDocument()
                    fActive.Report.ShowPreviewDialog()
            End Select
        End Sub

        ''' <summary>Opens the layout at the URL the storage extension asks the user for.</summary>
        Private Sub OpenFromStorage()
            Dim storage = ReportStorageExtension.RegisteredGlobal
            If storage Is Nothing Then Return
            Dim url = storage.GetNewUrl()
            If String.IsNullOrEmpty(url) Then Return
            Dim data = storage.GetData(url)
            If data Is Nothing OrElse data.Length = 0 Then Return
            Dim report As XtraReport
            Using stream As New IO.MemoryStream(data)
                report = XtraReport.FromStream(stream, True)
            End Using
            OpenReport(report)
            fActive.FileName = url
            fActive.UpdateCaption()
        End Sub

        Private Sub SaveAs()
            If fActive Is Nothing OrElse ReportStorageExtension.RegisteredGlobal Is Nothing Then Return
            Dim url = ReportStorageExtension.RegisteredGlobal.SetNewData(fActive.Report, "")
            If String.IsNullOrEmpty(url) Then Return
            fActive.FileName = url
            fActive.ReportState = ReportState.Saved
        End Sub
    End Class

End Namespace
