' Stand-in for the component library: the end-user designer's commands, command handlers and report
' states, written from the project's callers.
Namespace DevExpress.XtraReports.UserDesigner

    Public Enum ReportCommand
        NewReport
        OpenFile
        SaveFile
        SaveFileAs
        ShowPreviewTab
        AddChartPanel
    End Enum

    ''' <summary>Changed marks the tab of the report with "*".</summary>
    Public Enum ReportState
        None
        Changed
        Saved
        Opened
    End Enum

    ''' <summary>A handler the designer asks before running a command itself.</summary>
    Public Interface ICommandHandler
        Sub HandleCommand(command As ReportCommand, args() As Object)
        Function CanHandleCommand(command As ReportCommand, ByRef useNextHandler As Boolean) As Boolean
    End Interface

End Namespace
