' Stand-in report server (not a report server): subscriptions and data-driven subscriptions, kept in memory. The stand-in delivers nothing:
' FireEvent only marks a matching subscription as run and lists a job for it.
Public Class Subscription
    Public ID As String = Guid.NewGuid().ToString()
    Public Path, Owner, Description, EventType, MatchData, ModifiedBy As String
    Public Status As String = "New Subscription"
    Public Modified As Date = Now
    Public LastExecuted As Date?
    Public Settings, Parameters, Plan As XElement
    Public IsDataDriven As Boolean
End Class

Partial Public Class ReportServer
    Private ReadOnly Subscriptions As New List(Of Subscription)
    Private Shared ReadOnly EventTypes As String() = {"TimedSubscription", "SnapshotUpdated", "SharedSchedule", "DataDrivenSubscription", "CacheRefreshPlan", "ReportHistorySnapshotCreated"}

    Private Function FindSubscription(id As String) As Subscription
        Dim found = Subscriptions.FirstOrDefault(Function(s) s.ID = id)
        If found Is Nothing Then Throw New SoapFault("The subscription '" & id & "' cannot be found.")
        Return found
    End Function

    ' Checks and keeps what CreateSubscription, SetSubscriptionProperties and their data-driven forms send.
    Private Function Take(target As Subscription, request As XElement) As Object
        Dim extension = Str(If(Arg(request, "ExtensionSettings"), E("None")), "Extension")
        ' Only the delivery extension's name and the event type are checked here; Reporting
        ' Services also checks the extension settings' parameter values against that extension and
        ' faults on invalid ones.
        If Not Extensions.Any(Function(x) x(0) = "Delivery" AndAlso x(1) = extension) Then Throw New SoapFault("The delivery extension '" & extension & "' is not known.")
        If Not EventTypes.Contains(Str(request, "EventType")) Then Throw New SoapFault("The event type '" & Str(request, "EventType") & "' is not known.")
        target.Settings = Arg(request, "ExtensionSettings")
        target.Description = Str(request, "Description")
        target.EventType = Str(request, "EventType")
        target.MatchData = Str(request, "MatchData")
        target.Parameters = Arg(request, "Parameters")
        If target.IsDataDriven Then target.Plan = Arg(request, "DataRetrievalPlan")
        target.ModifiedBy = CurrentUser
        target.Modified = Now
        Return Nothing
    End Function

    Private Function Subscribe(request As XElement, dataDriven As Boolean) As Object
        Dim added As New Subscription With {.Path = FindOfType(Str(request, "ItemPath"), "Report", "LinkedReport").Path, .Owner = CurrentUser, .IsDataDriven = dataDriven}
        Take(added, request)
        Subscriptions.Add(added)
        Return E("SubscriptionID", added.ID)
    End Function

    Public Function CreateSubscription(request As XElement) As Object
        Return Subscribe(request, False)
    End Function

    Public Function CreateDataDrivenSubscription(request As XElement) As Object
        Return Subscribe(request, True)
    End Function

    Public Function SetSubscriptionProperties(request As XElement) As Object
        Return Take(FindSubscription(Str(request, "SubscriptionID")), request)
    End Function

    Public Function SetDataDrivenSubscriptionProperties(request As XElement) As Object
        Return Take(FindSubscription(Str(request, "DataDrivenSubscriptionID")), request)
    End Function

    Private Function Active(s As Subscription) As XElement
        Dim gaps = ParameterGaps(s.Path, s.Parameters)
        Dim extension = Str(If(s.Settings, E("None")), "Extension")
        Dim reference = If(s.Plan Is Nothing, Nothing, Arg(s.Plan, "DataSourceReference"))
        Return E("Active", E("DeliveryExtensionRemoved", Not Extensions.Any(Function(x) x(0) = "Delivery" AndAlso x(1) = extension)), E("InvalidParameterValue", gaps(2)),
            E("MissingParameterValue", gaps(0)), E("SharedDataSourceRemoved", reference IsNot Nothing AndAlso If(Lookup(Str(reference, "Reference"))?.TypeName, "") <> "DataSource"),
            E("UnknownReportParameter", gaps(1)))
    End Function

    Public Function GetSubscriptionProperties(request As XElement) As Object
        Dim s = FindSubscription(Str(request, "SubscriptionID"))
        Return {E("Owner", s.Owner), Renamed(s.Settings, "ExtensionSettings"), V("Description", s.Description), Active(s), E("Status", s.Status),
            E("EventType", s.EventType), V("MatchData", s.MatchData), Renamed(s.Parameters, "Parameters")}
    End Function

    Public Function GetDataDrivenSubscriptionProperties(request As XElement) As Object
        Dim s = FindSubscription(Str(request, "DataDrivenSubscriptionID"))
        Return {E("Owner", s.Owner), Renamed(s.Settings, "ExtensionSettings"), Renamed(s.Plan, "DataRetrievalPlan"), V("Description", s.Description), Active(s),
            E("Status", s.Status), E("EventType", s.EventType), V("MatchData", s.MatchData), Renamed(s.Parameters, "Parameters")}
    End Function

    Public Function DeleteSubscription(request As XElement) As Object
        Subscriptions.Remove(FindSubscription(Str(request, "SubscriptionID")))
        Return Nothing
    End Function

    Public Function ChangeSubscriptionOwner(request As XElement) As Object
        ' Any string is taken as the new owner here, unlike Reporting Services, which faults when
        ' the name is not a user or group its security extension recognizes.
        FindSubscription(Str(request, "SubscriptionID")).Owner = Str(request, "NewOwner")
        Return Nothing
    End Function

    Private Function SubscriptionItems(selected As IEnumerable(Of Subscription)) As XElement
        Return E("SubscriptionItems", selected.Select(Function(s) E("Subscription", Active(s), Renamed(s.Settings, "DeliverySettings"), V("Description", s.Description),
            E("EventType", s.EventType), E("IsDataDriven", s.IsDataDriven), If(s.LastExecuted.HasValue, E("LastExecuted", s.LastExecuted.Value), Nothing),
            E("ModifiedBy", s.ModifiedBy), E("ModifiedDate", s.Modified), E("Owner", s.Owner), E("Path", s.Path), E("Report", LeafName(s.Path)),
            E("Status", s.Status), E("SubscriptionID", s.ID))))
    End Function

    Private Function Under(request As XElement) As IEnumerable(Of Subscription)
        Dim path = If(Str(request, "ItemPathOrSiteURL"), "/")
        Return Subscriptions.Where(Function(s) String.Equals(s.Path, path, StringComparison.OrdinalIgnoreCase) OrElse IsBelow(s.Path, path))
    End Function

    Public Function ListSubscriptions(request As XElement) As Object
        Return SubscriptionItems(Under(request))
    End Function

    Public Function ListMySubscriptions(request As XElement) As Object
        Return SubscriptionItems(Under(request).Where(Function(s) String.Equals(s.Owner, CurrentUser, StringComparison.OrdinalIgnoreCase)))
    End Function

    Public Function ListSubscriptionsUsingDataSource(request As XElement) As Object
        Dim path = Str(request, "DataSource")
        Return SubscriptionItems(Subscriptions.Where(Function(s) s.IsDataDriven AndAlso s.Plan IsNot Nothing AndAlso
            String.Equals(Str(If(Arg(s.Plan, "DataSourceReference"), E("None")), "Reference"), path, StringComparison.OrdinalIgnoreCase)))
    End Function
End Class
