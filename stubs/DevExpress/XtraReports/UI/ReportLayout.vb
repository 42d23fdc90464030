' Stand-in for the component library: a report's layout as XML. It keeps the report's class name,
' its bands and controls (by class), their bindings, group and sort fields, and the public settable
' properties of simple types of each, in declaration order (base class first); the report's data
' source goes through the registered design extensions.
Namespace DevExpress.XtraReports.UI
    Friend NotInheritable Class ReportLayout
        Private Shared ReadOnly Invariant As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

        Public Shared Sub Save(report As XtraReport, stream As IO.Stream)
            Dim root = ToElement(report)
            Dim data = Extensions.ReportDesignExtension.Serialize(report)
            If data IsNot Nothing Then root.AddFirst(data)
            Call New XDocument(root).Save(stream)
        End Sub

        Public Shared Function Read(stream As IO.Stream) As XDocument
            Return XDocument.Load(stream)
        End Function

        Public Shared Function ReportType(layout As XDocument) As Type
            Return FindType(layout.Root.Attribute("Type").Value)
        End Function

        Public Shared Sub Load(report As XtraReport, layout As XDocument)
            report.Bands.Clear()
            Fill(report, layout.Root)
            Dim data = layout.Root.Element("DataSource")
            If data IsNot Nothing Then Extensions.ReportDesignExtension.Deserialize(report, data)
        End Sub

        Private Shared Function FindType(name As String) As Type
            Return AppDomain.CurrentDomain.GetAssemblies().Select(Function(a) a.GetType(name)).FirstOrDefault(Function(t) t IsNot Nothing)
        End Function

        ''' <summary>
        ''' Only primitive, enum, String, Decimal, Guid and DateTime properties (or nullable forms
        ''' of them) pass this test. So Font, ForeColor, BackColor, SizeF, LocationFloat and Padding
        ''' never reach the layout, while the library's own XML layouts do keep a control's font,
        ''' colors, size and location.
        ''' </summary>
        Private Shared Function IsSimple(type As Type) As Boolean
            type = If(Nullable.GetUnderlyingType(type), type)
            Return type.IsPrimitive OrElse type.IsEnum OrElse type Is GetType(String) OrElse type Is GetType(Decimal) OrElse
                type Is GetType(Guid) OrElse type Is GetType(DateTime)
        End Function

        ''' <summary>The public settable properties of simple types, base class first.</summary>
        Private Shared Function SimpleProperties(type As Type) As IEnumerable(Of Reflection.PropertyInfo)
            Dim chain As New List(Of Type)
            While type IsNot Nothing
                chain.Insert(0, type)
                type = type.BaseType
            End While
            Return chain.SelectMany(Function(t) t.GetProperties(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)).
                Where(Function(p) p.GetGetMethod() IsNot Nothing AndAlso p.GetSetMethod() IsNot Nothing AndAlso
                          p.GetIndexParameters().Length = 0 AndAlso IsSimple(p.PropertyType)).
                GroupBy(Function(p) p.Name).Select(Function(g) g.First())
        End Function

        Private Shared Function ToText(value As Object) As String
            If TypeOf value Is DateTime Then Return CDate(value).ToString("o", Invariant)
            If TypeOf value Is Single Then Return CSng(value).ToString("R", Invariant)
            If TypeOf value Is Double Then Return CDbl(value).ToString("R", Invariant)
            Return Convert.ToString(value, Invariant)
        End Function

        Private Shared Function FromText(text As String, type As Type) As Object
            type = If(Nullable.GetUnderlyingType(type), type)
            If type.IsEnum Then Return [Enum].Parse(type, text)
            If type Is GetType(Guid) Then Return Guid.Parse(text)
            If type Is GetType(DateTime) Then Return DateTime.Parse(text, Invariant, Globalization.DateTimeStyles.RoundtripKind)
            Return Convert.ChangeType(text, type, Invariant)
        End Function

        Private Shared Function ToElement(control As XRControl) As XElement
            Dim element As New XElement(If(TypeOf control Is XtraReport, "Report", "Control"), New XAttribute("Type", control.GetType().FullName))
            For Each p In SimpleProperties(control.GetType())
                Dim value As Object
                Try
                    value = p.GetValue(control)
                Catch ex As Reflection.TargetInvocationException
                    Continue For
                End Try
                If value IsNot Nothing Then element.Add(New XElement("Property", New XAttribute("Name", p.Name), New XAttribute("Value", ToText(value))))
            Next
            For Each binding In control.DataBindings
                element.Add(New XElement("Binding", New XAttribute("PropertyName", binding.PropertyName),
                    New XAttribute("DataMember", If(binding.DataMember, "")), New XAttribute("FormatString", If(binding.FormatString, ""))))
            Next
            Dim fields = GroupFields(control)
            If fields IsNot Nothing Then
                For Each field In fields
                    element.Add(New XElement("GroupField", New XAttribute("FieldName", field.FieldName), New XAttribute("SortOrder", field.SortOrder)))
                Next
            End If
            For Each child As XRControl In control.Controls
                element.Add(ToElement(child))
            Next
            Return element
        End Function

        Private Shared Function GroupFields(control As XRControl) As GroupFieldCollection
            If TypeOf control Is GroupHeaderBand Then Return CType(control, GroupHeaderBand).GroupFields
            If TypeOf control Is DetailBand Then Return CType(control, DetailBand).SortFields
            Return Nothing
        End Function

        Private Shared Sub Fill(control As XRControl, element As XElement)
            Dim properties = SimpleProperties(control.GetType()).ToDictionary(Function(p) p.Name)
            For Each item In element.Elements("Property")
                Dim p As Reflection.PropertyInfo = Nothing
                If properties.TryGetValue(item.Attribute("Name").Value, p) Then
                    Try
                        p.SetValue(control, FromText(item.Attribute("Value").Value, p.PropertyType))
                    Catch ex As Exception
                        ' A property that refuses its saved value keeps its current one.
                    End Try
                End If
            Next
            For Each item In element.Elements("Binding")
                control.DataBindings.Add(New XRBinding(item.Attribute("PropertyName").Value, Nothing,
                    item.Attribute("DataMember").Value, item.Attribute("FormatString").Value))
            Next
            For Each item In element.Elements("GroupField")
                GroupFields(control).Add(New GroupField(item.Attribute("FieldName").Value,
                    CType([Enum].Parse(GetType(XRColumnSortOrder), item.Attribute("SortOrder").Value), XRColumnSortOrder)))
            Next
            For Each item In element.Elements("Control")
                Dim child = CType(Activator.CreateInstance(FindType(item.Attribute("Type").Value)), XRControl)
                control.Controls.Add(child)
                Fill(child, item)
            Next
        End Sub
    End Class
End Namespace
