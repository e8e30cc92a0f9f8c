' Stand-in report server (not a report server): shared schedules, execution and cache options, cache refresh plans, report history, events and
' jobs. The stand-in runs no schedule and renders nothing: it keeps the settings, and FireEvent
' marks what matches as run and lists a job for it (a TimedSubscription event also matches the subscription of that ID).
Public Class SharedSchedule
    Public ID As String = Guid.NewGuid().ToString()
    Public Name, Creator As String
    Public State As String = "Ready"
    Public Definition As XElement
End Class

Public Class CacheRefreshPlan
    Public ID As String = Guid.NewGuid().ToString()
    Public ItemPath, Description, EventType, MatchData, ModifiedBy As String
    Public LastRunStatus As String = "New Cache Refresh Plan"
    Public Modified As Date = Now, LastExecuted As Date
    Public Parameters As XElement
End Class

Public Class Job
    Public ID As String = Guid.NewGuid().ToString()
    Public Name, Path, Description, User, Action As String
    Public Started As Date = Now
End Class

Partial Public Class ReportServer
    Private ReadOnly Schedules As New List(Of SharedSchedule)
    Private ReadOnly Plans As New List(Of CacheRefreshPlan)
    Private ReadOnly Jobs As New List(Of Job)

    Private Function FindSchedule(id As String) As SharedSchedule
        Dim found = Schedules.FirstOrDefault(Function(s) s.ID = id)
        If found Is Nothing Then Throw New SoapFault("The schedule '" & id & "' cannot be found.")
        Return found
    End Function

    ' Whether a kept schedule or expiration is a ScheduleReference to that schedule.
    Private Shared Function RefersTo(kept As XElement, id As String) As Boolean
        Return kept IsNot Nothing AndAlso kept.DescendantsAndSelf().Any(Function(x) x.Name.LocalName = "ScheduleID" AndAlso x.Value = id)
    End Function

    Private Function ScheduledItems(id As String) As IEnumerable(Of Item)
        Return Items.Values.Where(Function(i) RefersTo(i.ExecutionSchedule, id) OrElse RefersTo(i.HistorySchedule, id) OrElse RefersTo(i.CacheExpiration, id)).OrderBy(Function(i) i.Path)
    End Function

    Public Function CreateSchedule(request As XElement) As Object
        Dim name = Str(request, "Name")
        If String.IsNullOrEmpty(name) OrElse Schedules.Any(Function(s) s.Name = name) Then Throw New SoapFault("A schedule named '" & name & "' already exists.")
        Dim added As New SharedSchedule With {.Name = name, .Creator = CurrentUser, .Definition = Arg(request, "ScheduleDefinition")}
        Schedules.Add(added)
        Return E("ScheduleID", added.ID)
    End Function

    Private Function ScheduleElement(s As SharedSchedule) As XElement
        Return E("Schedule", E("Creator", s.Creator), Renamed(s.Definition, "Definition"), E("Name", s.Name),
            E("ReferencesPresent", ScheduledItems(s.ID).Any() OrElse Subscriptions.Any(Function(x) x.MatchData = s.ID) OrElse Plans.Any(Function(x) x.MatchData = s.ID)),
            E("ScheduleID", s.ID), E("ScheduleStateName", s.State))
    End Function

    Public Function GetScheduleProperties(request As XElement) As Object
        Return ScheduleElement(FindSchedule(Str(request, "ScheduleID")))
    End Function

    Public Function SetScheduleProperties(request As XElement) As Object
        Dim found = FindSchedule(Str(request, "ScheduleID"))
        Dim name = Str(request, "Name")
        If Schedules.Any(Function(s) s IsNot found AndAlso s.Name = name) Then Throw New SoapFault("A schedule named '" & name & "' already exists.")
        found.Name = name
        found.Definition = Arg(request, "ScheduleDefinition")
        Return Nothing
    End Function

    Public Function DeleteSchedule(request As XElement) As Object
        Schedules.Remove(FindSchedule(Str(request, "ScheduleID")))
        Return Nothing
    End Function

    Public Function ListSchedules(request As XElement) As Object
        Return E("Schedules", Schedules.Select(AddressOf ScheduleElement))
    End Function

    Public Function ListScheduleStates(request As XElement) As Object
        Return Strings("ListScheduleStatesResult", {"Ready", "Running", "Paused", "Expired", "Failing"})
    End Function

    Public Function PauseSchedule(request As XElement) As Object
        FindSchedule(Str(request, "ScheduleID")).State = "Paused"
        Return Nothing
    End Function

    Public Function ResumeSchedule(request As XElement) As Object
        FindSchedule(Str(request, "ScheduleID")).State = "Ready"
        Return Nothing
    End Function

    Public Function ListScheduledItems(request As XElement) As Object
        Return E("Items", ScheduledItems(FindSchedule(Str(request, "ScheduleID")).ID).Select(Function(i) CatalogItem(i)))
    End Function

    Public Function ListExecutionSettings(request As XElement) As Object
        Return Strings("ListExecutionSettingsResult", {"Live", "Snapshot"})
    End Function

    Public Function SetExecutionOptions(request As XElement) As Object
        Dim report = FindOfType(Str(request, "ItemPath"), "Report", "LinkedReport")
        Dim setting = Str(request, "ExecutionSetting")
        If setting <> "Live" AndAlso setting <> "Snapshot" Then Throw New SoapFault("The execution setting '" & setting & "' is not known.")
        report.ExecutionSetting = setting
        report.ExecutionSchedule = Arg(request, "Item")
        Return Nothing
    End Function

    Private Shared Function NoSchedule() As XElement
        Return E("Item", New XAttribute(Xsi + "type", "NoSchedule"))
    End Function

    Public Function GetExecutionOptions(request As XElement) As Object
        Dim report = FindOfType(Str(request, "ItemPath"), "Report", "LinkedReport")
        Return {E("ExecutionSetting", report.ExecutionSetting), If(Renamed(report.ExecutionSchedule, "Item"), NoSchedule())}
    End Function

    Public Function UpdateItemExecutionSnapshot(request As XElement) As Object
        Dim report = FindOfType(Str(request, "ItemPath"), "Report", "LinkedReport")
        If report.ExecutionSetting <> "Snapshot" Then Throw New SoapFault("The report '" & report.Path & "' is not set to run from a snapshot.")
        report.ExecutionDate = Now
        If report.KeepExecutionSnapshots Then AddSnapshot(report)
        Return Nothing
    End Function

    Public Function SetCacheOptions(request As XElement) As Object
        Dim report = FindOfType(Str(request, "ItemPath"), "Report", "LinkedReport")
        report.Cached = Bool(request, "CacheItem")
        report.CacheExpiration = Arg(request, "Item")
        Return Nothing
    End Function

    Public Function GetCacheOptions(request As XElement) As Object
        Dim report = FindOfType(Str(request, "ItemPath"), "Report", "LinkedReport")
        Return {E("CacheItem", report.Cached), Renamed(report.CacheExpiration, "Item")}
    End Function

    Public Function FlushCache(request As XElement) As Object
        ' Flushes nothing in this stub: it only checks that the item exists, unlike the real
        ' report server, which drops the item's cached copies.
        Find(Str(request, "ItemPath"))
        Return Nothing
    End Function

    Private Function FindPlan(id As String) As CacheRefreshPlan
        Dim found = Plans.FirstOrDefault(Function(p) p.ID = id)
        If found Is Nothing Then Throw New SoapFault("The cache refresh plan '" & id & "' cannot be found.")
        Return found
    End Function

    Private Function TakePlan(plan As CacheRefreshPlan, request As XElement) As Object
        plan.Description = Str(request, "Description")
        plan.EventType = Str(request, "EventType")
        plan.MatchData = Str(request, "MatchData")
        plan.Parameters = Arg(request, "Parameters")
        plan.ModifiedBy = CurrentUser
        plan.Modified = Now
        Return Nothing
    End Function

    Public Function CreateCacheRefreshPlan(request As XElement) As Object
        Dim added As New CacheRefreshPlan With {.ItemPath = FindOfType(Str(request, "ItemPath"), "Report", "LinkedReport", "DataSet").Path}
        TakePlan(added, request)
        Plans.Add(added)
        Return E("CacheRefreshPlanID", added.ID)
    End Function

    Public Function SetCacheRefreshPlanProperties(request As XElement) As Object
        Return TakePlan(FindPlan(Str(request, "CacheRefreshPlanID")), request)
    End Function

    Public Function DeleteCacheRefreshPlan(request As XElement) As Object
        Plans.Remove(FindPlan(Str(request, "CacheRefreshPlanID")))
        Return Nothing
    End Function

    Private Function PlanState(plan As CacheRefreshPlan) As XElement
        Dim target = Lookup(plan.ItemPath)
        Dim gaps = ParameterGaps(plan.ItemPath, plan.Parameters)
        Return E("State", E("CachingNotEnabledOnItem", target Is Nothing OrElse Not target.Cached), E("InvalidParameterValue", gaps(2)),
            E("MissingParameterValue", gaps(0)), E("UnknownItemParameter", gaps(1)))
    End Function

    Public Function GetCacheRefreshPlanProperties(request As XElement) As Object
        Dim plan = FindPlan(Str(request, "CacheRefreshPlanID"))
        Return {V("Description", plan.Description), E("LastRunStatus", plan.LastRunStatus), PlanState(plan), V("EventType", plan.EventType), V("MatchData", plan.MatchData), Renamed(plan.Parameters, "Parameters")}
    End Function

    Public Function ListCacheRefreshPlans(request As XElement) As Object
        Dim path = Find(Str(request, "ItemPath")).Path
        Return E("CacheRefreshPlans", Plans.Where(Function(p) String.Equals(p.ItemPath, path, StringComparison.OrdinalIgnoreCase)).Select(Function(p) E("CacheRefreshPlan",
            E("CacheRefreshPlanID", p.ID), V("Description", p.Description), E("ItemPath", p.ItemPath), E("LastExecuted", p.LastExecuted),
                E("LastRunStatus", p.LastRunStatus), E("ModifiedBy", p.ModifiedBy), E("ModifiedDate", p.Modified), PlanState(p))))
    End Function

    ' Adds a history snapshot and drops the oldest past the item's limit (-1: no limit).
    Private Function AddSnapshot(report As Item) As HistorySnapshot
        ' Size is the length of the report definition, not the size of a rendered snapshot as on
        ' the real report server.
        Dim added As New HistorySnapshot With {.Size = If(report.Definition Is Nothing, 0, report.Definition.Length)}
        report.History.Add(added)
        Dim limit = If(report.HistoryUsesSystemLimit, CInt(SystemProperties("SystemSnapshotLimit")), report.HistoryLimit)
        While limit >= 0 AndAlso report.History.Count > limit
            report.History.RemoveAt(0)
        End While
        Return added
    End Function

    Public Function CreateItemHistorySnapshot(request As XElement) As Object
        Dim report = FindOfType(Str(request, "ItemPath"), "Report", "LinkedReport")
        If Not report.EnableManualSnapshots Then Throw New SoapFault("The history options of '" & report.Path & "' do not allow manual snapshots.")
        Return {E("HistoryID", AddSnapshot(report).ID), E("Warnings")}
    End Function

    Public Function DeleteItemHistorySnapshot(request As XElement) As Object
        Dim report = Find(Str(request, "ItemPath"))
        If report.History.RemoveAll(Function(h) h.ID = Str(request, "HistoryID")) = 0 Then Throw New SoapFault("The history snapshot '" & Str(request, "HistoryID") & "' cannot be found.")
        Return Nothing
    End Function

    Public Function ListItemHistory(request As XElement) As Object
        Return E("ItemHistory", Find(Str(request, "ItemPath")).History.Select(Function(h) E("ItemHistorySnapshot", E("CreationDate", h.Created), E("HistoryID", h.ID), E("Size", h.Size))))
    End Function

    Public Function SetItemHistoryLimit(request As XElement) As Object
        Dim report = FindOfType(Str(request, "ItemPath"), "Report", "LinkedReport")
        report.HistoryUsesSystemLimit = Bool(request, "UseSystem")
        report.HistoryLimit = CInt(Str(request, "HistoryLimit"))
        Return Nothing
    End Function

    Public Function GetItemHistoryLimit(request As XElement) As Object
        Dim report = FindOfType(Str(request, "ItemPath"), "Report", "LinkedReport")
        Return {E("HistoryLimit", report.HistoryLimit), E("IsSystem", report.HistoryUsesSystemLimit), E("SystemLimit", CInt(SystemProperties("SystemSnapshotLimit")))}
    End Function

    Public Function SetItemHistoryOptions(request As XElement) As Object
        Dim report = FindOfType(Str(request, "ItemPath"), "Report", "LinkedReport")
        report.EnableManualSnapshots = Bool(request, "EnableManualSnapshotCreation")
        report.KeepExecutionSnapshots = Bool(request, "KeepExecutionSnapshots")
        report.HistorySchedule = Arg(request, "Item")
        Return Nothing
    End Function

    Public Function GetItemHistoryOptions(request As XElement) As Object
        Dim report = FindOfType(Str(request, "ItemPath"), "Report", "LinkedReport")
        Return {E("EnableManualSnapshotCreation", report.EnableManualSnapshots), E("KeepExecutionSnapshots", report.KeepExecutionSnapshots), If(Renamed(report.HistorySchedule, "Item"), NoSchedule())}
    End Function

    Public Function ListEvents(request As XElement) As Object
        Return E("Events", EventTypes.Select(Function(t) E("Event", E("Type", t))))
    End Function

    Public Function FireEvent(request As XElement) As Object
        Dim type = Str(request, "EventType"), data = Str(request, "EventData")
        If Not EventTypes.Contains(type) Then Throw New SoapFault("The event type '" & type & "' is not known.")
        Dim status = "Run by event " & type
        For Each s In Subscriptions.Where(Function(x) x.EventType = type AndAlso (x.MatchData = data OrElse type = "TimedSubscription" AndAlso x.ID = data))
            s.LastExecuted = Now
            s.Status = status
            Jobs.Add(New Job With {.Name = If(s.Description, s.ID), .Path = s.Path, .Description = "Subscription " & s.ID, .User = s.Owner, .Action = "Render"})
        Next
        For Each p In Plans.Where(Function(x) x.EventType = type AndAlso x.MatchData = data)
            p.LastExecuted = Now
            p.LastRunStatus = status
            Jobs.Add(New Job With {.Name = If(p.Description, p.ID), .Path = p.ItemPath, .Description = "Cache refresh plan " & p.ID, .User = p.ModifiedBy, .Action = "Render"})
        Next
        Return Nothing
    End Function

    Public Function ListJobs(request As XElement) As Object
        ' Every job is listed with status New and type System, whatever it is, while the real
        ' report server reports each job's actual status and type.
        Return E("Jobs", Jobs.Select(Function(j) E("Job", E("Description", j.Description), E("JobActionName", j.Action), E("JobID", j.ID), E("JobStatusName", "New"),
            E("JobTypeName", "System"), E("Machine", Environment.MachineName), E("Name", j.Name), E("Path", j.Path), E("StartDateTime", j.Started), E("User", j.User))))
    End Function

    Public Function CancelJob(request As XElement) As Object
        Return E("CancelJobResult", Jobs.RemoveAll(Function(j) j.ID = Str(request, "JobID")) > 0)
    End Function

    Public Function ListJobTypes(request As XElement) As Object
        Return Strings("ListJobTypesResult", {"User", "System"})
    End Function

    Public Function ListJobActions(request As XElement) As Object
        Return Strings("ListJobActionsResult", {"Render", "SnapshotCreation", "ReportHistoryCreation", "ExecutionLogging"})
    End Function

    Public Function ListJobStates(request As XElement) As Object
        Return Strings("ListJobStatesResult", {"New", "Running", "CancelRequested"})
    End Function
End Class
