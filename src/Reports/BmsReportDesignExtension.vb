' Registers with the report serialization as the handler for ReportData values, under the key in
' Name. It claims ReportData both when writing and when reading. However, it writes Nothing and
' reads back Nothing, so no ReportData content is carried through this extension.
Imports DevExpress.XtraReports.Extensions
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports DevExpress.Xpo

Namespace Reports
Public Class BmsReportDesignExtension
    Inherits ReportDesignExtension

    Public Const Name As [String] = "BmsReportDesignExtension"

    Protected Overrides Function CanSerialize(ByVal data As [Object]) As Boolean
        Return TypeOf data Is ReportData
    End Function

    Protected Overrides Function SerializeData(ByVal data As [Object], ByVal report As XtraReport) As [String]
        Return Nothing
    End Function

    Protected Overrides Function CanDeserialize(ByVal value As [String], ByVal typeName As [String]) As Boolean
        ' Matching uses the exact full type name, including its namespace.
        Return GetType(ReportData).FullName = typeName

    End Function

    Protected Overrides Function DeserializeData(ByVal value As [String], ByVal typeName As [String], ByVal report As XtraReport) As [Object]
        If typeName = GetType(ReportData).FullName Then
        End If

        Return Nothing
    End Function

End Class
End Namespace
