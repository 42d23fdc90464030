Imports DevExpress.Data.Filtering
Imports Expand.Communication
Imports Expand.Data.Objects
Imports Expand.Reports

Public Class DataLayerTests
    <Fact>
    Public Sub SaveToDatabase_StoresRolesCriteriaAndLayout_ThatANewClientFinds()
        ' The returned path is kept so that fresh clients can be built over the same data later in
        ' the test.
        Dim path = UseSampleData()
        Dim report As New BmsReport()
        report.DisplayName = "Open Jobs"
        report.DataTypeString = GetType(Job).FullName
        report.Roles.Add(New ReportRole(2))
        report.Roles.Add(New ReportRole(99)) ' no such role: skipped
        report.Criterias.Add(New ReportCriteria With {.Title = "Acme", .Criteria = "[Client.ID] = 1"})
        Dim storage As New BmsReportStorageExtension()

        ' ReportId is still empty here; the first SetData stores a new record and gives the report
        ' its GUID, which the second call uses to find and update that record.
        storage.SetData(report, report.ReportId.ToString()) ' new record, new GUID, version 1
        storage.SetData(report, report.ReportId.ToString()) ' same record, version 2, roles kept

        ' A new BmsClient over the same path reads back what was written, not objects cached by
        ' the client that saved them.
        CommunicationModule.CurrentBmsClient = New BmsClient(path)
        ' The stored record is looked up by the report's GUID through a criteria operator.
        Dim info = CommunicationModule.CurrentBmsClient.CreateSession().FindObject(Of ReportInfo)(ReportInfo.Fields.GUID = New OperandValue(report.ReportId))
        Assert.NotEqual(Guid.Empty, report.ReportId)
        Assert.Equal("Open Jobs", info.Title)
        ' The type was set by its full name, but the record keeps only the short name.
        Assert.Equal("Job", info.DataType)
        Assert.Equal(2, info.Version)
        ' Only role 2 is stored, under the title Manager. The unknown role 99 leaves no entry
        ' behind.
        Assert.Equal({"Manager"}, info.UserRoles.Select(Function(r) r.Title).ToArray())
        Dim criterias As New ReportCriteriaCollection()
        ' The criteria are kept in the record as XML and parsed back here by the same collection
        ' type that wrote them.
        criterias.LoadXML(info.Criteria)
        Assert.Equal("[Client.ID] = 1", criterias.Single().Criteria)
        ' GetData with the report id must return exactly the layout bytes the report produces now.
        Assert.Equal(report.GetBuffer(), storage.GetData(report.ReportId.ToString()))

        report.Roles.Clear() ' Manager is taken off and Sales given instead
        report.Roles.Add(New ReportRole(4))
        storage.SetData(report, report.ReportId.ToString())
        ' A fresh client again, so the role change is checked against the stored record.
        CommunicationModule.CurrentBmsClient = New BmsClient(path)
        info = CommunicationModule.CurrentBmsClient.CreateSession().FindObject(Of ReportInfo)(ReportInfo.Fields.GUID = New OperandValue(report.ReportId))
        Assert.Equal({"Sales"}, info.UserRoles.Select(Function(r) r.Title).ToArray())
    End Sub

    <Fact>
    Public Sub DataTypeString_TheOldClientName_GivesAnEmptyEntitySourceKeyedByID()
        UseSampleData()
        Dim report As New BmsReport()
        ' The old type name "Client" is mapped onto the Entity type.
        report.DataTypeString = "Client"
        Assert.Equal("Entity", report.DataTypeDisplayName)
        Assert.Same(GetType(Entity), report.SourceCollection.ObjectType)
        Assert.Equal("ID", report.SourceCollection.ObjectClassInfo.KeyProperty.Name)
        ' Keyed by ID and holding no objects, the source collection lets a report be designed
        ' without loading data.
        Assert.Equal(0, report.SourceCollection.Count)
    End Sub

    <Fact>
    Public Sub CriteriaXml_RoundTrips_AndOldNamesStillLoad()
        Dim criterias As New ReportCriteriaCollection()
        ' An empty collection saves as an empty string, not as an empty XML document.
        Assert.Equal("", criterias.SaveXML())
        criterias.Add(New ReportCriteria With {.Title = "Active", .Criteria = "[AllowLogin] = True"})
        Dim xml = criterias.SaveXML()
        ' The older element names are built by renaming the new XML, so both spellings go through
        ' the same LoadXML below.
        Dim oldXml = xml.Replace("ReportCriteriaSerializedInfo", "BmsReport.ReportCriteriaSerializedInfo").Replace("ReportCriteria>", "DataCriteria>")
        Assert.Contains("<DataCriteria>", oldXml)

        For Each source In {xml, oldXml}
            Dim loaded As New ReportCriteriaCollection()
            loaded.LoadXML(source)
            Assert.Equal("Active", loaded.Single().Title)
            Assert.Equal("[AllowLogin] = True", loaded.Single().Criteria)
        Next
    End Sub

    <Fact>
    Public Sub RoleIds_SkipWhatIsNotANumber()
        ' " x" is dropped, the spaces around the numbers go, and the rest are joined with commas
        ' without spaces: "3, x,7" gives "3,7".
        Assert.Equal("3,7", New ReportRoleCollection("3, x,7").ToString())
    End Sub

    <Fact>
    Public Sub DataTypes_SortByShortName()
        Dim types As New BmsReportDataTypeCollection()
        types.Add(Of User)()
        types.Add(Of Entity)()
        types.Add(Of Job)()
        ' Sort orders by Title, the short type name: User, Entity and Job added in that order come
        ' out as Entity, Job, User.
        types.Sort()
        Assert.Equal({"Entity", "Job", "User"}, types.Select(Function(t) t.Title).ToArray())
    End Sub
End Class
