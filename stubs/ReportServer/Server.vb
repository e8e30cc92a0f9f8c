' Stand-in report server (not a report server): server-wide settings and information, sessions.
Partial Public Class ReportServer
    Private ReadOnly SystemProperties As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"SiteName", "Report Server"}, {"SystemSnapshotLimit", "-1"}, {"SystemReportTimeout", "1800"}, {"EnableMyReports", "False"},
        {"MyReportsRole", "My Reports"}, {"SessionTimeout", "600"}, {"EnableExecutionLogging", "True"}, {"ExecutionLogDaysKept", "60"}}
    Private ReadOnly EditSessions As New Dictionary(Of String, Byte())

    Public Function SetSystemProperties(request As XElement) As Object
        For Each p In List(request, "Properties")
            SystemProperties(Str(p, "Name")) = Str(p, "Value")
        Next
        Return Nothing
    End Function

    Public Function GetSystemProperties(request As XElement) As Object
        Dim asked = If(Arg(request, "Properties") Is Nothing, SystemProperties.Keys.ToList(), List(request, "Properties").Select(Function(p) Str(p, "Name")).Where(AddressOf SystemProperties.ContainsKey).ToList())
        Return E("Values", asked.Select(Function(n) E("Property", E("Name", n), V("Value", SystemProperties(n)))))
    End Function

    Public Function GetReportServerConfigInfo(request As XElement) As Object
        Dim instance = New XElement("ServerInstance", New XElement("MachineName", Environment.MachineName), New XElement("InstanceName", "StandIn"), New XElement("Url", Url))
        Return E("ServerConfigInfo", New XElement("ServerConfigInfo", New XAttribute("ScaleOut", Bool(request, "ScaleOut")), instance).ToString(SaveOptions.DisableFormatting))
    End Function

    Public Function IsSSLRequired(request As XElement) As Object
        ' Answers from the scheme of this stub's own Url, unlike Reporting Services, which answers
        ' from its configured secure connection level.
        Return E("IsSSLRequiredResult", Url.StartsWith("https:", StringComparison.OrdinalIgnoreCase))
    End Function

    ' Signs nobody in for real: a sign-in service is not rebuilt. The user name becomes the current user.
    Public Function LogonUser(request As XElement) As Object
        If String.IsNullOrEmpty(Str(request, "userName")) OrElse String.IsNullOrEmpty(Str(request, "password")) Then Throw New SoapFault("A user name and a password are needed.")
        CurrentUser = Str(request, "userName")
        Return Nothing
    End Function

    Public Function Logoff(request As XElement) As Object
        CurrentUser = ProcessUser
        Return Nothing
    End Function

    Public Function CreateReportEditSession(request As XElement) As Object
        FindOfType(Str(request, "Parent"), "Folder")
        Dim id = NewID()
        EditSessions(id) = Convert.FromBase64String(If(Str(request, "Definition"), ""))
        Return {E("EditSessionID", id), E("Warnings")}
    End Function
End Class
