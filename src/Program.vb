''' <summary>
''' The start: the data file named by the DataFile setting (relative to the program's folder), the
''' report storage and design extensions, and the report designer window.
''' </summary>
Module Program
    <STAThread>
    Sub Main()
        Application.EnableVisualStyles()
        Communication.CommunicationModule.CurrentBmsClient = New Communication.BmsClient(IO.Path.Combine(Application.StartupPath, Configuration.ConfigurationManager.AppSettings("DataFile")))
        DevExpress.XtraReports.Extensions.ReportStorageExtension.RegisterExtensionGlobal(New Reports.BmsReportStorageExtension)
        DevExpress.XtraReports.Extensions.ReportDesignExtension.RegisterExtension(New Reports.BmsReportDesignExtension, Reports.BmsReportDesignExtension.Name)
        Application.Run(New Reports.frmReportDesigner)
    End Sub
End Module
