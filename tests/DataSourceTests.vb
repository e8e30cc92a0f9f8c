''' <summary>
''' Exercises shared data sources, the data sources kept on a report, their credential prompts,
''' connection tests and query preparation through Client. SharedSource creates a prompting SQL
''' source at the root, and later facts depend on that Prompt mode and its prompt text. Query
''' preparation is checked for the fields and parameter names it derives from the command text and
''' for whether it reports a change.
''' </summary>
Public Class DataSourceTests
    Inherits StandInTest

    ''' <summary>
    ''' Overwrite is False, so creating the same name twice in one fact would fault; the "Sales
    ''' login" prompt is what the prompt fact reads back.
    ''' </summary>
    Private Function SharedSource(name As String, Optional connect As String = "Data Source=db;Initial Catalog=Sales") As CatalogItem
        Dim info As CatalogItem = Nothing
        Client.CreateDataSource(Nothing, name, "/", False, New DataSourceDefinition With {.Extension = "SQL", .ConnectString = connect, .Enabled = True,
            .CredentialRetrieval = CredentialRetrievalEnum.Prompt, .Prompt = "Sales login"}, Nothing, info)
        Return info
    End Function

    <Fact>
    Public Sub KeepsSharedDataSources()
        Assert.Equal("DataSource", SharedSource("Sales").TypeName)
        Dim definition As DataSourceDefinition = Nothing
        ' Disabling changes only Enabled; the connection string below is expected to be untouched.
        Client.DisableDataSource(Nothing, "/Sales")
        Client.GetDataSourceContents(Nothing, "/Sales", definition)
        Assert.False(definition.Enabled)
        Assert.Equal("Data Source=db;Initial Catalog=Sales", definition.ConnectString)
        Client.EnableDataSource(Nothing, "/Sales")
        Client.GetDataSourceContents(Nothing, "/Sales", definition)
        Assert.True(definition.Enabled)

        definition.ConnectString = "Data Source=other"
        definition.Password = "secret"
        ' The password written here is expected to read back as Nothing, while the Prompt
        ' credential mode is kept.
        Client.SetDataSourceContents(Nothing, "/Sales", definition)
        Client.GetDataSourceContents(Nothing, "/Sales", definition)
        Assert.Equal("Data Source=other", definition.ConnectString)
        Assert.Null(definition.Password)
        Assert.Equal(CredentialRetrievalEnum.Prompt, definition.CredentialRetrieval)
        Publish("Report", "Orders", "/")
        ' Reading contents of an item that is not a data source faults with its type in the
        ' message.
        Assert.Contains("not a DataSource", Fault(Sub() Client.GetDataSourceContents(Nothing, "/Orders", definition)))
    End Sub

    <Fact>
    Public Sub KeepsAnItemsDataSourcesWithPromptsAndATestConnection()
        Dim sales = SharedSource("Sales")
        Publish("Report", "Orders", "/")
        ' One source refers to the shared /Sales and one is embedded, so both forms have to come
        ' back under their own names.
        Client.SetItemDataSources(Nothing, "/Orders", {
            New DataSource With {.Name = "main", .Item = New DataSourceReference With {.Reference = "/Sales"}},
            New DataSource With {.Name = "own", .Item = New DataSourceDefinition With {.Extension = "SQL", .ConnectString = "x", .Enabled = True, .CredentialRetrieval = CredentialRetrievalEnum.Integrated}}})
        Dim sources As DataSource() = Nothing
        Client.GetItemDataSources(Nothing, "/Orders", sources)
        Assert.Equal("/Sales", DirectCast(sources.Single(Function(s) s.Name = "main").Item, DataSourceReference).Reference)
        Assert.Equal("x", DirectCast(sources.Single(Function(s) s.Name = "own").Item, DataSourceDefinition).ConnectString)

        Dim prompts As DataSourcePrompt() = Nothing
        Client.GetItemDataSourcePrompts(Nothing, "/Orders", prompts)
        ' Only "main" yields a prompt, because it refers to the prompting shared source; "own"
        ' uses Integrated credentials. The prompt carries the shared source's ID.
        Assert.Equal("main Sales login " & sales.ID, String.Join(";", prompts.Select(Function(p) p.Name & " " & p.Prompt & " " & p.DataSourceID)))

        Dim ok As Boolean, problem As String = Nothing
        ' Testing the prompting source passes when a user name and password are given and fails
        ' with a message about credentials when they are not.
        Client.TestConnectForItemDataSource(Nothing, "/Orders", "main", "ann", "secret", ok, problem)
        Assert.True(ok, problem)
        Client.TestConnectForItemDataSource(Nothing, "/Orders", "main", Nothing, Nothing, ok, problem)
        Assert.False(ok)
        Assert.Contains("credentials", problem)

        Dim dependents As CatalogItem() = Nothing
        Client.ListDependentItems(Nothing, "/Sales", dependents)
        ' A data source reference set with SetItemDataSources counts as a dependency of the shared
        ' source.
        Assert.Equal({"/Orders"}, dependents.Select(Function(i) i.Path))
        Dim options As String() = Nothing
        Client.ListDatabaseCredentialRetrievalOptions(Nothing, options)
        ' The options are expected to be every CredentialRetrievalEnum name, in declaration order.
        Assert.Equal([Enum].GetNames(GetType(CredentialRetrievalEnum)), options)
    End Sub

    <Fact>
    Public Sub PreparesAQuery()
        SharedSource("Sales")
        ' The query has aliased expressions, a bare column and @region used twice, which the
        ' asserts below check field by field.
        Dim dataSet As New DataSetDefinition With {.Name = "Orders", .Query = New QueryDefinition With {.CommandText = "SELECT id, COALESCE(nick, name) AS label, total AS amount, CAST(placed AS date) AS day FROM orders WHERE region = @region AND year = @year OR region2 = @region"}}
        Dim settings As DataSetDefinition = Nothing, changed As Boolean, names As String() = Nothing
        Client.PrepareQuery(Nothing, New DataSource With {.Name = "main", .Item = New DataSourceReference With {.Reference = "/Sales"}}, dataSet, settings, changed, names)
        Assert.True(changed)
        ' A column without an alias gets its own text as alias ("id id"), and an expression keeps
        ' its full text as the field name.
        Assert.Equal({"id id", "COALESCE(nick, name) label", "total amount", "CAST(placed AS date) day"}, settings.Fields.Select(Function(f) f.Name & " " & f.Alias))
        ' @region is listed once, at its first position, so repeated parameters are dropped and
        ' first-seen order is kept.
        Assert.Equal({"@region", "@year"}, names)
        Assert.Equal("Orders", settings.Name)

        ' Preparing settings that were already prepared, with no data source, reports no change.
        Client.PrepareQuery(Nothing, Nothing, settings, settings, changed, names)
        Assert.False(changed)
        ' A reference to a missing shared source faults instead of returning empty fields.
        Assert.Contains("cannot be found", Fault(Sub() Client.PrepareQuery(Nothing, New DataSource With {.Name = "main", .Item = New DataSourceReference With {.Reference = "/Gone"}}, dataSet, settings, changed, names)))
    End Sub

    <Fact>
    Public Sub TestConnectionFailsForAMissingConnectString()
        Dim ok As Boolean, problem As String = Nothing
        ' A definition with no connection string fails with a message naming the connection
        ' string; with "x" and no credentials it passes, so the test never connects to a real
        ' database.
        Client.TestConnectForDataSourceDefinition(Nothing, New DataSourceDefinition With {.Extension = "SQL", .Enabled = True, .CredentialRetrieval = CredentialRetrievalEnum.None}, Nothing, Nothing, ok, problem)
        Assert.False(ok)
        Assert.Contains("connection string", problem)
        Client.TestConnectForDataSourceDefinition(Nothing, New DataSourceDefinition With {.Extension = "SQL", .ConnectString = "x", .Enabled = True, .CredentialRetrieval = CredentialRetrievalEnum.None}, Nothing, Nothing, ok, problem)
        Assert.True(ok)
        Publish("Report", "Orders", "/")
        ' Asking for a data source name the report does not have faults rather than returning
        ' False.
        Assert.Contains("no data source named", Fault(Sub() Client.TestConnectForItemDataSource(Nothing, "/Orders", "none", Nothing, Nothing, ok, problem)))
    End Sub

    <Fact>
    Public Sub ReferenceBecomesInvalidWhenItsTargetIsDeleted()
        SharedSource("Sales")
        Publish("Report", "Orders", "/")
        Client.SetItemDataSources(Nothing, "/Orders", {New DataSource With {.Name = "main", .Item = New DataSourceReference With {.Reference = "/Sales"}}})
        Client.DeleteItem(Nothing, "/Sales")
        Dim sources As DataSource() = Nothing
        Client.GetItemDataSources(Nothing, "/Orders", sources)
        ' After the shared source is deleted, the report keeps the entry, but its item comes back
        ' as an InvalidDataSourceReference instead of being dropped.
        Assert.IsType(Of InvalidDataSourceReference)(sources.Single().Item)
    End Sub
End Class
