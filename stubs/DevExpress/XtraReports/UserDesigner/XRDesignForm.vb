' Stand-in for the component library: the end-user designer window, written from the project's
' callers: a tool strip with the New, Open, Save, Save As and Preview commands, a tab per open
' report and the dock area (field list) on the right.

Namespace DevExpress.XtraReports.UserDesigner

    Public Class XRDesignForm
        Inherits DevExpress.XtraEditors.XtraForm

        Private ReadOnly fController As New XRDesignMdiController()
        Private ReadOnly fDockManager As New XRDesignDockManager()
        Private ReadOnly fTabs As New TabControl With {.Dock = DockStyle.Fill, .Name = "tabReports"}

        Public Sub New()
            Size = New Drawing.Size(1000, 700)
            Dim tools As New ToolStrip With {.Dock = DockStyle.Top, .Name = "toolCommands", .GripStyle = ToolStripGripStyle.Hidden}
            AddCommand(tools, "New", ReportCommand.NewReport)
            AddCommand(tools, "Open...", ReportCommand.OpenFile)
            AddCommand(tools, "Save", ReportCommand.SaveFile)
            AddCommand(tools, "Save As...", ReportCommand.SaveFileAs)
            AddCommand(tools, "Preview", ReportCommand.ShowPreviewTab)
            Controls.Add(fTabs)
            Controls.Add(New Splitter With {.Dock = DockStyle.Right})
            Controls.Add(fDockManager.RightPanel)
            Controls.Add(tools)
            fController.Tabs = fTabs
            AddHandler fController.ActiveDesignPanelChanged, AddressOf Controller_ActiveDesignPanelChanged
        End Sub

        Public ReadOnly Property DesignMdiController As XRDesignMdiController
            Get
                Return fController
            End Get
        End Property

        Public ReadOnly Property DesignDockManager As XRDesignDockManager
            Get
                Return fDockManager
            End Get
        End Property

        Private Sub AddCommand(tools As ToolStrip, caption As String, command As ReportCommand)
            Dim button As New ToolStripButton(caption) With {.Name = "cmd" & command.ToString()}
            AddHandler button.Click, Sub() fController.ExecCommand(command)
            tools.Items.Add(button)
        End Sub

        ''' <summary>The field list follows the active report.</summary>
        Private Sub Controller_ActiveDesignPanelChanged(sender As Object, e As EventArgs)
            Dim panel = fController.ActiveDesignPanel
            Dim host = If(panel Is Nothing, Nothing, TryCast(panel.GetService(GetType(IDesignerHost)), IDesignerHost))
            For Each p In fDockManager.Panels.OfType(Of FieldListDockPanel)()
                p.UpdateDataSource(host)
            Next
        End Sub
    End Class

End Namespace
