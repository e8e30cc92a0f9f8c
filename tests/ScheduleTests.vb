''' <summary>
''' Exercises shared schedules, execution and cache options, cache refresh plans, report history,
''' report parameters, events and jobs through the SOAP client. Each test first publishes one report
''' at /Orders from Sample.rdl in the test output folder. Results come back through ByRef arguments,
''' so output variables are declared once and reused across calls. Failures are checked through
''' Fault, which returns the fault message for a substring assert. Several steps depend on earlier
''' calls in the same test, such as switching execution to Snapshot before updating a snapshot.
''' </summary>
Public Class ScheduleTests
    Inherits StandInTest

    ''' <summary>
    ''' Starts 2026-01-05 at 06:00 and recurs every second week on Monday only; no end date is
    ''' given, so EndDateSpecified stays False when read back.
    ''' </summary>
    Private Shared ReadOnly Weekly As New ScheduleDefinition With {.StartDateTime = New Date(2026, 1, 5, 6, 0, 0),
        .Item = New WeeklyRecurrence With {.WeeksInterval = 2, .DaysOfWeek = New DaysOfWeekSelector With {.Monday = True}}}

    ''' <summary>
    ''' Later asserts rely on this definition declaring one String parameter, Region, with default
    ''' North and valid values North and South.
    ''' </summary>
    Private Sub PublishReport()
        Publish("Report", "Orders", "/", IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Sample.rdl")))
    End Sub

    <Fact>
    Public Sub KeepsSharedSchedules()
        PublishReport()
        Dim id As String = Nothing, schedule As Schedule = Nothing, items As CatalogItem() = Nothing
        Client.CreateSchedule(Nothing, "Mondays", Weekly, Nothing, id)
        Client.GetScheduleProperties(Nothing, id, schedule)
        ' A new schedule is expected to be Ready, to have no referencing items, and to record the
        ' calling Windows user as creator.
        Assert.Equal("Mondays Ready False " & Environment.UserName, String.Join(" ", schedule.Name, schedule.ScheduleStateName, schedule.ReferencesPresent, schedule.Creator))
        Assert.True(DirectCast(schedule.Definition.Item, WeeklyRecurrence).DaysOfWeek.Monday)
        Assert.False(schedule.Definition.EndDateSpecified)
        Dim ending As String = Nothing
        ' EndDateSpecified must be True for EndDate to be serialized at all; without it the
        ' schedule would come back with no end date.
        Client.CreateSchedule(Nothing, "Until June", New ScheduleDefinition With {.StartDateTime = Weekly.StartDateTime, .Item = Weekly.Item, .EndDate = New Date(2026, 6, 30), .EndDateSpecified = True}, Nothing, ending)
        Client.GetScheduleProperties(Nothing, ending, schedule)
        ' Formatting as yyyy-MM-dd drops the time part, so the read-back compares as 2026-06-30.
        Assert.Equal("True 2026-06-30", schedule.Definition.EndDateSpecified & " " & schedule.Definition.EndDate.ToString("yyyy-MM-dd"))
        ' Deleted here so that ListSchedules below sees exactly one schedule.
        Client.DeleteSchedule(Nothing, ending)

        ' Referencing the shared schedule from /Orders is what makes ReferencesPresent True and
        ' puts /Orders in ListScheduledItems.
        Client.SetExecutionOptions(Nothing, "/Orders", "Snapshot", New ScheduleReference With {.ScheduleID = id})
        Client.PauseSchedule(Nothing, id)
        Client.GetScheduleProperties(Nothing, id, schedule)
        Assert.Equal("Paused True", schedule.ScheduleStateName & " " & schedule.ReferencesPresent)
        ' Resumed before the rename, so the later listing expects Ready again.
        Client.ResumeSchedule(Nothing, id)
        Client.ListScheduledItems(Nothing, id, items)
        Assert.Equal({"/Orders"}, items.Select(Function(i) i.Path))

        ' This call takes the name before the ID, the reverse of CreateSchedule.
        Client.SetScheduleProperties(Nothing, "Every other Monday", id, Weekly)
        Dim schedules As Schedule() = Nothing
        Client.ListSchedules(Nothing, Nothing, schedules)
        Assert.Equal("Every other Monday Ready", schedules.Single().Name & " " & schedules.Single().ScheduleStateName)
        ' Names must be unique, so creating a schedule under the new name faults.
        Assert.Contains("already exists", Fault(Sub() Client.CreateSchedule(Nothing, "Every other Monday", Weekly, Nothing, id)))
        Client.DeleteSchedule(Nothing, id)
        Assert.Contains("cannot be found", Fault(Sub() Client.GetScheduleProperties(Nothing, id, schedule)))
    End Sub

    <Fact>
    Public Sub KeepsExecutionOptionsAndUpdatesSnapshots()
        PublishReport()
        Dim setting As String = Nothing, item As ScheduleDefinitionOrReference = Nothing
        ' A newly published report runs Live with no schedule, reported as a NoSchedule instance.
        Client.GetExecutionOptions(Nothing, "/Orders", setting, item)
        Assert.Equal("Live", setting)
        Assert.IsType(Of NoSchedule)(item)
        ' Passing a ScheduleDefinition rather than a reference gives the report its own schedule,
        ' read back with interval 2.
        Client.SetExecutionOptions(Nothing, "/Orders", "Snapshot", Weekly)
        Client.GetExecutionOptions(Nothing, "/Orders", setting, item)
        Assert.Equal(2, DirectCast(DirectCast(item, ScheduleDefinition).Item, WeeklyRecurrence).WeeksInterval)

        ' The second flag keeps execution snapshots in history, so the update below adds exactly
        ' one history entry.
        Client.SetItemHistoryOptions(Nothing, "/Orders", True, True, New NoSchedule())
        ' Allowed only because execution was set to Snapshot above; the last test shows this call
        ' faulting while the report is Live.
        Client.UpdateItemExecutionSnapshot(Nothing, "/Orders")
        Dim values As [Property]() = Nothing, history As ItemHistorySnapshot() = Nothing
        Client.GetProperties(Nothing, Nothing, "/Orders", {New [Property] With {.Name = "ExecutionDate"}}, values)
        Assert.True(Date.Parse(values.Single().Value) > Now.AddMinutes(-1))
        Client.ListItemHistory(Nothing, "/Orders", history)
        Assert.Single(history)
        ' Cached is not an accepted execution setting name, so this faults.
        Assert.Contains("not known", Fault(Sub() Client.SetExecutionOptions(Nothing, "/Orders", "Cached", Weekly)))
    End Sub

    <Fact>
    Public Sub KeepsCacheOptionsAndRefreshPlans()
        PublishReport()
        Dim cached As Boolean, expiration As ExpirationDefinition = Nothing
        Client.GetCacheOptions(Nothing, "/Orders", cached, expiration)
        Assert.False(cached)
        Dim id As String = Nothing
        ' Year is not declared by the report and East is outside North and South, so the plan
        ' starts with both parameter flags set.
        Client.CreateCacheRefreshPlan(Nothing, "/Orders", "nightly", "TimedSubscription", "<schedule/>", {New ParameterValue With {.Name = "Year", .Value = "2026"}, New ParameterValue With {.Name = "Region", .Value = "East"}}, id)
        Dim description As String = Nothing, status As String = Nothing, state As CacheRefreshPlanState = Nothing, eventType As String = Nothing, matchData As String = Nothing, parameters As ParameterValue() = Nothing
        Client.GetCacheRefreshPlanProperties(Nothing, id, description, status, state, eventType, matchData, parameters)
        ' Caching is still off at this point, which gives CachingNotEnabledOnItem.
        Assert.True(state.CachingNotEnabledOnItem)
        Assert.True(state.UnknownItemParameter And state.InvalidParameterValue)

        Client.SetCacheOptions(Nothing, "/Orders", True, New TimeExpiration With {.Minutes = 30})
        Client.GetCacheOptions(Nothing, "/Orders", cached, expiration)
        Assert.Equal(30, DirectCast(expiration, TimeExpiration).Minutes)
        ' With caching on and only Region set to the valid North, every state flag checked next is
        ' expected to clear.
        Client.SetCacheRefreshPlanProperties(Nothing, id, "hourly", "TimedSubscription", "<schedule/>", {New ParameterValue With {.Name = "Region", .Value = "North"}})
        Client.GetCacheRefreshPlanProperties(Nothing, id, description, status, state, eventType, matchData, parameters)
        Assert.Equal("hourly", description)
        Assert.False(state.CachingNotEnabledOnItem Or state.UnknownItemParameter Or state.MissingParameterValue Or state.InvalidParameterValue)
        Client.FlushCache(Nothing, "/Orders")

        Dim plans As CacheRefreshPlan() = Nothing
        Client.ListCacheRefreshPlans(Nothing, "/Orders", plans)
        Assert.Equal(id, plans.Single().CacheRefreshPlanID)
        Client.DeleteCacheRefreshPlan(Nothing, id)
        Client.ListCacheRefreshPlans(Nothing, "/Orders", plans)
        Assert.Empty(plans)
        ' Deleting the same plan a second time faults, as does flushing a path that does not
        ' exist.
        Assert.Contains("cannot be found", Fault(Sub() Client.DeleteCacheRefreshPlan(Nothing, id)))
        Assert.Contains("cannot be found", Fault(Sub() Client.FlushCache(Nothing, "/Gone")))
    End Sub

    <Fact>
    Public Sub KeepsReportHistory()
        PublishReport()
        Dim first As String = Nothing, second As String = Nothing, warnings As Warning() = Nothing, history As ItemHistorySnapshot() = Nothing
        ' Each call returns a new history ID; the two must differ.
        Client.CreateItemHistorySnapshot(Nothing, "/Orders", first, warnings)
        Client.CreateItemHistorySnapshot(Nothing, "/Orders", second, warnings)
        Assert.NotEqual(first, second)
        Client.DeleteItemHistorySnapshot(Nothing, "/Orders", first)
        Client.ListItemHistory(Nothing, "/Orders", history)
        Assert.Equal({second}, history.Select(Function(h) h.HistoryID))
        Assert.Contains("cannot be found", Fault(Sub() Client.DeleteItemHistorySnapshot(Nothing, "/Orders", first)))

        Dim manual As Boolean, keep As Boolean, item As ScheduleDefinitionOrReference = Nothing
        ' False turns off manual history snapshots while keeping execution snapshots, so the
        ' manual create at the end faults.
        Client.SetItemHistoryOptions(Nothing, "/Orders", False, True, New NoSchedule())
        Client.GetItemHistoryOptions(Nothing, "/Orders", manual, keep, item)
        Assert.False(manual)
        Assert.True(keep)
        Assert.Contains("manual snapshots", Fault(Sub() Client.CreateItemHistorySnapshot(Nothing, "/Orders", first, warnings)))
    End Sub

    <Fact>
    Public Sub ReadsAndChangesReportParameters()
        PublishReport()
        Dim parameters As ItemParameter() = Nothing
        ' forRendering False returns the stored definition: Region, String, prompt Region, default
        ' North.
        Client.GetItemParameters(Nothing, "/Orders", Nothing, False, Nothing, Nothing, parameters)
        Dim region = parameters.Single()
        Assert.Equal("Region String Region North", String.Join(" ", region.Name, region.ParameterTypeName, region.Prompt, region.DefaultValues.Single()))
        Assert.Equal({"North", "South"}, region.ValidValues.Select(Function(v) v.Value))

        ' The object read back is edited in place and sent whole, so its other fields keep their
        ' values.
        region.Prompt = "Which region?"
        region.DefaultValues = {"South"}
        Client.SetItemParameters(Nothing, "/Orders", {region})
        Client.GetItemParameters(Nothing, "/Orders", Nothing, True, Nothing, Nothing, parameters)
        ' forRendering True checks the South default against the valid values, giving
        ' HasValidValue.
        Assert.Equal("Which region? South HasValidValue", String.Join(" ", parameters.Single().Prompt, parameters.Single().DefaultValues.Single(), parameters.Single().ParameterStateName))
        ' This item sets only Name and DefaultValues; the default changes to North while
        ' PromptUser is expected to stay True.
        Client.SetItemParameters(Nothing, "/Orders", {New ItemParameter With {.Name = "Region", .DefaultValues = {"North"}}})
        Client.GetItemParameters(Nothing, "/Orders", Nothing, False, Nothing, Nothing, parameters)
        Assert.Equal("North True", parameters.Single().DefaultValues.Single() & " " & parameters.Single().PromptUser)
        Assert.Contains("no parameter named", Fault(Sub() Client.SetItemParameters(Nothing, "/Orders", {New ItemParameter With {.Name = "Year"}})))

        Dim types As String() = Nothing, states As String() = Nothing
        Client.ListParameterTypes(Nothing, types)
        Client.ListParameterStates(Nothing, states)
        Assert.Contains("DateTime", types)
        Assert.Contains("MissingValidValue", states)
    End Sub

    <Fact>
    Public Sub FiresEvents()
        PublishReport()
        Dim events As [Event]() = Nothing
        Client.ListEvents(Nothing, events)
        Assert.Contains(events, Function(e) e.Type = "SnapshotUpdated")
        Dim id As String = Nothing, other As String = Nothing
        Dim mail As New ExtensionSettings With {.Extension = "Report Server Email", .ParameterValues = {New ParameterValue With {.Name = "TO", .Value = "ann@example.org"}}}
        ' matchData decides which firing reaches a subscription: this one matches /Orders, the
        ' next matches /Other.
        Client.CreateSubscription(Nothing, "/Orders", mail, "on snapshot", "SnapshotUpdated", "/Orders", Nothing, id)
        Client.CreateSubscription(Nothing, "/Orders", mail, "other", "SnapshotUpdated", "/Other", Nothing, other)
        ' Only the subscription matching /Orders is expected to leave the New Subscription status.
        Client.FireEvent(Nothing, "SnapshotUpdated", "/Orders", Nothing)
        Dim items As Subscription() = Nothing
        Client.ListSubscriptions(Nothing, "/Orders", items)
        Assert.NotEqual("New Subscription", items.Single(Function(s) s.SubscriptionID = id).Status)
        Assert.Equal("New Subscription", items.Single(Function(s) s.SubscriptionID = other).Status)
        ' A timed subscription is fired by passing its own ID as the event data.
        Client.CreateSubscription(Nothing, "/Orders", mail, "timed", "TimedSubscription", "<ScheduleDefinition />", Nothing, id)
        Client.FireEvent(Nothing, "TimedSubscription", id, Nothing)
        Client.ListSubscriptions(Nothing, "/Orders", items)
        Assert.NotEqual("New Subscription", items.Single(Function(s) s.SubscriptionID = id).Status)
    End Sub

    <Fact>
    Public Sub ListsAndCancelsJobs()
        PublishReport()
        Dim id As String = Nothing
        ' The plan's match data go must equal the event data fired next for one job to be created.
        Client.CreateCacheRefreshPlan(Nothing, "/Orders", "refresh", "CacheRefreshPlan", "go", Nothing, id)
        Client.FireEvent(Nothing, "CacheRefreshPlan", "go", Nothing)
        Dim jobs As Job() = Nothing, cancelled As Boolean
        Client.ListJobs(Nothing, jobs)
        Dim job = jobs.Single()
        ' The job carries the report path, the plan description as its name, status New and action
        ' Render.
        Assert.Equal("/Orders refresh New Render", String.Join(" ", job.Path, job.Name, job.JobStatusName, job.JobActionName))
        ' A successful cancel reports True and removes the job, so the next listing is empty.
        Client.CancelJob(Nothing, job.JobID, cancelled)
        Assert.True(cancelled)
        Client.ListJobs(Nothing, jobs)
        Assert.Empty(jobs)
        Dim names As String() = Nothing
        Client.ListJobTypes(Nothing, names)
        Assert.Equal({"User", "System"}, names)
        Client.ListJobActions(Nothing, names)
        Assert.Contains("Render", names)
        Client.ListJobStates(Nothing, names)
        Assert.Contains("CancelRequested", names)
    End Sub

    <Fact>
    Public Sub FaultsAndLimitsForSnapshotsParametersEventsAndJobs()
        PublishReport()
        Assert.Contains("not set to run from a snapshot", Fault(Sub() Client.UpdateItemExecutionSnapshot(Nothing, "/Orders")))

        Dim ids(2) As String, warnings As Warning() = Nothing, history As ItemHistorySnapshot() = Nothing
        Client.SetItemHistoryLimit(Nothing, "/Orders", False, 2)
        ' Three snapshots against a limit of 2: the oldest, ids(0), is dropped, leaving ids(1) and
        ' ids(2) in creation order.
        For i = 0 To 2
            Client.CreateItemHistorySnapshot(Nothing, "/Orders", ids(i), warnings)
        Next
        Client.ListItemHistory(Nothing, "/Orders", history)
        Assert.Equal({ids(1), ids(2)}, history.Select(Function(h) h.HistoryID))
        Dim limit As Integer, isSystem As Boolean, systemLimit As Integer
        Client.GetItemHistoryLimit(Nothing, "/Orders", limit, isSystem, systemLimit)
        ' Expected: item limit 2, not using the system limit, and a system limit of -1.
        Assert.Equal("2 False -1", String.Join(" ", limit, isSystem, systemLimit))

        Dim parameters As ItemParameter() = Nothing
        ' West is not among North and South, so rendering with it gives MissingValidValue.
        Client.GetItemParameters(Nothing, "/Orders", Nothing, True, {New ParameterValue With {.Name = "Region", .Value = "West"}}, Nothing, parameters)
        Assert.Equal("MissingValidValue", parameters.Single().ParameterStateName)

        Assert.Contains("not known", Fault(Sub() Client.FireEvent(Nothing, "Earthquake", "", Nothing)))
        ' Starts True so the assert proves an unknown job ID makes CancelJob write False rather
        ' than fault.
        Dim cancelled = True
        Client.CancelJob(Nothing, "no-such-job", cancelled)
        Assert.False(cancelled)
    End Sub
End Class
