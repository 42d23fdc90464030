' Stand-in for the component library: the designer's dock panels, written from the project's
' callers: a right-hand container holding a tab container whose first tab is the field list.
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.UserDesigner

    ''' <summary>
    ''' This stub derives from Component rather than from the library's dock manager, and keeps its
    ''' panels in a plain list with no docking layout behind it.
    ''' </summary>
    Public Class XRDesignDockManager
        Inherits Component

        Private ReadOnly fPanels As New List(Of DockPanel)
        Private ReadOnly fRightPanel As New DockPanel(False) With {.Dock = DockStyle.Right, .Width = 250}

        Public Sub New()
            fRightPanel.Registry = fPanels
            fPanels.Add(fRightPanel)
            Dim tabs As New DockPanel(True)
            fRightPanel.AddChild(tabs)
            ' Only a Field List tab is created here, whereas the library's designer dock manager
            ' also creates panels such as Properties, Report Explorer and Toolbox.
            tabs.AddChild(New FieldListDockPanel() With {.Text = "Field List", .Name = "panelFieldList"})
        End Sub

        ''' <summary>All dock panels: the right-hand container, its tab container and the tabs.</summary>
        Public ReadOnly Property Panels As IEnumerable(Of DockPanel)
            Get
                Return fPanels
            End Get
        End Property

        ''' <summary>The right-hand container the design form docks.</summary>
        Friend ReadOnly Property RightPanel As DockPanel
            Get
                Return fRightPanel
            End Get
        End Property
    End Class

    ''' <summary>The fields of the active report's data source (reference properties open into
    ''' their own fields); double-clicking one adds a label bound to it to the Detail band.</summary>
    Public Class FieldListDockPanel
        Inherits DockPanel

        Private ReadOnly fTree As New TreeView With {.Dock = DockStyle.Fill, .HideSelection = False}
        Private fHost As IDesignerHost

        Public Sub New()
            ControlContainer.Controls.Add(fTree)
            AddHandler fTree.BeforeExpand, AddressOf Tree_BeforeExpand
            AddHandler fTree.NodeMouseDoubleClick, Sub(s, e) AddBoundLabel(e.Node)
            AddHandler fTree.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter AndAlso fTree.SelectedNode IsNot Nothing Then AddBoundLabel(fTree.SelectedNode)
        End Sub

        ''' <summary>Lists the fields of the data source of the host's report.</summary>
        Public Sub UpdateDataSource(host As IDesignerHost)
            fHost = host
            fTree.BeginUpdate()
            fTree.Nodes.Clear()
            Dim report = If(host Is Nothing, Nothing, TryCast(host.RootComponent, XtraReport))
            If report IsNot Nothing AndAlso report.DataSource IsNot Nothing Then
                Dim root = fTree.Nodes.Add(report.DataSource.GetType().Name)
                AddFields(root.Nodes, SourceProperties(report.DataSource), "")
                root.Expand()
            End If
            fTree.EndUpdate()
        End Sub

        ''' <summary>The properties of a data source's rows: a typed list's, else the row type's.</summary>
        Private Shared Function SourceProperties(source As Object) As PropertyDescriptorCollection
            If TypeOf source Is IListSource Then source = DirectCast(source, IListSource).GetList()
            If TypeOf source Is ITypedList Then Return DirectCast(source, ITypedList).GetItemProperties(Nothing)
            If TypeOf source Is IList AndAlso DirectCast(source, IList).Count > 0 Then Return TypeDescriptor.GetProperties(DirectCast(source, IList)(0))
            Return TypeDescriptor.GetProperties(source)
        End Function

        Private Shared Sub AddFields(nodes As TreeNodeCollection, properties As PropertyDescriptorCollection, prefix As String)
            For Each pd As PropertyDescriptor In properties.Sort()
                If Not pd.IsBrowsable Then Continue For
                Dim node = nodes.Add(pd.Name)
                node.Tag = New FieldInfo(prefix & pd.Name, pd.PropertyType)
                If IsReference(pd.PropertyType) Then node.Nodes.Add("")
            Next
        End Sub

        Private Shared Function IsReference(t As Type) As Boolean
            Return t.IsClass AndAlso t IsNot GetType(String) AndAlso t IsNot GetType(Byte()) AndAlso Not GetType(IEnumerable).IsAssignableFrom(t)
        End Function

        Private Sub Tree_BeforeExpand(sender As Object, e As TreeViewCancelEventArgs)
            Dim info = TryCast(e.Node.Tag, FieldInfo)
            If info Is Nothing OrElse e.Node.Nodes.Count <> 1 OrElse e.Node.Nodes(0).Tag IsNot Nothing OrElse e.Node.Nodes(0).Text <> "" Then Return
            e.Node.Nodes.Clear()
            AddFields(e.Node.Nodes, TypeDescriptor.GetProperties(info.Type), info.Path & ".")
        End Sub

        Private Sub AddBoundLabel(node As TreeNode)
            Dim info = TryCast(node.Tag, FieldInfo)
            Dim report = If(fHost Is Nothing, Nothing, TryCast(fHost.RootComponent, XtraReport))
            If info Is Nothing OrElse report Is Nothing OrElse IsReference(info.Type) Then Return
            Dim detail = report.Bands.OfType(Of DetailBand)().FirstOrDefault()
            If detail Is Nothing Then
                detail = New DetailBand() With {.Name = "Detail", .HeightF = 100}
                report.Bands.Add(detail)
            End If
            Dim top = 0F
            For Each c As XRControl In detail.Controls
                top = Math.Max(top, c.LocationFloat.Y + c.HeightF)
            Next
            Dim label As New XRLabel() With {.Name = "label" & info.Path.Replace(".", ""), .Text = "[" & info.Path & "]",
                .LocationFloat = New DevExpress.Utils.PointFloat(0, top), .SizeF = New SizeF(200, 23)}
            label.DataBindings.Add(New XRBinding("Text", Nothing, info.Path))
            detail.Controls.Add(label)
            If detail.HeightF < top + 23 Then detail.HeightF = top + 23
            Dim host = TryCast(fHost, ReportDesignerHost)
            If host IsNot Nothing Then host.Panel.OnReportChanged()
        End Sub

        Private Class FieldInfo
            Public ReadOnly Path As String
            Public ReadOnly Type As Type
            Public Sub New(path As String, type As Type)
                Me.Path = path
                Me.Type = type
            End Sub
        End Class
    End Class

End Namespace
