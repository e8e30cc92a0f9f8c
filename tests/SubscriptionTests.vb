''' <summary>
''' Tests plain and data-driven subscriptions and delivery extensions. A subscription is created,
''' then read back through its many ByRef outputs after each change, with ActiveState flags showing
''' whether its parameters and data source still fit the report. Owner changes, listings by path, by
''' data source and for the caller are checked, and extension settings are validated both per
''' setting through Error and by fault for unknown names.
''' </summary>
Public Class SubscriptionTests
    Inherits StandInTest

    ''' <summary>
    ''' Email delivery settings with one TO value, reused by every subscription here and by
    ''' ValidateExtensionSettings.
    ''' </summary>
    Private Shared ReadOnly Mail As New ExtensionSettings With {.Extension = "Report Server Email", .ParameterValues = {New ParameterValue With {.Name = "TO", .Value = "ann@example.org"}}}

    Private Sub PublishReport()
        Publish("Report", "Orders", "/", IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Sample.rdl")))
    End Sub

    <Fact>
    Public Sub KeepsSubscriptions()
        PublishReport()
        Dim id As String = Nothing
        ' Region South is a valid value, so no ActiveState flag is expected after creation.
        Client.CreateSubscription(Nothing, "/Orders", Mail, "daily mail", "TimedSubscription", "<ScheduleDefinition/>", {New ParameterValue With {.Name = "Region", .Value = "South"}}, id)
        Dim owner As String = Nothing, settings As ExtensionSettings = Nothing, description As String = Nothing, active As ActiveState = Nothing
        Dim status As String = Nothing, eventType As String = Nothing, matchData As String = Nothing, parameters As ParameterValue() = Nothing
        Client.GetSubscriptionProperties(Nothing, id, owner, settings, description, active, status, eventType, matchData, parameters)
        Assert.Equal(Environment.UserName, owner)
        ' ParameterValues comes back typed as a base type, so the single entry is cast to
        ' ParameterValue.
        Assert.Equal("ann@example.org", DirectCast(settings.ParameterValues.Single(), ParameterValue).Value)
        Assert.Equal("New Subscription", status)
        Assert.Equal("South", parameters.Single().Value)
        Assert.False(active.UnknownReportParameter Or active.MissingParameterValue Or active.DeliveryExtensionRemoved Or active.InvalidParameterValue)

        ' Country is not declared and East is not a valid region, giving UnknownReportParameter
        ' and InvalidParameterValue together.
        Client.SetSubscriptionProperties(Nothing, id, Mail, "weekly mail", "TimedSubscription", Nothing, {New ParameterValue With {.Name = "Country", .Value = "x"}, New ParameterValue With {.Name = "Region", .Value = "East"}})
        Client.GetSubscriptionProperties(Nothing, id, owner, settings, description, active, status, eventType, matchData, parameters)
        Assert.Equal("weekly mail", description)
        Assert.True(active.UnknownReportParameter And active.InvalidParameterValue)

        Client.ChangeSubscriptionOwner(Nothing, id, "bob")
        Dim items As Subscription() = Nothing
        Client.ListSubscriptions(Nothing, "/", items)
        ' Semicolons separate entries, so any second subscription below the root would show in the
        ' joined string.
        Assert.Equal("bob /Orders Orders", String.Join(";", items.Select(Function(s) s.Owner & " " & s.Path & " " & s.Report)))
        Client.ListMySubscriptions(Nothing, "/", items)
        ' Only the caller's subscriptions are listed, and after the owner change there are none.
        Assert.Empty(items)
        Client.DeleteSubscription(Nothing, id)
        Client.ListSubscriptions(Nothing, "/Orders", items)
        Assert.Empty(items)
        ' Deleting the same subscription a second time faults.
        Assert.Contains("cannot be found", Fault(Sub() Client.DeleteSubscription(Nothing, id)))
    End Sub

    <Fact>
    Public Sub KeepsDataDrivenSubscriptions()
        PublishReport()
        Dim info As CatalogItem = Nothing
        Client.CreateDataSource(Nothing, "Recipients", "/", False, New DataSourceDefinition With {.Extension = "SQL", .ConnectString = "x", .Enabled = True}, Nothing, info)
        ' The plan reaches the shared source by path; the region field of its query results feeds
        ' the Region parameter.
        Dim plan As New DataRetrievalPlan With {.Item = New DataSourceReference With {.Reference = "/Recipients"},
            .DataSet = New DataSetDefinition With {.Name = "list", .Query = New QueryDefinition With {.CommandText = "SELECT mail, region FROM people"}}}
        Dim id As String = Nothing
        Client.CreateDataDrivenSubscription(Nothing, "/Orders", Mail, plan, "per person", "TimedSubscription", Nothing,
            {New ParameterFieldReference With {.ParameterName = "Region", .FieldAlias = "region"}}, id)
        Dim owner As String = Nothing, settings As ExtensionSettings = Nothing, keptPlan As DataRetrievalPlan = Nothing, description As String = Nothing
        Dim active As ActiveState = Nothing, status As String = Nothing, eventType As String = Nothing, matchData As String = Nothing, parameters As ParameterValueOrFieldReference() = Nothing
        Client.GetDataDrivenSubscriptionProperties(Nothing, id, owner, settings, keptPlan, description, active, status, eventType, matchData, parameters)
        Assert.Equal("/Recipients", DirectCast(keptPlan.Item, DataSourceReference).Reference)
        Assert.Equal("SELECT mail, region FROM people", keptPlan.DataSet.Query.CommandText)
        ' The parameter is kept as a field reference with its alias, not as a fixed value.
        Assert.Equal("region", DirectCast(parameters.Single(), ParameterFieldReference).FieldAlias)

        ' Passes back the parameters just read, so only the description changes.
        Client.SetDataDrivenSubscriptionProperties(Nothing, id, Mail, plan, "changed", "TimedSubscription", Nothing, parameters)
        Client.GetDataDrivenSubscriptionProperties(Nothing, id, owner, settings, keptPlan, description, active, status, eventType, matchData, parameters)
        Assert.Equal("changed", description)
        Dim items As Subscription() = Nothing
        Client.ListSubscriptionsUsingDataSource(Nothing, "/Recipients", items)
        Assert.True(items.Single().IsDataDriven)
        Assert.False(active.SharedDataSourceRemoved)
        ' Deleting the shared source keeps the subscription but sets SharedDataSourceRemoved on
        ' its next read.
        Client.DeleteItem(Nothing, "/Recipients")
        Client.GetDataDrivenSubscriptionProperties(Nothing, id, owner, settings, keptPlan, description, active, status, eventType, matchData, parameters)
        Assert.True(active.SharedDataSourceRemoved)
    End Sub

    <Fact>
    Public Sub ListsAndChecksExtensions()
        Dim types As String() = Nothing, extensions As Extension() = Nothing, parameters As ExtensionParameter() = Nothing
        Client.ListExtensionTypes(Nothing, types)
        Assert.Equal({"Delivery", "Render", "Data", "All"}, types)
        Client.ListExtensions(Nothing, "Delivery", extensions)
        Assert.Contains(extensions, Function(x) x.Name = "Report Server Email" AndAlso x.ExtensionTypeName = "Delivery")
        ' Filtering by Delivery must exclude every other type, and an unknown type name faults.
        Assert.DoesNotContain(extensions, Function(x) x.ExtensionTypeName <> "Delivery")
        Assert.Contains("not known", Fault(Sub() Client.ListExtensions(Nothing, "Sound", extensions)))
        Client.GetExtensionSettings(Nothing, "Report Server FileShare", parameters)
        ' The file share extension marks PASSWORD as a password setting and offers Overwrite among
        ' WRITEMODE's valid values.
        Assert.True(parameters.Single(Function(p) p.Name = "PASSWORD").IsPassword)
        Assert.Contains("Overwrite", parameters.Single(Function(p) p.Name = "WRITEMODE").ValidValues.Select(Function(v) v.Value))
        Client.ValidateExtensionSettings(Nothing, "Report Server Email", Mail.ParameterValues, Nothing, parameters)
        Assert.Equal("ann@example.org", parameters.Single(Function(p) p.Name = "TO").Value)
        ' A valid setting comes back with its value and a Nothing Error.
        Assert.All(parameters, Sub(p) Assert.Null(p.Error))
    End Sub

    <Fact>
    Public Sub FaultsForASubscriptionOnAFolderAndReportsMissingSettings()
        Folder("Sales")
        Dim id As String = Nothing
        ' Subscriptions need a report, so a folder path faults with not a Report.
        Assert.Contains("not a Report", Fault(Sub() Client.CreateSubscription(Nothing, "/Sales", Mail, "x", "TimedSubscription", Nothing, Nothing, id)))
        PublishReport()
        Assert.Contains("not known", Fault(Sub() Client.CreateSubscription(Nothing, "/Orders", Mail, "x", "NoSuchEvent", Nothing, Nothing, id)))

        Dim parameters As ExtensionParameter() = Nothing
        ' A missing TO and an invalid Priority are reported per setting through Error rather than
        ' by a fault, while an unknown setting name does fault.
        Client.ValidateExtensionSettings(Nothing, "Report Server Email", {New ParameterValue With {.Name = "Priority", .Value = "URGENT"}}, Nothing, parameters)
        Assert.Contains("required", parameters.Single(Function(p) p.Name = "TO").Error)
        Assert.Contains("not a valid value", parameters.Single(Function(p) p.Name = "Priority").Error)
        Assert.Contains("no setting named", Fault(Sub() Client.ValidateExtensionSettings(Nothing, "Report Server Email", {New ParameterValue With {.Name = "FAX", .Value = "1"}}, Nothing, parameters)))
    End Sub
End Class
