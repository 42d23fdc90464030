' Prints a job's assets, remote access entries and notes as a subreport, one text line per row.
' The report's own BeforePrint loads the master report's current Job into dataJob, so the detail
' reports can read its child rows. Each text control's BeforePrint builds its line from the
' current row of its detail report. Each band's BeforePrint cancels the band when its text control
' is empty, so blank rows take no space.
Imports DevExpress.XtraReports.UI

Public Class rptServiceFWO_Assets_Notes


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub NoteText_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles NoteText.BeforePrint

    End Sub

    Private Sub AssetText_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles AssetText.BeforePrint
        ' CType gives Nothing for a null row but throws if the current row is some other type.
        Dim asset As Data.Objects.EntityAsset = CType(AssetReport.GetCurrentRow(), Data.Objects.EntityAsset)
        If Not asset Is Nothing Then
            If Not asset.Product Is Nothing Then
                AssetText.Text = asset.Product.Title
            Else
                ' With only one part set, the separator stays, so make "A" and an empty model give
                ' "A - ".
                If Not String.IsNullOrEmpty(asset.Make) Or Not String.IsNullOrEmpty(asset.Model) Then
                    AssetText.Text = asset.Make & " - " & asset.Model
                Else
                    AssetText.Text = ""
                    ' Returning with empty text skips the serial number and font, and the empty
                    ' text makes AssetBand cancel itself.
                    Return
                End If

            End If
            If Not String.IsNullOrEmpty(asset.SerialNumber) Then
                AssetText.Text += " SN:" & asset.SerialNumber
            End If
            If asset.Primary Then
                ' Primary assets print bold and others italic; the new font replaces the control's
                ' whole style rather than adding to it.
                AssetText.Font = New System.Drawing.Font(AssetText.Font, Drawing.FontStyle.Bold)
            Else
                AssetText.Font = New System.Drawing.Font(AssetText.Font, Drawing.FontStyle.Italic)
            End If
        End If
    End Sub

    Private Sub RDAText_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles RDAText.BeforePrint
        ' Cleared first so a missing row leaves the text empty and RDABand cancels.
        RDAText.Text = ""
        If Not RDAReport.GetCurrentRow() Is Nothing Then
            Dim rda As Data.Objects.EntityRemoteAccess = CType(RDAReport.GetCurrentRow(), Data.Objects.EntityRemoteAccess)
            If Not rda Is Nothing Then
                Dim remoteAddress As String = ""
                Dim username As String = ""
                Dim password As String = ""
                Dim product As String = ""
                Dim connectionDetails As String = ""

                Dim val As Integer = 0
                ' A purely numeric address is reformatted, e.g. "212345678" parses to 212345678
                ' and prints "(02) 1234 5678", with the 0 placeholder restoring the leading zero.
                ' Digits beyond Integer range fail the parse and print unchanged.
                If Integer.TryParse(rda.RemoteAddress, val) Then
                    remoteAddress = val.ToString("(0#) #### ####")
                Else
                    remoteAddress = rda.RemoteAddress
                End If
                If Not String.IsNullOrEmpty(rda.Username) Then
                    username = " (Usr:" & rda.Username & ")"
                End If
                If Not String.IsNullOrEmpty(rda.Password) Then
                    password = " (Pwd:" & rda.Password & ")"
                End If
                If Not rda.Product Is Nothing Then
                    product = " (Type:" & rda.Product.Title & ")"
                End If
                If Not String.IsNullOrEmpty(rda.ConnectionDetails) Then
                    connectionDetails = " (" & rda.ConnectionDetails & ")"
                End If
                ' Each optional part carries its own leading space and brackets, so an absent part
                ' adds nothing.
                RDAText.Text = remoteAddress & username & password & product & connectionDetails
            End If
        End If

    End Sub

    Private Sub NoteHeader_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles NoteHeader.BeforePrint

    End Sub

    Private Sub NoteBand_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles NoteBand.BeforePrint
        ' Hides the note band when the note text is empty.
        e.Cancel = NoteText.Text = ""
    End Sub

    Private Sub RDAHeader_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles RDAHeader.BeforePrint

    End Sub

    Private Sub RDABand_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles RDABand.BeforePrint
        e.Cancel = RDAText.Text = ""
    End Sub

    Private Sub AssetHeader_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles AssetHeader.BeforePrint

    End Sub

    Private Sub AssetBand_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles AssetBand.BeforePrint
        e.Cancel = AssetText.Text = ""
    End Sub

    Private Sub rptServiceFWO_Assets_Notes_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Clearing first keeps only the current master row's job in the data source.
        CType(dataJob, System.Collections.IList).Clear()
        If Not Me.MasterReport Is Nothing Then
            ' When there is no master report or its row is not a Job, dataJob stays empty.
            If TypeOf Me.MasterReport.GetCurrentRow Is Data.Objects.Job Then
                Dim curJob As Data.Objects.Job = CType(Me.MasterReport.GetCurrentRow(), Data.Objects.Job)
                ' This is needed to load child tables
                dataJob.Session = curJob.Session
                dataJob.Add(curJob)
            End If
        End If
    End Sub
End Class
