' Stand-in for the component library: designer helpers (adding components to a designer host) and
' the filter string editor, written from the project's callers. The editor is a plain dialog in
' which the filter text is typed (the data source's fields can be inserted from a list).

Namespace DevExpress.XtraReports.Design

    Public NotInheritable Class DesignToolHelper
        ''' <summary>Adds the component to the host's container under the name (made unique).</summary>
        Public Shared Sub AddToContainer(host As IDesignerHost, component As IComponent, name As String)
            Dim unique = name
            Dim n = 1
            While host.Container.Components(unique) IsNot Nothing
                n += 1
                unique = name & n.ToString()
            End While
            host.Container.Add(component, unique)
        End Sub

        Public Shared Sub RemoveFromContainer(host As IDesignerHost, component As IComponent)
            host.Container.Remove(component)
        End Sub
    End Class

    Public Class FilterStringEditor
        Inherits UITypeEditor

        Public Overrides Function GetEditStyle(context As ITypeDescriptorContext) As UITypeEditorEditStyle
            Return UITypeEditorEditStyle.Modal
        End Function

        ''' <summary>Shows the filter text for editing; OK gives the typed text, Cancel the old value.</summary>
        Public Overrides Function EditValue(context As ITypeDescriptorContext, provider As IServiceProvider, value As Object) As Object
            Dim report = If(context Is Nothing, Nothing, TryCast(context.Instance, DevExpress.XtraReports.UI.XtraReportBase))
            Using form As New FilterStringEditorForm(Convert.ToString(value), If(report Is Nothing, Nothing, report.DataSource))
                If form.ShowDialog() = DialogResult.OK Then Return form.FilterText
            End Using
            Return value
        End Function
    End Class

    ''' <summary>The filter dialog: the text box "txtFilter", the fields of the data source, OK and Cancel.</summary>
    Public Class FilterStringEditorForm
        Inherits Form

        Private ReadOnly fText As New TextBox With {.Name = "txtFilter", .Multiline = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill}

        Public Sub New(filter As String, dataSource As Object)
            Text = "Filter String Editor"
            StartPosition = FormStartPosition.CenterParent
            ClientSize = New Size(520, 260)
            MinimizeBox = False
            ShowInTaskbar = False
            fText.Text = filter
            Dim fields As New ListBox With {.Name = "lstFields", .Dock = DockStyle.Left, .Width = 170}
            For Each fieldName In FieldNames(dataSource)
                fields.Items.Add(fieldName)
            Next
            AddHandler fields.DoubleClick, Sub()
                                               If fields.SelectedItem Is Nothing Then Return
                                               fText.SelectedText = "[" & fields.SelectedItem.ToString() & "]"
                                               fText.Focus()
                                           End Sub
            Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 34, .FlowDirection = FlowDirection.RightToLeft}
            Dim cancel As New Button With {.Name = "btnCancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel}
            Dim ok As New Button With {.Name = "btnOK", .Text = "OK", .DialogResult = DialogResult.OK}
            buttons.Controls.Add(cancel)
            buttons.Controls.Add(ok)
            Controls.Add(fText)
            Controls.Add(New Splitter With {.Dock = DockStyle.Left})
            Controls.Add(fields)
            Controls.Add(New Label With {.Text = "Type the filter, e.g. [Title] = 'Repair' And [Total] > 100 (double-click a field to insert it):", .Dock = DockStyle.Top, .Height = 20})
            Controls.Add(buttons)
            AcceptButton = ok
            CancelButton = cancel
        End Sub

        Public ReadOnly Property FilterText As String
            Get
                Return fText.Text
            End Get
        End Property

        Private Shared Function FieldNames(source As Object) As IEnumerable(Of String)
            If source Is Nothing Then Return New String() {}
            If TypeOf source Is IListSource Then source = DirectCast(source, IListSource).GetList()
            Dim props = If(TypeOf source Is ITypedList, DirectCast(source, ITypedList).GetItemProperties(Nothing), TypeDescriptor.GetProperties(source))
            Return props.Cast(Of PropertyDescriptor)().Where(Function(p) p.IsBrowsable).Select(Function(p) p.Name).OrderBy(Function(n) n).ToList()
        End Function
    End Class

End Namespace
