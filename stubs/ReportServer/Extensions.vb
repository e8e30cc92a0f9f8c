' Stand-in report server (not a report server): its extensions, names only. It renders, delivers and queries nothing with them.
Partial Public Class ReportServer
    ' Type, name, localized name.
    Private Shared ReadOnly Extensions As String()() = {
        New String() {"Delivery", "Report Server Email", "E-Mail"}, New String() {"Delivery", "Report Server FileShare", "Windows File Share"}, New String() {"Delivery", "NULL", "Null Delivery Provider"},
        New String() {"Render", "XML", "XML file with report data"}, New String() {"Render", "CSV", "CSV (comma delimited)"}, New String() {"Render", "PDF", "PDF"},
        New String() {"Render", "MHTML", "MHTML (web archive)"}, New String() {"Render", "EXCELOPENXML", "Excel"}, New String() {"Render", "WORDOPENXML", "Word"},
        New String() {"Data", "SQL", "Microsoft SQL Server"}, New String() {"Data", "OLEDB", "OLE DB"}, New String() {"Data", "ODBC", "ODBC"}, New String() {"Data", "XML", "XML"}}

    Public Function ListExtensionTypes(request As XElement) As Object
        Return Strings("ListExtensionTypesResult", {"Delivery", "Render", "Data", "All"})
    End Function

    Public Function ListExtensions(request As XElement) As Object
        Dim type = Str(request, "ExtensionType")
        If Not {"Delivery", "Render", "Data", "All"}.Contains(type) Then Throw New SoapFault("The extension type '" & type & "' is not known.")
        ' Only this fixed table is listed, whereas a real report server lists the extensions
        ' installed in its configuration.
        Return E("Extensions", Extensions.Where(Function(x) type = "All" OrElse x(0) = type).Select(Function(x) E("Extension",
            E("ExtensionTypeName", x(0)), E("IsModelGenerationSupported", x(1) = "SQL"), E("LocalizedName", x(2)), E("Name", x(1)), E("Visible", True))))
    End Function

    ' The settings of a delivery extension as ExtensionParameter elements: name, display name, required, password, valid values.
    Private Shared Function DeliverySettings(extension As String) As List(Of XElement)
        Dim yesNo = {"True", "False"}
        Dim formats = Extensions.Where(Function(x) x(0) = "Render").Select(Function(x) x(1)).ToArray()
        Dim settings As Object()()
        Select Case extension
            Case "Report Server Email"
                settings = {New Object() {"TO", "To", True, False, Nothing}, New Object() {"CC", "Cc", False, False, Nothing}, New Object() {"BCC", "Bcc", False, False, Nothing},
                    New Object() {"ReplyTo", "Reply-To", False, False, Nothing}, New Object() {"IncludeReport", "Include Report", False, False, yesNo},
                    New Object() {"RenderFormat", "Render Format", False, False, formats}, New Object() {"Priority", "Priority", False, False, New String() {"LOW", "NORMAL", "HIGH"}},
                    New Object() {"Subject", "Subject", False, False, Nothing}, New Object() {"Comment", "Comment", False, False, Nothing}, New Object() {"IncludeLink", "Include Link", False, False, yesNo}}
            Case "Report Server FileShare"
                settings = {New Object() {"FILENAME", "File Name", True, False, Nothing}, New Object() {"FILEEXTN", "Add File Extension", False, False, yesNo},
                    New Object() {"PATH", "Path", True, False, Nothing}, New Object() {"RENDER_FORMAT", "Render Format", True, False, formats},
                    New Object() {"USERNAME", "User Name", False, False, Nothing}, New Object() {"PASSWORD", "Password", False, True, Nothing},
                    New Object() {"WRITEMODE", "Overwrite options", True, False, New String() {"None", "Autoincrement", "Overwrite"}}}
            Case "NULL"
                settings = {}
            Case Else
                Throw New SoapFault("The delivery extension '" & extension & "' is not known.")
        End Select
        Return settings.Select(Function(s) E("ExtensionParameter", E("DisplayName", s(1)), E("Encrypted", s(3)), E("IsPassword", s(3)), E("Name", s(0)), E("ReadOnly", False), E("Required", s(2)),
            If(s(4) Is Nothing, Nothing, E("ValidValues", CType(s(4), String()).Select(Function(x) E("ValidValue", E("Label", x), E("Value", x))))))).ToList()
    End Function

    Public Function GetExtensionSettings(request As XElement) As Object
        Return E("ExtensionParameters", DeliverySettings(Str(request, "Extension")))
    End Function

    Public Function ValidateExtensionSettings(request As XElement) As Object
        Dim settings = DeliverySettings(Str(request, "Extension"))
        For Each given In List(request, "ParameterValues")
            Dim name = If(Str(given, "Name"), Str(given, "ParameterName"))
            Dim setting = settings.FirstOrDefault(Function(s) Str(s, "Name") = name)
            If setting Is Nothing Then Throw New SoapFault("The extension has no setting named '" & name & "'.")
            setting.Add(E("Value", If(Str(given, "Value"), "=Fields!" & Str(given, "FieldAlias"))))
        Next
        For Each setting In settings
            Dim value = Str(setting, "Value")
            Dim valid = List(setting, "ValidValues").Select(Function(x) Str(x, "Value")).ToList()
            If String.IsNullOrEmpty(value) AndAlso Bool(setting, "Required") Then
                setting.Add(E("Error", "A value is required for " & Str(setting, "Name") & "."))
            ElseIf Not String.IsNullOrEmpty(value) AndAlso valid.Count > 0 AndAlso Not value.StartsWith("=Fields!") AndAlso Not valid.Contains(value) Then
                setting.Add(E("Error", "'" & value & "' is not a valid value for " & Str(setting, "Name") & "."))
            End If
        Next
        Return E("ParameterErrors", settings)
    End Function
End Class
