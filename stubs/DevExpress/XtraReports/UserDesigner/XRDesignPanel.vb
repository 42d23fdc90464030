' Stand-in for the component library: a report's design surface, written from the project's callers.
' It shows the report's bands and controls as a tree (with the bound fields) and the components of
' its designer host, and answers GetService with that host.
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.UserDesigner

    Public Class XRDesignPanel
        Inherits Panel

        Private ReadOnly fReport As XtraReport
        Private ReadOnly fHost As ReportDesignerHost
        Private ReadOnly fTree As New TreeView With {.Dock = DockStyle.Fill, .HideSelection = False}
        Private ReadOnly fTray As New ListBox With {.Dock = DockStyle.Bottom, .Height = 48, .IntegralHeight = False}
        Private fReportState As ReportState

        ''' <summary>
        ''' The only constructor is Friend and takes the report, so code outside this assembly
        ''' cannot create a panel. The library's public class can be created with no arguments and
        ''' then given a report through OpenReport.
        ''' </summary>
        Friend Sub New(report As XtraReport)
            fReport = report
            fHost = New ReportDesignerHost(Me)
            fHost.Add(report, If(String.IsNullOrEmpty(report.Name), "Report", report.Name))
            AddHandler fHost.ComponentsChanged, Sub() RefreshView()
            Controls.Add(fTree)
            Controls.Add(fTray)
            Controls.Add(New Label With {.Text = "Components", .Dock = DockStyle.Bottom, .Height = 16, .BackColor = SystemColors.ControlLight})
            RefreshView()
        End Sub

        Public ReadOnly Property Report As XtraReport
            Get
                Return fReport
            End Get
        End Property

        ''' <summary>The URL the report was opened from or last saved to.</summary>
        Public Property FileName As String = ""

        Public Property ReportState As ReportState
            Get
                Return fReportState
            End Get
            Set(value As ReportState)
                fReportState = value
                RefreshView()
            End Set
        End Property

        ''' <summary>IDesignerHost and IContainer give the panel's designer host.</summary>
        Public Shadows Function GetService(serviceType As Type) As Object
            ' Only IDesignerHost and IContainer are answered here. Any other service, such as
            ' ISelectionService, which the library's design panel provides, falls through to the
            ' Panel's own site and comes back as Nothing while the panel is unsited.
            If serviceType Is GetType(IDesignerHost) OrElse serviceType Is GetType(IContainer) Then Return fHost
            Return MyBase.GetService(serviceType)
        End Function

        ''' <summary>The report was changed by the designer itself (a field was dropped).</summary>
        Friend Sub OnReportChanged()
            ReportState = ReportState.Changed
        End Sub

        ''' <summary>The tab shows the report's display name, with "*" while it has unsaved changes.</summary>
        Friend Sub UpdateCaption()
            Dim page = TryCast(Parent, TabPage)
            If page Is Nothing Then Return
            Dim caption = If(Not String.IsNullOrEmpty(fReport.DisplayName), fReport.DisplayName, If(fReport.Name, "Report"))
            If fReportState = ReportState.Changed Then caption &= "*"
            If page.Text <> caption Then page.Text = caption
        End Sub

        Private Sub RefreshView()
            UpdateCaption()
            fTree.BeginUpdate()
            fTree.Nodes.Clear()
            Dim root = fTree.Nodes.Add(DescribeReport())
            For Each band As XRControl In fReport.Bands
                AddControlNode(root.Nodes, band)
            Next
            fTree.ExpandAll()
            fTree.EndUpdate()
            fTray.Items.Clear()
            For Each component As IComponent In fHost.Components
                If component IsNot fReport Then fTray.Items.Add(component.Site.Name & " (" & component.GetType().Name & ")")
            Next
        End Sub

        Private Function DescribeReport() As String
            Dim text = If(String.IsNullOrEmpty(fReport.DisplayName), fReport.GetType().Name, fReport.DisplayName)
            If fReport.DataSource IsNot Nothing Then text &= "   data source: " & fReport.DataSource.GetType().Name
            If Not String.IsNullOrEmpty(fReport.FilterString) Then text &= "   filter: " & fReport.FilterString
            Return text
        End Function

        Private Shared Sub AddControlNode(nodes As TreeNodeCollection, control As XRControl)
            Dim text = control.GetType().Name & " " & If(control.Name, "")
            If Not String.IsNullOrEmpty(control.Text) Then text &= "  """ & control.Text & """"
            For Each binding As XRBinding In control.DataBindings
                text &= "  [" & binding.PropertyName & ": " & binding.DataMember & "]"
            Next
            Dim node = nodes.Add(text)
            For Each child As XRControl In control.Controls
                AddControlNode(node.Nodes, child)
            Next
        End Sub
    End Class

    ''' <summary>The designer host of one design panel: a container of the report and the
    ''' components added to it, each with a plain designer.</summary>
    Friend Class ReportDesignerHost
        Inherits Container
        Implements IDesignerHost

        Private ReadOnly fPanel As XRDesignPanel
        Private ReadOnly fServices As New ServiceContainer()
        Private ReadOnly fDesigners As New Dictionary(Of IComponent, IDesigner)
        Private fRoot As IComponent

        Public Sub New(panel As XRDesignPanel)
            fPanel = panel
        End Sub

        Friend ReadOnly Property Panel As XRDesignPanel
            Get
                Return fPanel
            End Get
        End Property

        Friend Event ComponentsChanged As EventHandler

        Public Overrides Sub Add(component As IComponent, name As String)
            MyBase.Add(component, name)
            If fRoot Is Nothing Then fRoot = component
            ' Every component gets a PlainDesigner whatever designer its type names, unlike a
            ' DesignSurface host, which creates and initializes the designer from the component's
            ' DesignerAttribute.
            fDesigners(component) = New PlainDesigner(component)
            RaiseEvent ComponentsChanged(Me, EventArgs.Empty)
        End Sub

        Public Overrides Sub Remove(component As IComponent)
            MyBase.Remove(component)
            fDesigners.Remove(component)
            RaiseEvent ComponentsChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Function GetService(service As Type) As Object
            Return ProvideService(service)
        End Function

        Public Function ProvideService(serviceType As Type) As Object Implements IServiceProvider.GetService
            If serviceType Is GetType(IDesignerHost) OrElse serviceType Is GetType(IContainer) Then Return Me
            Return fServices.GetService(serviceType)
        End Function

        Public ReadOnly Property Container As IContainer Implements IDesignerHost.Container
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' Both properties always stay False. CreateTransaction's transaction does nothing on
        ''' commit or cancel, and no transaction or LoadComplete event is ever raised. A
        ''' DesignSurface host, by contrast, tracks its open transactions and raises those events.
        ''' </summary>
        Public ReadOnly Property InTransaction As Boolean Implements IDesignerHost.InTransaction
        Public ReadOnly Property Loading As Boolean Implements IDesignerHost.Loading

        Public ReadOnly Property RootComponent As IComponent Implements IDesignerHost.RootComponent
            Get
                Return fRoot
            End Get
        End Property

        Public ReadOnly Property RootComponentClassName As String Implements IDesignerHost.RootComponentClassName
            Get
                Return If(fRoot Is Nothing, "", fRoot.GetType().FullName)
            End Get
        End Property

        Public ReadOnly Property TransactionDescription As String Implements IDesignerHost.TransactionDescription
            Get
                Return ""
            End Get
        End Property

        Public Event Activated As EventHandler Implements IDesignerHost.Activated
        Public Event Deactivated As EventHandler Implements IDesignerHost.Deactivated
        Public Event LoadComplete As EventHandler Implements IDesignerHost.LoadComplete
        Public Event TransactionClosed As DesignerTransactionCloseEventHandler Implements IDesignerHost.TransactionClosed
        Public Event TransactionClosing As DesignerTransactionCloseEventHandler Implements IDesignerHost.TransactionClosing
        Public Event TransactionOpened As EventHandler Implements IDesignerHost.TransactionOpened
        Public Event TransactionOpening As EventHandler Implements IDesignerHost.TransactionOpening

        Public Sub Activate() Implements IDesignerHost.Activate
            RaiseEvent Activated(Me, EventArgs.Empty)
        End Sub

        Public Function CreateComponent(componentClass As Type) As IComponent Implements IDesignerHost.CreateComponent
            Return CreateComponent(componentClass, Nothing)
        End Function

        Public Function CreateComponent(componentClass As Type, name As String) As IComponent Implements IDesignerHost.CreateComponent
            Dim component = DirectCast(Activator.CreateInstance(componentClass), IComponent)
            Add(component, name)
            Return component
        End Function

        Public Function CreateTransaction() As DesignerTransaction Implements IDesignerHost.CreateTransaction
            Return CreateTransaction("")
        End Function

        Public Function CreateTransaction(description As String) As DesignerTransaction Implements IDesignerHost.CreateTransaction
            Return New HostTransaction(description)
        End Function

        Public Sub DestroyComponent(component As IComponent) Implements IDesignerHost.DestroyComponent
            Remove(component)
            component.Dispose()
        End Sub

        Public Function GetDesigner(component As IComponent) As IDesigner Implements IDesignerHost.GetDesigner
            Dim designer As IDesigner = Nothing
            fDesigners.TryGetValue(component, designer)
            Return designer
        End Function

        Public Shadows Function [GetType](typeName As String) As Type Implements IDesignerHost.GetType
            Dim t = Type.GetType(typeName)
            If t IsNot Nothing Then Return t
            For Each asm In AppDomain.CurrentDomain.GetAssemblies()
                t = asm.GetType(typeName)
                If t IsNot Nothing Then Return t
            Next
            Return Nothing
        End Function

        Public Sub AddService(serviceType As Type, serviceInstance As Object) Implements IServiceContainer.AddService
            fServices.AddService(serviceType, serviceInstance)
        End Sub

        Public Sub AddService(serviceType As Type, serviceInstance As Object, promote As Boolean) Implements IServiceContainer.AddService
            fServices.AddService(serviceType, serviceInstance, promote)
        End Sub

        Public Sub AddService(serviceType As Type, callback As ServiceCreatorCallback) Implements IServiceContainer.AddService
            fServices.AddService(serviceType, callback)
        End Sub

        Public Sub AddService(serviceType As Type, callback As ServiceCreatorCallback, promote As Boolean) Implements IServiceContainer.AddService
            fServices.AddService(serviceType, callback, promote)
        End Sub

        Public Sub RemoveService(serviceType As Type) Implements IServiceContainer.RemoveService
            fServices.RemoveService(serviceType)
        End Sub

        Public Sub RemoveService(serviceType As Type, promote As Boolean) Implements IServiceContainer.RemoveService
            fServices.RemoveService(serviceType, promote)
        End Sub

        Private Class HostTransaction
            Inherits DesignerTransaction

            Public Sub New(description As String)
                MyBase.New(description)
            End Sub

            Protected Overrides Sub OnCancel()
            End Sub

            Protected Overrides Sub OnCommit()
            End Sub
        End Class
    End Class

    ''' <summary>The designer of a component in the host: it only knows its component.</summary>
    Friend Class PlainDesigner
        Implements IDesigner

        Private fComponent As IComponent

        Public Sub New(component As IComponent)
            fComponent = component
        End Sub

        Public ReadOnly Property Component As IComponent Implements IDesigner.Component
            Get
                Return fComponent
            End Get
        End Property

        Public ReadOnly Property Verbs As New DesignerVerbCollection() Implements IDesigner.Verbs

        Public Sub DoDefaultAction() Implements IDesigner.DoDefaultAction
        End Sub

        Public Sub Initialize(component As IComponent) Implements IDesigner.Initialize
            fComponent = component
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
