' Stand-in report server (not a report server): shared data sources, an item's data sources, test connections and query preparation. The
' stand-in opens no connection: it judges a definition by what the definition holds.
Partial Public Class ReportServer
    Public Function CreateDataSource(request As XElement) As Object
        Dim added = AddItem("DataSource", Str(request, "DataSource"), Str(request, "Parent"), Bool(request, "Overwrite"), Nothing, List(request, "Properties"))
        added.DataSourceDefinition = Arg(request, "Definition")
        Return CatalogItem(added, "ItemInfo")
    End Function

    Public Function GetDataSourceContents(request As XElement) As Object
        Return WithoutPassword(Renamed(FindOfType(Str(request, "DataSource"), "DataSource").DataSourceDefinition, "Definition"))
    End Function

    ' A copy that goes back to the client: a stored password is write-only and is left out.
    Private Shared Function WithoutPassword(copy As XElement) As XElement
        copy?.Descendants().Where(Function(x) x.Name.LocalName = "Password").Remove()
        Return copy
    End Function

    Public Function SetDataSourceContents(request As XElement) As Object
        Dim found = FindOfType(Str(request, "DataSource"), "DataSource")
        found.DataSourceDefinition = Arg(request, "Definition")
        Touch(found)
        Return Nothing
    End Function

    Public Function EnableDataSource(request As XElement) As Object
        Return SetEnabled(request, True)
    End Function

    Public Function DisableDataSource(request As XElement) As Object
        Return SetEnabled(request, False)
    End Function

    Private Function SetEnabled(request As XElement, enabled As Boolean) As Object
        Dim found = FindOfType(Str(request, "DataSource"), "DataSource")
        If found.DataSourceDefinition Is Nothing Then found.DataSourceDefinition = E("Definition")
        found.DataSourceDefinition.SetElementValue(NS + "Enabled", enabled)
        Return Nothing
    End Function

    Public Function SetItemDataSources(request As XElement) As Object
        Dim found = Find(Str(request, "ItemPath"))
        For Each given In List(request, "DataSources")
            found.DataSources.RemoveAll(Function(d) Str(d, "Name") = Str(given, "Name"))
            found.DataSources.Add(given)
        Next
        Touch(found)
        Return Nothing
    End Function

    ' The shared data source that a data source element references; Nothing when it holds its own definition.
    Private Function Referenced(source As XElement, ByRef valid As Boolean) As Item
        Dim reference = Arg(source, "DataSourceReference")
        If reference Is Nothing Then
            valid = Arg(source, "DataSourceDefinition") IsNot Nothing
            Return Nothing
        End If
        Dim target = Lookup(Str(reference, "Reference"))
        valid = target IsNot Nothing AndAlso target.TypeName = "DataSource"
        Return If(valid, target, Nothing)
    End Function

    ' The definition a data source element stands for, a reference followed; Nothing when it is invalid.
    Private Function DefinitionOf(source As XElement) As XElement
        Dim valid As Boolean
        Dim target = Referenced(source, valid)
        If Not valid Then Return Nothing
        Return If(target Is Nothing, Arg(source, "DataSourceDefinition"), target.DataSourceDefinition)
    End Function

    Public Function GetItemDataSources(request As XElement) As Object
        Return E("DataSources", Find(Str(request, "ItemPath")).DataSources.Select(Function(d)
                                                                                     Dim valid As Boolean
                                                                                     Referenced(d, valid)
                                                                                     Return If(valid, WithoutPassword(Renamed(d, "DataSource")), E("DataSource", E("InvalidDataSourceReference"), E("Name", Str(d, "Name"))))
                                                                                 End Function))
    End Function

    Public Function GetItemDataSourcePrompts(request As XElement) As Object
        Dim found = Find(Str(request, "ItemPath"))
        Return E("DataSourcePrompts", found.DataSources.Where(Function(d) Str(If(DefinitionOf(d), E("None")), "CredentialRetrieval") = "Prompt").Select(Function(d)
                                                                                                                                                              Dim valid As Boolean
                                                                                                                                                              Dim target = Referenced(d, valid)
                                                                                                                                                              Return E("DataSourcePrompt", E("DataSourceID", If(target, found).ID), E("Name", Str(d, "Name")), V("Prompt", Str(DefinitionOf(d), "Prompt")))
                                                                                                                                                          End Function))
    End Function

    ' Why a connection with this definition would fail, or Nothing when nothing stands in its way.
    Private Shared Function ConnectError(definition As XElement, userName As String) As String
        If definition Is Nothing Then Return "The data source reference is not valid."
        If Str(definition, "Enabled") <> "true" Then Return "The data source is disabled."
        If String.IsNullOrEmpty(Str(definition, "Extension")) Then Return "The data source names no data extension."
        If String.IsNullOrEmpty(Str(definition, "ConnectString")) Then Return "The data source has no connection string."
        Dim retrieval = Str(definition, "CredentialRetrieval")
        If (retrieval = "Store" OrElse retrieval = "Prompt") AndAlso String.IsNullOrEmpty(Str(definition, "UserName")) AndAlso String.IsNullOrEmpty(userName) Then Return "The data source needs credentials (" & retrieval & ") and none were given."
        Return Nothing
    End Function

    Private Shared Function TestResult(name As String, failure As String) As Object
        Return {E(name, failure Is Nothing), V("ConnectError", failure)}
    End Function

    Public Function TestConnectForDataSourceDefinition(request As XElement) As Object
        Return TestResult("TestConnectForDataSourceDefinitionResult", ConnectError(Arg(request, "DataSourceDefinition"), Str(request, "UserName")))
    End Function

    Public Function TestConnectForItemDataSource(request As XElement) As Object
        Dim name = Str(request, "DataSourceName")
        Dim source = Find(Str(request, "ItemPath")).DataSources.FirstOrDefault(Function(d) Str(d, "Name") = name)
        If source Is Nothing Then Throw New SoapFault("The item has no data source named '" & name & "'.")
        Return TestResult("TestConnectForItemDataSourceResult", ConnectError(DefinitionOf(source), Str(request, "UserName")))
    End Function

    Public Function ListDatabaseCredentialRetrievalOptions(request As XElement) As Object
        Return Strings("ListDatabaseCredentialRetrievalOptionsResult", {"Prompt", "Store", "Integrated", "None"})
    End Function

    Public Function PrepareQuery(request As XElement) As Object
        Dim dataSet = Renamed(Arg(request, "DataSet"), "DataSettings")
        If dataSet Is Nothing Then Throw New SoapFault("No data set was given.")
        Dim reference = Arg(If(Arg(request, "DataSource"), E("None")), "DataSourceReference")
        If reference IsNot Nothing Then FindOfType(Str(reference, "Reference"), "DataSource")
        Dim command = If(Str(If(Arg(dataSet, "Query"), dataSet), "CommandText"), "")
        Dim changed = Not List(dataSet, "Fields").Any()
        If changed Then
            ' The real PrepareQuery runs the query against its data source to learn the fields.
            ' Here the fields are only read off the column list of a SELECT text, and only when
            ' the data set names no fields yet. For SELECT a, COUNT(b) AS n FROM t, the list
            ' splits at top-level commas into a (alias a) and COUNT(b) (alias n). A command that
            ' is not a SELECT leaves Changed false.
            Dim columns = Regex.Match(command, "^\s*SELECT\s+(.+?)\s+FROM\s", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            changed = columns.Success
            If changed Then
                Dim fields = E("Fields", Regex.Matches(columns.Groups(1).Value, "(?:[^,()]|\((?<open>)|\)(?<-open>)|(?(open),|(?!)))+").Cast(Of Match)().Select(Function(m) m.Value).Select(Function(c) Regex.Split(c.Trim(), "\s+AS\s+(?=[^()]*$)", RegexOptions.IgnoreCase)).
                    Select(Function(parts) E("Field", E("Alias", parts.Last().Trim()), E("Name", parts.First().Trim()))))
                If Arg(dataSet, "Fields") IsNot Nothing Then Arg(dataSet, "Fields").ReplaceWith(fields) Else dataSet.Add(fields)
            End If
        End If
        Dim names = Regex.Matches(command, "@\w+").Cast(Of Match)().Select(Function(m) m.Value).Distinct()
        Return {dataSet, E("Changed", changed), Strings("ParameterNames", names)}
    End Function
End Class
