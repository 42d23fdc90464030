' Before printing, this report fills its job collection with the master report's current Job, then
' labels each detail job item with its creator's initials, if any, and its note.
Imports System.Drawing.Printing
Imports DevExpress.Xpo

Public Class rptServiceFWO_WorkRequested

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub WorkRequestedLabel_BeforePrint(sender As Object, e As PrintEventArgs) Handles WorkRequestedLabel.BeforePrint
        Me.WorkRequestedLabel.Text = ""
        Dim jobItem As Data.Objects.JobItem = CType(Me.DetailReport.GetCurrentRow(), Data.Objects.JobItem)
        If jobItem.CreatedBy IsNot Nothing Then
            ' For example, initials "AB" and note "Fix pump" give "AB - Fix pump".
            Me.WorkRequestedLabel.Text = jobItem.CreatedBy.Initials & " - "
        End If
        Me.WorkRequestedLabel.Text += jobItem.Note
    End Sub

    Private Sub rptServiceFWO_WorkRequested_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint
        ' Clearing means the collection holds only the current master row's job.
        CType(Me.dataJob, System.Collections.IList).Clear()
        If Me.MasterReport IsNot Nothing AndAlso TypeOf Me.MasterReport.GetCurrentRow() Is Data.Objects.Job Then
            Dim aJob As Data.Objects.Job = CType(MasterReport.GetCurrentRow(), Data.Objects.Job)
            Me.dataJob.Session = aJob.Session
            Me.dataJob.Add(aJob)
        End If
    End Sub
End Class
