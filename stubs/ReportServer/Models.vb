' Stand-in report server (not a report server): report models. The stand-in reads no database schema: a model's entities, fields and
' perspectives come from its definition, a model document whose EntityFolder, FieldFolder,
' Entity, Attribute and Role elements carry an ID attribute and a Name.
Partial Public Class ReportServer
    Private Shared ReadOnly ModelItemTypes As String() = {"Model", "EntityFolder", "FieldFolder", "Entity", "Attribute", "Role"}
    Private Shared ReadOnly Smdl As XNamespace = "http://schemas.microsoft.com/sqlserver/2004/10/semanticmodeling"

    Private Shared Function IsModelItem(element As XElement) As Boolean
        Return ModelItemTypes.Skip(1).Contains(element.Name.LocalName) AndAlso element.Attribute("ID") IsNot Nothing
    End Function

    Private Shared Function ModelDocument(model As Item) As XDocument
        Try
            Return XDocument.Load(New IO.MemoryStream(If(model.Definition, New Byte() {})))
        Catch ex As XmlException
            Throw New SoapFault("The model '" & model.Path & "' has no readable definition.")
        End Try
    End Function

    ' The model item of that ID; Nothing for the model's top (an empty ID).
    Private Shared Function FindModelItem(model As Item, id As String) As XElement
        If String.IsNullOrEmpty(id) Then Return Nothing
        Dim found = ModelDocument(model).Descendants().FirstOrDefault(Function(x) IsModelItem(x) AndAlso CStr(x.Attribute("ID")) = id)
        If found Is Nothing Then Throw New SoapFault("The model item '" & id & "' cannot be found.")
        Return found
    End Function

    Private Shared Function ModelItemKey(model As Item, request As XElement) As String
        Dim found = FindModelItem(model, Str(request, "ModelItemID"))
        If found Is Nothing Then Throw New SoapFault("A model item ID is needed.")
        Return CStr(found.Attribute("ID"))
    End Function

    ' The nearest model items below an element.
    Private Shared Function ModelChildren(parent As XElement) As IEnumerable(Of XElement)
        Return parent.Elements().SelectMany(Function(x) If(IsModelItem(x), {x}, ModelChildren(x)))
    End Function

    Private Shared Function Named(element As XElement, name As String) As String
        Return If(element.Elements().FirstOrDefault(Function(x) x.Name.LocalName = name)?.Value, CStr(element.Attribute(name)))
    End Function

    Private Shared Function ModelItem(element As XElement, recursive As Boolean) As XElement
        Return E("ModelItem", V("Description", Named(element, "Description")), E("ID", CStr(element.Attribute("ID"))),
            If(recursive, E("ModelItems", ModelChildren(element).Select(Function(x) ModelItem(x, True))), Nothing), E("ModelItemTypeName", element.Name.LocalName), V("Name", Named(element, "Name")))
    End Function

    Private Shared Function NoSchemaWarning(model As String) As XElement
        Return E("Warnings", E("Warning", E("Code", "NoSchemaRead"), E("Message", "The stand-in reads no database schema, so the model has no entities."),
            E("ObjectName", LeafName(model)), E("ObjectType", "Model"), E("Severity", "Warning")))
    End Function

    Public Function GenerateModel(request As XElement) As Object
        Dim source = FindOfType(Str(request, "DataSource"), "DataSource")
        Dim definition = New XElement(Smdl + "SemanticModel", New XAttribute("ID", NewID()), New XElement(Smdl + "Name", Str(request, "Model")),
            New XElement(Smdl + "DataSource", source.Path), New XElement(Smdl + "Entities"))
        Dim added = AddItem("Model", Str(request, "Model"), Str(request, "Parent"), False, Text.Encoding.UTF8.GetBytes(definition.ToString()), List(request, "Properties"))
        Return {CatalogItem(added, "ItemInfo"), NoSchemaWarning(added.Path)}
    End Function

    Public Function RegenerateModel(request As XElement) As Object
        ' The real call rebuilds the model from the data source's schema. Here the stored
        ' definition stays as it is, and only the warning comes back.
        Return NoSchemaWarning(FindOfType(Str(request, "Model"), "Model").Path)
    End Function

    Public Function ListModelItemTypes(request As XElement) As Object
        Return Strings("ListModelItemTypesResult", ModelItemTypes)
    End Function

    Public Function ListModelItemChildren(request As XElement) As Object
        Dim model = FindOfType(Str(request, "Model"), "Model")
        Dim parent = If(FindModelItem(model, Str(request, "ModelItemID")), ModelDocument(model).Root)
        Return E("ModelItems", ModelChildren(parent).Select(Function(x) ModelItem(x, Bool(request, "Recursive"))))
    End Function

    Private Shared Function Perspectives(model As Item) As IEnumerable(Of XElement)
        Return ModelDocument(model).Descendants().Where(Function(x) x.Name.LocalName = "Perspective")
    End Function

    Public Function ListModelPerspectives(request As XElement) As Object
        Dim model = FindOfType(Str(request, "Model"), "Model")
        Return E("ModelCatalogItems", E("ModelCatalogItem", V("Description", PropertyValue(model, "Description")), E("Model", model.Path),
            E("Perspectives", Perspectives(model).Select(Function(p) E("ModelPerspective", V("Description", Named(p, "Description")), E("ID", CStr(p.Attribute("ID"))), V("Name", Named(p, "Name")))))))
    End Function

    Public Function GetUserModel(request As XElement) As Object
        Dim model = FindOfType(Str(request, "Model"), "Model")
        Dim wanted = Str(request, "Perspective")
        ' The real server filters the model by the model item security of the calling user. Here
        ' no security is applied, so without a perspective the stored definition comes back whole.
        ' With a perspective, only the perspective decides what stays.
        If String.IsNullOrEmpty(wanted) Then Return E("Definition", Convert.ToBase64String(model.Definition))
        Dim document = ModelDocument(model)
        Dim perspective = document.Descendants().FirstOrDefault(Function(x) x.Name.LocalName = "Perspective" AndAlso (CStr(x.Attribute("ID")) = wanted OrElse Named(x, "Name") = wanted))
        If perspective Is Nothing Then Throw New SoapFault("The model has no perspective '" & wanted & "'.")
        ' The IDs the perspective names, in attributes (EntityID="...") or elements (<EntityID>...</EntityID>).
        Dim shown = perspective.Descendants().SelectMany(Function(x) x.Attributes().Where(Function(a) a.Name.LocalName.EndsWith("ID")).Select(Function(a) a.Value).
            Concat(If(x.Name.LocalName.EndsWith("ID") AndAlso Not x.HasElements, {x.Value}, {}))).ToList()
        For Each node In document.Descendants().Where(AddressOf IsModelItem).ToList()
            If Not node.DescendantsAndSelf().Any(Function(x) IsModelItem(x) AndAlso shown.Contains(CStr(x.Attribute("ID")))) Then node.Remove()
        Next
        Return E("Definition", Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(document.ToString())))
    End Function

    Public Function SetModelDrillthroughReports(request As XElement) As Object
        Dim model = FindOfType(Str(request, "Model"), "Model")
        model.DrillthroughReports(ModelItemKey(model, request)) = Arg(request, "Reports")
        Return Nothing
    End Function

    Public Function ListModelDrillthroughReports(request As XElement) As Object
        Dim model = FindOfType(Str(request, "Model"), "Model")
        Dim reports As XElement = Nothing
        model.DrillthroughReports.TryGetValue(ModelItemKey(model, request), reports)
        Return If(Renamed(reports, "Reports"), E("Reports"))
    End Function
End Class
