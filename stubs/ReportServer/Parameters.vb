' Stand-in report server (not a report server): report parameters, read from the ReportParameters of a report's definition.
Partial Public Class ReportServer
    ' The parameters a report (or the report a linked report points at) declares, as ItemParameter
    ' elements, with what SetItemParameters changed applied.
    Private Function DeclaredParameters(report As Item) As List(Of XElement)
        Dim source = If(report.TypeName = "LinkedReport", Lookup(report.Link), report)
        Dim result As New List(Of XElement)
        If source Is Nothing OrElse source.Definition Is Nothing Then Return result
        Dim definition As XDocument
        Try
            definition = XDocument.Load(New IO.MemoryStream(source.Definition))
        Catch ex As XmlException
            Return result
        End Try
        For Each declared In definition.Descendants().Where(Function(x) x.Name.LocalName = "ReportParameter")
            Dim child = Function(local As String) declared.Elements().FirstOrDefault(Function(x) x.Name.LocalName = local)
            Dim flag = Function(local As String) String.Equals(child(local)?.Value, "true", StringComparison.OrdinalIgnoreCase)
            Dim defaults = declared.Descendants().Where(Function(x) x.Name.LocalName = "Value" AndAlso x.Parent.Name.LocalName = "Values" AndAlso x.Parent.Parent.Name.LocalName = "DefaultValue").ToList()
            Dim valid = declared.Descendants().Where(Function(x) x.Name.LocalName = "ParameterValue").ToList()
            Dim name = CStr(declared.Attribute("Name"))
            Dim parameter = E("ItemParameter", E("AllowBlank", flag("AllowBlank")), If(defaults.Any(), E("DefaultValues", defaults.Select(Function(d) E("Value", d.Value))), Nothing),
                E("MultiValue", flag("MultiValue")), E("Name", name), E("Nullable", flag("Nullable")), E("ParameterTypeName", If(child("DataType")?.Value, "String")),
                V("Prompt", child("Prompt")?.Value), E("PromptUser", True),
                If(valid.Any(), E("ValidValues", valid.Select(Function(x) E("ValidValue", V("Label", Str(x, "Label")), E("Value", Str(x, "Value"))))), Nothing))
            Dim changed As XElement = Nothing
            If report.ParameterChanges.TryGetValue(name, changed) Then
                For Each field In {"DefaultValues", "Prompt", "PromptUser", "ValidValues"}
                    Dim given = Arg(changed, field)
                    If given IsNot Nothing Then
                        parameter.Elements(NS + field).Remove()
                        parameter.Add(Renamed(given, field))
                    End If
                Next
            End If
            result.Add(parameter)
        Next
        Return result
    End Function

    ' For the parameter values given to an item: whether a declared parameter with no default gets
    ' no value, whether a value names a parameter the item does not declare, and whether a value
    ' is not among the valid values its parameter declares.
    Private Function ParameterGaps(path As String, parameters As XElement) As Boolean()
        Dim report = Lookup(path)
        Dim declared = If(report Is Nothing, New List(Of XElement), DeclaredParameters(report))
        Dim given = If(parameters Is Nothing, New List(Of String), parameters.Elements().Select(Function(p) If(Str(p, "Name"), Str(p, "ParameterName"))).ToList())
        Return {declared.Any(Function(p) Not given.Contains(Str(p, "Name")) AndAlso Not List(p, "DefaultValues").Any() AndAlso Not Bool(p, "Nullable")),
                given.Any(Function(n) Not declared.Any(Function(p) Str(p, "Name") = n)),
                parameters IsNot Nothing AndAlso parameters.Elements().Where(Function(v) Arg(v, "Value") IsNot Nothing).Any(Function(v) declared.Any(Function(p) Str(p, "Name") = Str(v, "Name") AndAlso
                    List(p, "ValidValues").Any() AndAlso Not List(p, "ValidValues").Any(Function(x) Str(x, "Value") = Str(v, "Value"))))}
    End Function

    Public Function GetItemParameters(request As XElement) As Object
        Dim parameters = DeclaredParameters(FindOfType(Str(request, "ItemPath"), "Report", "LinkedReport"))
        If Bool(request, "ForRendering") Then
            Dim given = List(request, "Values").ToList()
            For Each parameter In parameters
                Dim name = Str(parameter, "Name")
                Dim values = If(given.Any(Function(g) Str(g, "Name") = name), given.Where(Function(g) Str(g, "Name") = name).Select(Function(g) Str(g, "Value")), List(parameter, "DefaultValues").Select(Function(d) d.Value)).ToList()
                Dim valid = List(parameter, "ValidValues").Select(Function(x) Str(x, "Value")).ToList()
                Dim ok = If(values.Count = 0, Bool(parameter, "Nullable"), valid.Count = 0 OrElse values.All(Function(x) valid.Contains(x)))
                ' Only these two states are ever set. Unlike the real server, dependencies between
                ' parameters and query-based values are not evaluated, so
                ' HasOutstandingDependencies and DynamicValuesUnavailable never appear.
                parameter.Add(E("ParameterStateName", If(ok, "HasValidValue", "MissingValidValue")))
            Next
        End If
        Return E("Parameters", parameters)
    End Function

    Public Function SetItemParameters(request As XElement) As Object
        Dim report = FindOfType(Str(request, "ItemPath"), "Report", "LinkedReport")
        Dim declared = DeclaredParameters(report).Select(Function(p) Str(p, "Name")).ToList()
        Dim given = List(request, "Parameters").ToList()
        Dim unknown = given.FirstOrDefault(Function(p) Not declared.Contains(Str(p, "Name")))
        If unknown IsNot Nothing Then Throw New SoapFault("The report declares no parameter named '" & Str(unknown, "Name") & "'.")
        For Each parameter In given
            report.ParameterChanges(Str(parameter, "Name")) = parameter
        Next
        Return Nothing
    End Function

    Public Function ListParameterTypes(request As XElement) As Object
        Return Strings("ListParameterTypesResult", {"Boolean", "DateTime", "Integer", "Float", "String"})
    End Function

    Public Function ListParameterStates(request As XElement) As Object
        Return Strings("ListParameterStatesResult", {"HasValidValue", "MissingValidValue", "HasOutstandingDependencies", "DynamicValuesUnavailable"})
    End Function
End Class
