' Acts as the designer's report store and accepts two kinds of URL. One is "file:" followed by a
' path to a layout on disk. The other is a GUID string that names a ReportInfo record, reached
' through a session created from the current client. GetNewUrl and SetNewData run dialogs that
' produce these URLs, GetData reads the bytes back, and SetData writes them. A session opened for
' a found record stays open until the code that reads or commits it disposes it.
Imports System.IO
Imports DevExpress.XtraReports.Extensions
Imports DevExpress.XtraReports.UI
Imports DevExpress.Data.Filtering
Imports System.Windows.Forms
Imports System.Resources
Imports Expand.Data
Imports Expand.Data.Objects
Imports Expand.Communication

Namespace Reports
Public Class BmsReportStorageExtension
    Inherits ReportStorageExtension

    Public Overrides Function CanSetData(ByVal Uid As String) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Opens a new session and looks up the record by GUID. On a miss, or if the lookup throws, the
    ''' session is disposed here. On a hit the session stays open; the caller owns it through
    ''' Item.Session and must dispose it, as GetData does.
    ''' </summary>
    Private Function FindItem(ReportGuid As Guid) As ReportInfo
        Dim Mgr As ExpandSession = CType(CommunicationModule.CurrentBmsClient, ISessionCreator).CreateSession
        Dim Item As ReportInfo = Nothing
        Try
            Item = Mgr.FindObject(Of ReportInfo)(ReportInfo.Fields.GUID = New OperandValue(ReportGuid))
        Finally
            If Item Is Nothing Then Mgr.Dispose()
        End Try
        Return Item

    End Function

    Public Overrides Function GetData(ByVal Uid As String) As Byte()

        ' "file:" is five characters long, so Substring(5) is the path; for example
        ' "file:C:\r.bmsreport" gives "C:\r.bmsreport".
        If Uid.StartsWith("file:") Then
            If File.Exists(Uid.Substring(5)) Then
                Return File.ReadAllBytes(Uid.Substring(5))
            End If
        Else
            Dim rptGuid As New Guid
            If Guid.TryParse(Uid, rptGuid) Then
                Dim report As ReportInfo = FindItem(rptGuid)
                If Not report Is Nothing Then
                    Try
                        ' The layout is read before the Finally block disposes the session that
                        ' FindItem left open.
                        Return report.Layout
                    Finally
                        report.Session.Dispose()
                    End Try
                End If
            End If
        End If

        ' A missing file, a Uid that is not a GUID, or no matching record all give an empty array,
        ' never Nothing.
        Return New Byte() {}
    End Function

    ''' <summary>
    ''' A report chosen from the database becomes its GUID string; otherwise the form's
    ''' ReportFileToOpen is returned unchanged, and a cancelled dialog gives an empty string.
    ''' </summary>
    Public Overrides Function GetNewUrl() As String
        Dim FileName As String
        Using OpenForm As New frmReportList()
            OpenForm.StartPosition = FormStartPosition.CenterParent
            Dim res As DialogResult = OpenForm.ShowDialog()
            If res = DialogResult.OK Then
                If Not OpenForm.SelectedReport Is Nothing Then
                    FileName = OpenForm.SelectedReport.GUID.ToString
                Else
                    FileName = OpenForm.ReportFileToOpen
                End If
            Else
                FileName = String.Empty
            End If
        End Using
        Return FileName
    End Function

    <Obsolete>
    Public Overrides Function GetStandardUrls(ByVal context As System.ComponentModel.ITypeDescriptorContext) As String()
        Return MyBase.GetStandardUrls(context)
    End Function

    ''' <summary>
    ''' Returning False tells the designer that this store offers no fixed list of report URLs.
    ''' </summary>
    Public Overrides Function GetStandardUrlsSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Together with CanSetData, this accepts every string, so every Uid reaches GetData and
    ''' SetData.
    ''' </summary>
    Public Overrides Function IsValidUrl(ByVal Uid As String) As Boolean
        Return True
    End Function

    Public Overrides Sub SetData(ByVal BaseReport As DevExpress.XtraReports.UI.XtraReport, ByVal Uid As String)
        ' This is an implicit narrowing conversion, so a report that is not a BmsReport throws
        ' InvalidCastException here.
        Dim o As BmsReport = BaseReport

        ' The filter is cleared on the live report before either kind of save, so the stored
        ' layout carries no filter string.
        o.FilterString = Nothing
        If Uid.StartsWith("file:") Then
            ' FileMode.Create replaces any existing file at the path.
            Using strm As New FileStream(Uid.Substring(5), FileMode.Create)
                o.SaveLayoutToXml(strm)
                strm.Flush()
            End Using
        Else
            ' On the database path the Uid itself is not used; the record is found or created from
            ' the report's own data. The session that opening created is then committed and
            ' disposed.
            Dim rptInfo As ReportInfo = o.GetReportInfoForSaving()
            rptInfo.Session.CommitChanges()
            rptInfo.Session.Dispose()
        End If
    End Sub

    Public Overrides Sub SetData(report As XtraReport, stream As Stream)
        MyBase.SetData(report, stream)
    End Sub

    Public Overrides Function SetNewData(ByVal BaseReport As DevExpress.XtraReports.UI.XtraReport, ByVal DefaultTitle As String) As String
        Dim o As BmsReport = BaseReport
        ' The report gets a fresh GUID and version 0 before the dialog, on both the file path and
        ' the database path.
        o.ReportId = Guid.NewGuid
        o.ReportVersion = 0
        Using frm As New frmReportSaveAs(o)
            Dim dr = frm.ShowDialog()
            If dr = DialogResult.OK Then
                If frm.chkFile.Checked Then
                    Using sfd As New SaveFileDialog
                        sfd.Title = "Save BMS Report to file"
                        sfd.DefaultExt = "bmsreport"
                        sfd.Filter = "BMS Report|*.bmsreport"
                        Dim RegPattern As String = "[\\\/:\*\?""'<>|]"
                        Dim FilenameCreator As New Text.RegularExpressions.Regex(RegPattern)
                        sfd.FileName = FilenameCreator.Replace(o.DisplayName, "")
                        Dim res = sfd.ShowDialog()
                        If res = Windows.Forms.DialogResult.OK Then
                            ' The layout is written through SetData with the "file:" URL, and the
                            ' same URL is returned so the designer can load it again through
                            ' GetData.
                            SetData(o, "file:" & sfd.FileName)
                            Return "file:" & sfd.FileName
                        End If
                    End Using
                Else
                    ' On the database path the returned URL is the GUID string, which GetData
                    ' parses back into a record lookup.
                    SetData(o, o.ReportId.ToString)
                    Return o.ReportId.ToString
                End If
            Else
                Return ""
            End If
        End Using
        ' Reached only when the file dialog is cancelled; it gives the same empty result as
        ' cancelling the first form.
        Return ""
    End Function

End Class
End Namespace
