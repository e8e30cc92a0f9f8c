' Server-wide settings and information of the stand-in.
Partial Public Class ReportServer
    Private ReadOnly SystemProperties As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"SiteName", "Report Server"}, {"SystemSnapshotLimit", "-1"}, {"SystemReportTimeout", "1800"}, {"EnableMyReports", "False"},
        {"MyReportsRole", "My Reports"}, {"SessionTimeout", "600"}, {"EnableExecutionLogging", "True"}, {"ExecutionLogDaysKept", "60"}}
End Class
