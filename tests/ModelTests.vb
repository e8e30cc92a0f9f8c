''' <summary>
''' Checks model items: generating a model from a data source, listing entities and attributes from
''' a published semantic model, reading perspectives and the user model cut down to one,
''' drillthrough reports, and model item security. The shared Definition holds two entities with
''' their attributes and one perspective, and the listing, user model and security asserts all rest
''' on which IDs it contains.
''' </summary>
Public Class ModelTests
    Inherits StandInTest

    ''' <summary>
    ''' Customer (E1) has Name (A1) and City (A2), Order (E2) has Total (A3), and perspective P1
    ''' "Customers" takes only E1 and A1, which the user model asserts below rely on.
    ''' </summary>
    Private Const Definition As String =
        "<SemanticModel ID='M' xmlns='http://schemas.microsoft.com/sqlserver/2004/10/semanticmodeling'><Entities>" &
        "<Entity ID='E1'><Name>Customer</Name><Fields><Attribute ID='A1'><Name>Name</Name></Attribute><Attribute ID='A2'><Name>City</Name></Attribute></Fields></Entity>" &
        "<Entity ID='E2'><Name>Order</Name><Fields><Attribute ID='A3'><Name>Total</Name></Attribute></Fields></Entity></Entities>" &
        "<Perspectives><Perspective ID='P1'><Name>Customers</Name><PerspectiveEntity EntityID='E1' /><PerspectiveAttribute AttributeID='A1' /></Perspective></Perspectives></SemanticModel>"

    <Fact>
    Public Sub GeneratesAndReadsModels()
        Dim info As CatalogItem = Nothing, warnings As Warning() = Nothing
        Client.CreateDataSource(Nothing, "Sales", "/", False, New DataSourceDefinition With {.Extension = "SQL", .ConnectString = "x", .Enabled = True}, Nothing, info)
        ' A generated model is expected to come with exactly one warning mentioning the schema,
        ' and its definition names the source data source's path.
        Client.GenerateModel(Nothing, "/Sales", "Generated", "/", Nothing, info, warnings)
        Assert.Equal("Model", info.TypeName)
        Assert.Contains("schema", warnings.Single().Message)
        Dim bytes As Byte() = Nothing
        Client.GetItemDefinition(Nothing, "/Generated", bytes)
        Assert.Contains("/Sales", Text.Encoding.UTF8.GetString(bytes))
        Client.RegenerateModel(Nothing, "/Generated", warnings)
        Assert.Single(warnings)
        ' Generating from an item that is not a data source, here the model just made, faults.
        Assert.Contains("not a DataSource", Fault(Sub() Client.GenerateModel(Nothing, "/Generated", "Other", "/", Nothing, info, warnings)))

        Publish("Model", "Shop", "/", Definition)
        Dim items As ModelItem() = Nothing
        ' With no parent ID the top-level entities are listed, and with recursive False their
        ' ModelItems stay Nothing.
        Client.ListModelItemChildren(Nothing, "/Shop", Nothing, False, items)
        Assert.Equal({"E1 Entity Customer", "E2 Entity Order"}, items.Select(Function(i) i.ID & " " & i.ModelItemTypeName & " " & i.Name))
        Assert.Null(items(0).ModelItems)
        ' The children of E1 are its attributes, in the order they appear in the definition.
        Client.ListModelItemChildren(Nothing, "/Shop", "E1", True, items)
        Assert.Equal({"Name", "City"}, items.Select(Function(i) i.Name))
        Dim types As String() = Nothing
        Client.ListModelItemTypes(Nothing, types)
        Assert.Contains("Attribute", types)

        Dim perspectives As ModelCatalogItem() = Nothing
        Client.ListModelPerspectives(Nothing, "/Shop", perspectives)
        Assert.Equal("/Shop P1 Customers", perspectives.Single().Model & " " & perspectives.Single().Perspectives.Single().ID & " " & perspectives.Single().Perspectives.Single().Name)
        Client.GetUserModel(Nothing, "/Shop", "Customers", bytes)
        Dim userModel = Text.Encoding.UTF8.GetString(bytes)
        Assert.Contains("Customer", userModel)
        ' City (A2) and the Order entity are outside perspective P1, so the user model must leave
        ' both out.
        Assert.DoesNotContain("City", userModel)
        Assert.DoesNotContain("Order", userModel)
        Assert.Contains("no perspective", Fault(Sub() Client.GetUserModel(Nothing, "/Shop", "Nope", bytes)))

        ' The drillthrough report is set before /OrderDetail exists; it is published and then
        ' moved, and the listing is expected to follow the move to "/Shop Detail".
        Client.SetModelDrillthroughReports(Nothing, "/Shop", "E2", {New ModelDrillthroughReport With {.Path = "/OrderDetail", .Type = DrillthroughType.Detail}})
        Dim reports As ModelDrillthroughReport() = Nothing
        Client.ListModelDrillthroughReports(Nothing, "/Shop", "E2", reports)
        Assert.Equal("/OrderDetail Detail", reports.Single().Path & " " & reports.Single().Type.ToString())
        Publish("Report", "OrderDetail", "/")
        Client.MoveItem(Nothing, "/OrderDetail", "/Shop Detail")
        Client.ListModelDrillthroughReports(Nothing, "/Shop", "E2", reports)
        Assert.Equal("/Shop Detail", reports.Single().Path)
    End Sub

    <Fact>
    Public Sub SecuresModelItems()
        Publish("Model", "Shop", "/", Definition)
        Dim policies As Policy() = Nothing, inherited As Boolean, permissions As String() = Nothing
        ' A1 has no policies of its own, so it inherits, and the inherited role is Content
        ' Manager.
        Client.GetModelItemPolicies(Nothing, "/Shop", "A1", policies, inherited)
        Assert.True(inherited)
        Assert.Equal("Content Manager", policies.Single().Roles.Single().Name)

        ' A policy on E1 flows down to its attribute A1, which still reports inherited, while E1
        ' itself no longer does.
        Client.SetModelItemPolicies(Nothing, "/Shop", "E1", {New Policy With {.GroupUserName = Environment.UserName, .Roles = {New Role With {.Name = "Model Item Browser"}}}})
        Client.GetModelItemPolicies(Nothing, "/Shop", "A1", policies, inherited)
        Assert.True(inherited)
        Assert.Equal("Model Item Browser", policies.Single().Roles.Single().Name)
        Client.GetModelItemPolicies(Nothing, "/Shop", "E1", policies, inherited)
        Assert.False(inherited)
        ' The current user holds Model Item Browser through E1, which is expected to give exactly
        ' the permission "View model items" on A1.
        Client.GetModelItemPermissions(Nothing, "/Shop", "A1", permissions)
        Assert.Equal({"View model items"}, permissions)

        ' Going back to inherited security drops E1's own policy, so the default Content Manager
        ' role shows again.
        Client.InheritModelItemParentSecurity(Nothing, "/Shop", "E1")
        Client.GetModelItemPolicies(Nothing, "/Shop", "E1", policies, inherited)
        Assert.Equal("Content Manager", policies.Single().Roles.Single().Name)
        Client.SetModelItemPolicies(Nothing, "/Shop", "E2", {New Policy With {.GroupUserName = "bob", .Roles = {New Role With {.Name = "Model Item Browser"}}}})
        ' Removing all policies clears E2's own policy too, so E2 inherits again.
        Client.RemoveAllModelItemPolicies(Nothing, "/Shop")
        Client.GetModelItemPolicies(Nothing, "/Shop", "E2", policies, inherited)
        Assert.True(inherited)
        ' An ID missing from the model, such as X9, faults.
        Assert.Contains("cannot be found", Fault(Sub() Client.GetModelItemPermissions(Nothing, "/Shop", "X9", permissions)))
    End Sub
End Class
