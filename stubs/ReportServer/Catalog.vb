' Stand-in report server (not a report server): the catalog, folders and items kept in memory by path, and the catalog operations.
Public Class Item
    Public ID As String = Guid.NewGuid().ToString()
    Public Path, TypeName, CreatedBy, ModifiedBy, Link As String
    Public Created As Date = Now, Modified As Date = Now
    Public Definition As Byte()
    Public ReadOnly Properties As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Public ReadOnly References As New Dictionary(Of String, String)
    Public ReadOnly DataSources As New List(Of XElement)
    Public DataSourceDefinition As XElement
    Public Policies As List(Of XElement)
    Public ExecutionDate As Date?
    Public ReadOnly ParameterChanges As New Dictionary(Of String, XElement)
    Public ExecutionSetting As String = "Live"
    Public ExecutionSchedule, CacheExpiration, HistorySchedule As XElement
    Public Cached As Boolean
    Public EnableManualSnapshots As Boolean = True, KeepExecutionSnapshots As Boolean, HistoryUsesSystemLimit As Boolean = True
    Public HistoryLimit As Integer = -1
    Public ReadOnly History As New List(Of HistorySnapshot)
    Public ReadOnly ModelItemPolicies As New Dictionary(Of String, List(Of XElement))
    Public ReadOnly DrillthroughReports As New Dictionary(Of String, XElement)
End Class

Public Class HistorySnapshot
    Public ID As String = Guid.NewGuid().ToString()
    Public Created As Date = Now
    Public Size As Integer
End Class

Partial Public Class ReportServer
    Private ReadOnly Items As New Dictionary(Of String, Item)(StringComparer.OrdinalIgnoreCase)
    Private Shared ReadOnly ItemTypes As String() = {"Unknown", "Folder", "Report", "Resource", "LinkedReport", "DataSource", "Model", "DataSet", "Component"}

    Private Function Lookup(path As String) As Item
        Dim found As Item = Nothing
        If path IsNot Nothing Then Items.TryGetValue(path, found)
        Return found
    End Function

    Private Function Find(path As String) As Item
        Dim found = Lookup(path)
        If found Is Nothing Then Throw New SoapFault("The item '" & path & "' cannot be found.")
        Return found
    End Function

    Private Function FindOfType(path As String, ParamArray types() As String) As Item
        Dim found = Find(path)
        If Not types.Contains(found.TypeName) Then Throw New SoapFault("The item '" & path & "' is a " & found.TypeName & ", not a " & String.Join(" or ", types) & ".")
        Return found
    End Function

    Private Shared Function ParentOf(path As String) As String
        Dim cut = path.LastIndexOf("/"c)
        Return If(cut <= 0, "/", path.Substring(0, cut))
    End Function

    Private Shared Function LeafName(path As String) As String
        Return path.Substring(path.LastIndexOf("/"c) + 1)
    End Function

    Private Shared Function IsBelow(path As String, folder As String) As Boolean
        Return path <> "/" AndAlso (folder = "/" OrElse path.StartsWith(folder & "/", StringComparison.OrdinalIgnoreCase))
    End Function

    Private Function Below(folder As String) As IEnumerable(Of Item)
        Return Items.Values.Where(Function(i) IsBelow(i.Path, folder)).OrderBy(Function(i) i.Path, StringComparer.OrdinalIgnoreCase).ToList()
    End Function

    Private Function AddItem(type As String, name As String, parent As String, overwrite As Boolean, definition As Byte(), properties As IEnumerable(Of XElement)) As Item
        Dim folder = Lookup(parent)
        If folder Is Nothing OrElse folder.TypeName <> "Folder" Then Throw New SoapFault("The parent folder '" & parent & "' cannot be found.")
        ' Only an empty name or one containing "/" is rejected here, whereas the real report
        ' server also refuses item names containing its other reserved characters.
        If String.IsNullOrEmpty(name) OrElse name.Contains("/") Then Throw New SoapFault("The name '" & name & "' is not valid.")
        Dim path = If(parent = "/", "/" & name, parent & "/" & name)
        Dim existing = Lookup(path)
        If existing IsNot Nothing AndAlso (Not overwrite OrElse existing.TypeName <> type) Then Throw New SoapFault("An item '" & path & "' already exists.")
        Dim added = If(existing, New Item With {.Path = path, .TypeName = type, .CreatedBy = CurrentUser})
        added.Definition = definition
        Touch(added)
        Keep(added, properties)
        Items(path) = added
        Return added
    End Function

    Private Sub Keep(target As Item, properties As IEnumerable(Of XElement))
        For Each p In properties
            target.Properties(Str(p, "Name")) = Str(p, "Value")
        Next
    End Sub

    ' What GetProperties and FindItems see of an item under a property name.
    Private Function PropertyValue(target As Item, name As String) As String
        Select Case name
            Case "Name" : Return LeafName(target.Path)
            Case "Path" : Return target.Path
            Case "ID" : Return target.ID
            Case "Type" : Return target.TypeName
            Case "CreationDate" : Return XmlConvert.ToString(target.Created, XmlDateTimeSerializationMode.RoundtripKind)
            Case "ModifiedDate" : Return XmlConvert.ToString(target.Modified, XmlDateTimeSerializationMode.RoundtripKind)
            Case "CreatedBy" : Return target.CreatedBy
            Case "ModifiedBy" : Return target.ModifiedBy
            Case "Size" : Return If(target.Definition Is Nothing, 0, target.Definition.Length).ToString()
            Case "Hidden" : Return If(target.Properties.ContainsKey(name), target.Properties(name), "False")
            Case "ExecutionDate" : Return If(target.ExecutionDate.HasValue, XmlConvert.ToString(target.ExecutionDate.Value, XmlDateTimeSerializationMode.RoundtripKind), Nothing)
        End Select
        Return If(target.Properties.ContainsKey(name), target.Properties(name), Nothing)
    End Function

    Private Function CatalogItem(target As Item, Optional name As String = "CatalogItem") As XElement
        Return E(name, V("CreatedBy", target.CreatedBy), E("CreationDate", target.Created), V("Description", PropertyValue(target, "Description")),
            E("Hidden", String.Equals(PropertyValue(target, "Hidden"), "true", StringComparison.OrdinalIgnoreCase)), E("ID", target.ID),
            If(target.ExecutionDate.HasValue, E("ItemMetadata", E("Property", E("Name", "ExecutionDate"), E("Value", PropertyValue(target, "ExecutionDate")))), Nothing),
            V("ModifiedBy", target.ModifiedBy), E("ModifiedDate", target.Modified), E("Name", LeafName(target.Path)), E("Path", target.Path),
            E("Size", CInt(PropertyValue(target, "Size"))), E("TypeName", target.TypeName))
    End Function

    Public Function CreateFolder(request As XElement) As Object
        Return CatalogItem(AddItem("Folder", Str(request, "Folder"), Str(request, "Parent"), False, Nothing, List(request, "Properties")), "ItemInfo")
    End Function

    Public Function CreateCatalogItem(request As XElement) As Object
        Dim type = Str(request, "ItemType")
        If Not ItemTypes.Skip(1).Contains(type) Then Throw New SoapFault("The item type '" & type & "' is not known.")
        Dim definition = Arg(request, "Definition")
        ' The definition bytes are stored exactly as sent and never parsed, and the returned
        ' Warnings element is always empty; the real report server parses a report definition and
        ' rejects one that is not valid.
        Dim added = AddItem(type, Str(request, "Name"), Str(request, "Parent"), Bool(request, "Overwrite"),
            If(definition Is Nothing, Nothing, Convert.FromBase64String(definition.Value)), List(request, "Properties"))
        Return {CatalogItem(added, "ItemInfo"), E("Warnings")}
    End Function

    Public Function GetItemDefinition(request As XElement) As Object
        Dim found = Find(Str(request, "ItemPath"))
        If found.TypeName = "Folder" Then Throw New SoapFault("The folder '" & found.Path & "' has no definition.")
        Return V("Definition", If(found.Definition Is Nothing, Nothing, Convert.ToBase64String(found.Definition)))
    End Function

    Public Function SetItemDefinition(request As XElement) As Object
        Dim found = Find(Str(request, "ItemPath"))
        If found.TypeName = "Folder" Then Throw New SoapFault("The folder '" & found.Path & "' has no definition.")
        found.Definition = Convert.FromBase64String(If(Str(request, "Definition"), ""))
        Keep(found, List(request, "Properties"))
        Touch(found)
        Return E("Warnings")
    End Function

    Private Sub Touch(target As Item)
        target.Modified = Now
        target.ModifiedBy = CurrentUser
    End Sub

    Public Function GetItemType(request As XElement) As Object
        Dim found = Lookup(Str(request, "ItemPath"))
        Return E("Type", If(found Is Nothing, "Unknown", found.TypeName))
    End Function

    Public Function ListItemTypes(request As XElement) As Object
        Return Strings("ListItemTypesResult", ItemTypes)
    End Function

    Public Function ListChildren(request As XElement) As Object
        Dim folder = FindOfType(Str(request, "ItemPath"), "Folder")
        Dim recursive = Bool(request, "Recursive")
        Return E("CatalogItems", Below(folder.Path).Where(Function(i) recursive OrElse String.Equals(ParentOf(i.Path), folder.Path, StringComparison.OrdinalIgnoreCase)).Select(Function(i) CatalogItem(i)))
    End Function

    Public Function ListParents(request As XElement) As Object
        Dim path = Find(Str(request, "ItemPath")).Path
        Dim parents As New List(Of XElement)
        While path <> "/"
            path = ParentOf(path)
            parents.Add(CatalogItem(Items(path)))
        End While
        Return E("ListParentsResult", parents)
    End Function

    Public Function FindItems(request As XElement) As Object
        Dim folder = FindOfType(Str(request, "Folder"), "Folder")
        Dim conditions = List(request, "SearchConditions").ToList()
        Dim any = Str(request, "BooleanOperator") = "Or"
        Dim recursive = Not List(request, "SearchOptions").Any(Function(o) Str(o, "Name") = "Recursive" AndAlso String.Equals(Str(o, "Value"), "False", StringComparison.OrdinalIgnoreCase))
        Return E("Items", Below(folder.Path).Where(Function(i) recursive OrElse String.Equals(ParentOf(i.Path), folder.Path, StringComparison.OrdinalIgnoreCase)).Where(Function(i)
                                                      Dim results = conditions.Select(Function(c) Matches(PropertyValue(i, Str(c, "Name")), Str(c, "Condition"), List(c, "Values").Select(Function(x) x.Value).ToArray()))
                                                      Return If(any, results.Any(Function(r) r), results.All(Function(r) r))
                                                  End Function).Select(Function(i) CatalogItem(i)))
    End Function

    Private Shared Function Matches(value As String, condition As String, values As String()) As Boolean
        If value Is Nothing OrElse values.Length = 0 Then Return False
        Select Case condition
            Case "Equals" : Return String.Equals(value, values(0), StringComparison.OrdinalIgnoreCase)
            Case "In" : Return values.Any(Function(x) String.Equals(value, x, StringComparison.OrdinalIgnoreCase))
            Case "Between"
                If values.Length < 2 Then Throw New SoapFault("Between needs two values.")
                Dim at, low, high As Date
                If Date.TryParse(value, at) AndAlso Date.TryParse(values(0), low) AndAlso Date.TryParse(values(1), high) Then Return low <= at AndAlso at <= high
                Return String.Compare(values(0), value, StringComparison.OrdinalIgnoreCase) <= 0 AndAlso String.Compare(value, values(1), StringComparison.OrdinalIgnoreCase) <= 0
        End Select
        Return value.IndexOf(values(0), StringComparison.OrdinalIgnoreCase) >= 0
    End Function

    Public Function MoveItem(request As XElement) As Object
        Dim source = Find(Str(request, "ItemPath"))
        Dim target = Str(request, "Target")
        If source.Path = "/" Then Throw New SoapFault("The root folder cannot be moved.")
        If String.IsNullOrEmpty(target) OrElse Lookup(target) IsNot Nothing Then Throw New SoapFault("An item '" & target & "' already exists.")
        If IsBelow(target, source.Path) Then Throw New SoapFault("The item '" & source.Path & "' cannot be moved below itself.")
        Dim folder = Lookup(ParentOf(target))
        If folder Is Nothing OrElse folder.TypeName <> "Folder" Then Throw New SoapFault("The target folder '" & ParentOf(target) & "' cannot be found.")
        Dim old = source.Path
        For Each moved In Items.Values.Where(Function(i) i Is source OrElse IsBelow(i.Path, old)).ToList()
            Items.Remove(moved.Path)
            moved.Path = Rebased(moved.Path, old, target)
            Items(moved.Path) = moved
        Next
        For Each kept In Items.Values
            kept.Link = Rebased(kept.Link, old, target)
            For Each name In kept.References.Keys.ToList()
                kept.References(name) = Rebased(kept.References(name), old, target)
            Next
        Next
        For Each s In Subscriptions
            s.Path = Rebased(s.Path, old, target)
        Next
        For Each p In Plans
            p.ItemPath = Rebased(p.ItemPath, old, target)
        Next
        For Each reference In Items.Values.SelectMany(Function(i) i.DataSources.Concat(i.DrillthroughReports.Values.Where(Function(r) r IsNot Nothing))).Concat(Subscriptions.Where(Function(s) s.Plan IsNot Nothing).Select(Function(s) s.Plan)).
                SelectMany(Function(x) x.Descendants()).Where(Function(x) x.Name.LocalName = "Reference" AndAlso x.Parent.Name.LocalName = "DataSourceReference" OrElse x.Name.LocalName = "Path" AndAlso x.Parent.Name.LocalName = "ModelDrillthroughReport").ToList()
            reference.Value = Rebased(reference.Value, old, target)
        Next
        Touch(source)
        Return Nothing
    End Function

    ' A kept path after a move from old to target: rewritten when it names the moved item or lies below it.
    Private Shared Function Rebased(path As String, old As String, target As String) As String
        If path Is Nothing OrElse Not (String.Equals(path, old, StringComparison.OrdinalIgnoreCase) OrElse IsBelow(path, old)) Then Return path
        Return target & path.Substring(old.Length)
    End Function

    Public Function DeleteItem(request As XElement) As Object
        Dim found = Find(Str(request, "ItemPath"))
        If found.Path = "/" Then Throw New SoapFault("The root folder cannot be deleted.")
        For Each gone In Items.Values.Where(Function(i) i Is found OrElse IsBelow(i.Path, found.Path)).ToList()
            Items.Remove(gone.Path)
        Next
        Subscriptions.RemoveAll(Function(s) Lookup(s.Path) Is Nothing)
        Plans.RemoveAll(Function(p) Lookup(p.ItemPath) Is Nothing)
        Return Nothing
    End Function

    Public Function SetProperties(request As XElement) As Object
        Dim found = Find(Str(request, "ItemPath"))
        Keep(found, List(request, "Properties"))
        Touch(found)
        Return Nothing
    End Function

    Private Shared ReadOnly BuiltIn As String() = {"Name", "Description", "Hidden", "ID", "Path", "Type", "CreationDate", "ModifiedDate", "CreatedBy", "ModifiedBy", "Size", "ExecutionDate"}

    Public Function GetProperties(request As XElement) As Object
        Dim path = Str(request, "ItemPath")
        Dim header = If(RequestHeader, New XElement("none")).Elements().FirstOrDefault(Function(h) h.Name.LocalName = "ItemNamespaceHeader")
        Dim found = If(header IsNot Nothing AndAlso header.Value.Contains("GUIDBased"), Items.Values.FirstOrDefault(Function(i) i.ID = path), Lookup(path))
        If found Is Nothing Then Throw New SoapFault("The item '" & path & "' cannot be found.")
        Dim asked = If(Arg(request, "Properties") Is Nothing, BuiltIn.Concat(found.Properties.Keys).Distinct(StringComparer.OrdinalIgnoreCase), List(request, "Properties").Select(Function(p) Str(p, "Name")))
        Return E("Values", asked.Select(Function(n) New With {.Name = n, .Value = PropertyValue(found, n)}).Where(Function(p) p.Value IsNot Nothing).Select(Function(p) E("Property", E("Name", p.Name), E("Value", p.Value))))
    End Function

    Public Function SetItemReferences(request As XElement) As Object
        Dim found = Find(Str(request, "ItemPath"))
        For Each reference In List(request, "ItemReferences")
            If Str(reference, "Reference") Is Nothing Then found.References.Remove(Str(reference, "Name")) Else found.References(Str(reference, "Name")) = Str(reference, "Reference")
        Next
        Return Nothing
    End Function

    Public Function GetItemReferences(request As XElement) As Object
        Dim found = Find(Str(request, "ItemPath"))
        Dim wanted = Str(request, "ReferenceItemType")
        Return E("ItemReferences", found.References.Select(Function(r) New With {.Name = r.Key, .Reference = r.Value, .Type = If(Lookup(r.Value)?.TypeName, "Unknown")}).
            Where(Function(r) String.IsNullOrEmpty(wanted) OrElse r.Type = wanted).
            Select(Function(r) E("ItemReferenceData", E("Name", r.Name), E("Reference", r.Reference), E("ReferenceType", r.Type))))
    End Function

    Public Function ListDependentItems(request As XElement) As Object
        Dim path = Find(Str(request, "ItemPath")).Path
        Dim names As Func(Of String, Boolean) = Function(p) String.Equals(p, path, StringComparison.OrdinalIgnoreCase)
        Return E("CatalogItems", Items.Values.Where(Function(i) names(i.Link) OrElse i.References.Values.Any(names) OrElse
            i.DataSources.Any(Function(d) d.Elements().Any(Function(x) x.Name.LocalName = "DataSourceReference" AndAlso names(Str(x, "Reference"))))).
            OrderBy(Function(i) i.Path).Select(Function(i) CatalogItem(i)))
    End Function

    Public Function CreateLinkedItem(request As XElement) As Object
        Dim link = FindOfType(Str(request, "Link"), "Report")
        AddItem("LinkedReport", Str(request, "ItemPath"), Str(request, "Parent"), False, Nothing, List(request, "Properties")).Link = link.Path
        Return Nothing
    End Function

    Public Function GetItemLink(request As XElement) As Object
        Return V("Link", FindOfType(Str(request, "ItemPath"), "LinkedReport").Link)
    End Function

    Public Function SetItemLink(request As XElement) As Object
        Dim linked = FindOfType(Str(request, "ItemPath"), "LinkedReport")
        linked.Link = FindOfType(Str(request, "Link"), "Report").Path
        Touch(linked)
        Return Nothing
    End Function
End Class
