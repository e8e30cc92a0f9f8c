Public Class CatalogTests
    Inherits StandInTest

    <Fact>
    Public Sub PublishesItemsAndDefinitions()
        Dim folderInfo = Folder("Sales")
        Assert.Equal("/Sales", folderInfo.Path)
        Assert.Equal("Folder", folderInfo.TypeName)
        Dim report = Publish("Report", "Orders", "/Sales", "<Report>v1</Report>")
        Assert.Equal("/Sales/Orders", report.Path)
        ' 19 is the UTF-8 byte count of "<Report>v1</Report>" (8 + 2 + 9), so Size is the length
        ' of the stored definition in bytes, not in characters.
        Assert.Equal(19, report.Size)
        ' No LogonUser call comes first, so the creator is expected to be the process's own user.
        Assert.Equal(Environment.UserName, report.CreatedBy)
        Assert.False(String.IsNullOrEmpty(report.ID))

        Dim warnings As Warning() = Nothing, definition As Byte() = Nothing
        ' Besides the new definition, this sets Description to "second", which the overwrite at
        ' the end of this fact must keep.
        Client.SetItemDefinition(Nothing, "/Sales/Orders", Text.Encoding.UTF8.GetBytes("<Report>v2</Report>"), {New [Property] With {.Name = "Description", .Value = "second"}}, warnings)
        Client.GetItemDefinition(Nothing, "/Sales/Orders", definition)
        Assert.Equal("<Report>v2</Report>", Text.Encoding.UTF8.GetString(definition))
        Assert.Empty(warnings)

        Dim info As CatalogItem = Nothing
        ' Overwriting with True replaces the definition but passes no properties; the assert below
        ' expects the report to keep its ID and the "second" description, and 9 is the byte count
        ' of "<Report/>".
        Client.CreateCatalogItem(Nothing, "Report", "Orders", "/Sales", True, Text.Encoding.UTF8.GetBytes("<Report/>"), Nothing, info, warnings)
        Assert.Equal(9, info.Size)
        Assert.Equal(report.ID & " second", info.ID & " " & info.Description)
    End Sub

    <Fact>
    Public Sub Browses()
        Folder("Sales")
        Folder("Europe", "/Sales")
        Publish("Report", "Orders", "/Sales/Europe")
        Publish("Resource", "Logo", "/Sales")
        ' Without the second argument only direct children come back, so Orders under
        ' /Sales/Europe is absent.
        Assert.Equal({"/Sales/Europe", "/Sales/Logo"}, Children("/Sales"))
        Assert.Equal({"/Sales", "/Sales/Europe", "/Sales/Europe/Orders", "/Sales/Logo"}, Children("/", True))

        Dim parents As CatalogItem() = Nothing, type As String = Nothing
        Client.ListParents(Nothing, "/Sales/Europe/Orders", parents)
        ' Parents come nearest first and end at the root "/".
        Assert.Equal({"/Sales/Europe", "/Sales", "/"}, parents.Select(Function(p) p.Path))
        Client.GetItemType(Nothing, "/Sales/Europe/Orders", type)
        Assert.Equal("Report", type)
        ' An unknown path gives the type name "Unknown" instead of a fault.
        Client.GetItemType(Nothing, "/Nowhere", type)
        Assert.Equal("Unknown", type)

        Dim found As CatalogItem() = Nothing
        ' "ORD" finds Orders, so the Contains match ignores case, and with no Recursive property
        ' the search reaches items two levels below the start folder.
        Client.FindItems(Nothing, "/", BooleanOperatorEnum.And, Nothing, {New SearchCondition With {.Name = "Name", .Condition = ConditionEnum.Contains, .Values = {"ORD"}}}, found)
        Assert.Equal({"/Sales/Europe/Orders"}, found.Select(Function(i) i.Path))
        ' With Recursive False only direct children of /Sales are searched: Europe and Logo both
        ' contain "o", while Orders one level deeper is left out.
        Client.FindItems(Nothing, "/Sales", BooleanOperatorEnum.And, {New [Property] With {.Name = "Recursive", .Value = "False"}}, {New SearchCondition With {.Name = "Name", .Condition = ConditionEnum.Contains, .Values = {"o"}}}, found)
        Assert.Equal({"/Sales/Europe", "/Sales/Logo"}, found.Select(Function(i) i.Path))
    End Sub

    <Fact>
    Public Sub MovesAndDeletes()
        Folder("Source")
        Folder("Target")
        Folder("Inner", "/Source")
        Folder("Deeper", "/Source/Inner")
        Publish("Report", "Orders", "/Source/Inner/Deeper")
        ' The move also renames Inner to Relocated, and the whole subtree travels with it under
        ' the new path.
        Client.MoveItem(Nothing, "/Source/Inner", "/Target/Relocated")
        Assert.Equal({"/Target/Relocated", "/Target/Relocated/Deeper", "/Target/Relocated/Deeper/Orders"}, Children("/Target", True))
        Assert.Empty(Children("/Source"))

        Client.DeleteItem(Nothing, "/Target/Relocated")
        Assert.Empty(Children("/Target"))
        ' The root cannot be deleted; the fault message is expected to mention it.
        Assert.Contains("root", Fault(Sub() Client.DeleteItem(Nothing, "/")))
    End Sub

    <Fact>
    Public Sub WhatRefersToAMovedFolderFollowsItAndDeleteDropsItsSubscriptions()
        Folder("Sales")
        Folder("Archive")
        Publish("DataSet", "Customers", "/Sales")
        Publish("Report", "Orders", "/Sales")
        Client.SetItemReferences(Nothing, "/Sales/Orders", {New ItemReference With {.Name = "ds1", .Reference = "/Sales/Customers"}})
        Client.CreateLinkedItem(Nothing, "MyOrders", "/", "/Sales/Orders", Nothing)
        ' "Report Server Email" has to be a known delivery extension, or CreateSubscription faults
        ' before anything is stored.
        Dim mail As New ExtensionSettings With {.Extension = "Report Server Email", .ParameterValues = {New ParameterValue With {.Name = "TO", .Value = "ann@example.org"}}}
        Dim subscription As String = Nothing, plan As String = Nothing
        Client.CreateSubscription(Nothing, "/Sales/Orders", mail, "mail", "TimedSubscription", "nightly", Nothing, subscription)
        Client.CreateCacheRefreshPlan(Nothing, "/Sales/Orders", "refresh", "TimedSubscription", "nightly", Nothing, plan)
        ' Everything set up above points into /Sales, so each assert below checks that one kind of
        ' reference was rewritten to the new path by the move.
        Client.MoveItem(Nothing, "/Sales", "/Archive/Sales2025")

        Dim subscriptions As Subscription() = Nothing, plans As CacheRefreshPlan() = Nothing, link As String = Nothing
        Dim references As ItemReferenceData() = Nothing, dependents As CatalogItem() = Nothing
        Client.ListSubscriptions(Nothing, "/Archive/Sales2025/Orders", subscriptions)
        Assert.Equal(subscription & " /Archive/Sales2025/Orders", subscriptions.Single().SubscriptionID & " " & subscriptions.Single().Path)
        Client.ListCacheRefreshPlans(Nothing, "/Archive/Sales2025/Orders", plans)
        Assert.Equal(plan & " /Archive/Sales2025/Orders", plans.Single().CacheRefreshPlanID & " " & plans.Single().ItemPath)
        Client.GetItemLink(Nothing, "/MyOrders", link)
        Assert.Equal("/Archive/Sales2025/Orders", link)
        Client.GetItemReferences(Nothing, "/Archive/Sales2025/Orders", Nothing, references)
        Assert.Equal("/Archive/Sales2025/Customers DataSet", references.Single().Reference & " " & references.Single().ReferenceType)
        Client.ListDependentItems(Nothing, "/Archive/Sales2025/Customers", dependents)
        Assert.Equal({"/Archive/Sales2025/Orders"}, dependents.Select(Function(i) i.Path))

        ' Deleting the folder must remove the subscription below it as well: the list from the
        ' root comes back empty, and firing the event it matched ("TimedSubscription", "nightly")
        ' lists no job.
        Client.DeleteItem(Nothing, "/Archive/Sales2025")
        Client.ListSubscriptions(Nothing, "/", subscriptions)
        Assert.Empty(subscriptions)
        Client.FireEvent(Nothing, "TimedSubscription", "nightly", Nothing)
        Dim jobs As Job() = Nothing
        Client.ListJobs(Nothing, jobs)
        Assert.Empty(jobs)
    End Sub

    <Fact>
    Public Sub KeepsProperties()
        Dim report = Publish("Report", "Orders", "/")
        ' Owner is set here like any other property, and the read below expects to get it back.
        Client.SetProperties(Nothing, "/Orders", {New [Property] With {.Name = "Description", .Value = "All orders"}, New [Property] With {.Name = "Owner", .Value = "sales"}})
        Dim values As [Property]() = Nothing
        Client.GetProperties(Nothing, Nothing, "/Orders", {New [Property] With {.Name = "Description"}, New [Property] With {.Name = "Owner"}, New [Property] With {.Name = "Type"}}, values)
        Assert.Equal({"Description=All orders", "Owner=sales", "Type=Report"}, values.Select(Function(p) p.Name & "=" & p.Value))

        ' The GUIDBased header makes the item argument an ID rather than a path, and asking for no
        ' particular properties returns all of them, Path included.
        Client.GetProperties(New ItemNamespaceHeader With {.ItemNamespace = ItemNamespaceEnum.GUIDBased}, Nothing, report.ID, Nothing, values)
        Assert.Contains(values, Function(p) p.Name = "Path" AndAlso p.Value = "/Orders")
        Assert.Contains(values, Function(p) p.Name = "Owner" AndAlso p.Value = "sales")
    End Sub

    <Fact>
    Public Sub KeepsItemReferencesAndFindsDependents()
        Publish("DataSet", "Customers", "/")
        Publish("Report", "Orders", "/")
        Client.SetItemReferences(Nothing, "/Orders", {New ItemReference With {.Name = "ds1", .Reference = "/Customers"}})
        Dim references As ItemReferenceData() = Nothing
        ' The type argument filters the references by the kind of item they point to: a DataSet
        ' filter returns ds1, a DataSource filter returns nothing.
        Client.GetItemReferences(Nothing, "/Orders", "DataSet", references)
        Assert.Equal("ds1 /Customers DataSet", String.Join(";", references.Select(Function(r) r.Name & " " & r.Reference & " " & r.ReferenceType)))
        Client.GetItemReferences(Nothing, "/Orders", "DataSource", references)
        Assert.Empty(references)

        Dim dependents As CatalogItem() = Nothing
        ' An item reference made with SetItemReferences is enough to make /Orders a dependent of
        ' /Customers.
        Client.ListDependentItems(Nothing, "/Customers", dependents)
        Assert.Equal({"/Orders"}, dependents.Select(Function(i) i.Path))
    End Sub

    <Fact>
    Public Sub LinksReports()
        Publish("Report", "Orders", "/")
        Publish("Report", "Invoices", "/")
        Client.CreateLinkedItem(Nothing, "MyOrders", "/", "/Orders", Nothing)
        Dim link As String = Nothing, type As String = Nothing
        Client.GetItemLink(Nothing, "/MyOrders", link)
        Assert.Equal("/Orders", link)
        Client.GetItemType(Nothing, "/MyOrders", type)
        Assert.Equal("LinkedReport", type)
        ' SetItemLink points the existing linked report at another report without recreating it.
        Client.SetItemLink(Nothing, "/MyOrders", "/Invoices")
        Client.GetItemLink(Nothing, "/MyOrders", link)
        Assert.Equal("/Invoices", link)
        Folder("Archive")
        ' A link target has to be a Report, so a folder is refused.
        Assert.Contains("not a Report", Fault(Sub() Client.CreateLinkedItem(Nothing, "Bad", "/", "/Archive", Nothing)))
    End Sub

    <Fact>
    Public Sub FaultsForDuplicateMissingParentAndMissingItem()
        Folder("Sales")
        Assert.Contains("already exists", Fault(Sub() Folder("Sales")))
        ' Publishing a folder under a taken name faults the same way as the Folder helper does.
        Assert.Contains("already exists", Fault(Sub() Publish("Folder", "Sales", "/")))
        Assert.Contains("cannot be found", Fault(Sub() Publish("Report", "Orders", "/Missing")))
        Dim definition As Byte() = Nothing
        Assert.Contains("cannot be found", Fault(Sub() Client.GetItemDefinition(Nothing, "/Sales/Nothing", definition)))
        Assert.Contains("cannot be found", Fault(Sub() Client.MoveItem(Nothing, "/Nothing", "/Elsewhere")))
        ' Moving an item onto its own path faults as "already exists", because the target path is
        ' taken by the item itself.
        Assert.Contains("already exists", Fault(Sub() Client.MoveItem(Nothing, "/Sales", "/Sales")))
        Assert.Contains("cannot be moved below itself", Fault(Sub() Client.MoveItem(Nothing, "/Sales", "/Sales/Inside")))
    End Sub

    <Fact>
    Public Sub FindItemsCombinesConditionsWithOrAndAnd()
        Publish("Report", "Orders", "/")
        Publish("Report", "Invoices", "/")
        Client.SetProperties(Nothing, "/Invoices", {New [Property] With {.Name = "Description", .Value = "monthly orders"}})
        ' Orders matches only the Name condition and Invoices only the Description one, so Or
        ' finds both and And finds neither.
        Dim conditions = {New SearchCondition With {.Name = "Name", .Condition = ConditionEnum.Equals, .Values = {"Orders"}},
                          New SearchCondition With {.Name = "Description", .Condition = ConditionEnum.Contains, .Values = {"orders"}}}
        Dim found As CatalogItem() = Nothing
        Client.FindItems(Nothing, "/", BooleanOperatorEnum.Or, Nothing, conditions, found)
        ' Orders was published first yet comes second, so this assert expects the results ordered
        ' by path or name rather than by creation order.
        Assert.Equal({"/Invoices", "/Orders"}, found.Select(Function(i) i.Path))
        Client.FindItems(Nothing, "/", BooleanOperatorEnum.And, Nothing, conditions, found)
        Assert.Empty(found)
        ' In matches when the name equals any one of the values; "Other" matches nothing.
        Client.FindItems(Nothing, "/", BooleanOperatorEnum.And, Nothing, {New SearchCondition With {.Name = "Name", .Condition = ConditionEnum.In, .Values = {"Invoices", "Other"}}}, found)
        Assert.Equal({"/Invoices"}, found.Select(Function(i) i.Path))
    End Sub
End Class
