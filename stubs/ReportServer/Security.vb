' Stand-in report server (not a report server): roles, tasks and policies. A policy grants the roles it names to the user it
' names; permissions are the names of the tasks of those roles for the current user.
Public Class Role
    Public Name, Description As String
    Public Tasks As List(Of String)
End Class

Partial Public Class ReportServer
    ' Name, description and scope of each task; a task's ID is built from its place in this list.
    Private Shared ReadOnly TaskList As String()() = {
        New String() {"View reports", "View reports and linked reports in the folder hierarchy", "Catalog"},
        New String() {"Manage reports", "Add, delete and change reports and linked reports", "Catalog"},
        New String() {"View folders", "View folder items in the folder hierarchy", "Catalog"},
        New String() {"Manage folders", "Create, view and delete folders", "Catalog"},
        New String() {"View data sources", "View shared data sources and their properties", "Catalog"},
        New String() {"Manage data sources", "Create and delete shared data sources and change their properties", "Catalog"},
        New String() {"View resources", "View resources and their properties", "Catalog"},
        New String() {"Manage resources", "Create, change and delete resources", "Catalog"},
        New String() {"Manage individual subscriptions", "Create, view, change and delete one's own subscriptions", "Catalog"},
        New String() {"Manage all subscriptions", "View, change and delete any subscription", "Catalog"},
        New String() {"Set security for individual items", "View and change the security of items", "Catalog"},
        New String() {"Manage report history", "Create, view and delete report history snapshots", "Catalog"},
        New String() {"Create linked reports", "Create linked reports and publish them", "Catalog"},
        New String() {"View models", "View models and use them as data sources", "Catalog"},
        New String() {"Manage models", "Create, view and delete models", "Catalog"},
        New String() {"Manage report server security", "View and change system-wide role assignments", "System"},
        New String() {"Manage roles", "Create, view, change and delete roles", "System"},
        New String() {"Manage shared schedules", "Create, view, change and delete shared schedules", "System"},
        New String() {"Manage report server properties", "View and change the properties of the report server", "System"},
        New String() {"View report server properties", "View the properties of the report server", "System"},
        New String() {"View shared schedules", "View shared schedules", "System"},
        New String() {"Manage jobs", "View and cancel running jobs", "System"},
        New String() {"View model items", "View model items of a model", "Model"}}

    Private Shared Function TaskID(index As Integer) As String
        Return New Guid(index + 1, 0, 0, New Byte(7) {}).ToString()
    End Function

    Private Shared Function TaskIDs(ParamArray names() As String) As List(Of String)
        Return names.Select(Function(n) TaskID(Array.FindIndex(TaskList, Function(t) t(0) = n))).ToList()
    End Function

    Private ReadOnly Roles As New List(Of Role) From {
        New Role With {.Name = "Content Manager", .Description = "May manage content in the report server", .Tasks = Enumerable.Range(0, 15).Select(AddressOf TaskID).ToList()},
        New Role With {.Name = "Browser", .Description = "May view folders, reports and subscribe to reports", .Tasks = TaskIDs("View reports", "View folders", "View resources", "View models", "Manage individual subscriptions")},
        New Role With {.Name = "Publisher", .Description = "May publish reports and linked reports", .Tasks = TaskIDs("Manage reports", "Manage folders", "Manage data sources", "Manage resources", "Manage models", "Create linked reports")},
        New Role With {.Name = "System Administrator", .Description = "May manage the report server", .Tasks = Enumerable.Range(15, 7).Select(AddressOf TaskID).ToList()},
        New Role With {.Name = "System User", .Description = "May view properties and shared schedules", .Tasks = TaskIDs("View report server properties", "View shared schedules")},
        New Role With {.Name = "Model Item Browser", .Description = "May view model items", .Tasks = TaskIDs("View model items")}}

    Private SystemPolicies As List(Of XElement)

    Private Shared Function PolicyFor(user As String, role As String) As XElement
        Return E("Policy", E("GroupUserName", user), E("Roles", E("Role", E("Name", role))))
    End Function

    Private Function FindRole(name As String) As Role
        Dim found = Roles.FirstOrDefault(Function(r) String.Equals(r.Name, name, StringComparison.OrdinalIgnoreCase))
        If found Is Nothing Then Throw New SoapFault("The role '" & name & "' cannot be found.")
        Return found
    End Function

    Private Function ScopeOf(role As Role) As String
        Return role.Tasks.Select(Function(id) TaskList(Enumerable.Range(0, TaskList.Length).First(Function(i) TaskID(i) = id))(2)).FirstOrDefault()
    End Function

    Public Function ListSecurityScopes(request As XElement) As Object
        Return Strings("ListSecurityScopesResult", {"System", "Catalog", "Model"})
    End Function

    Public Function ListTasks(request As XElement) As Object
        Dim scope = Str(request, "SecurityScope")
        Return E("Tasks", Enumerable.Range(0, TaskList.Length).Where(Function(i) scope = "All" OrElse TaskList(i)(2) = scope).
            Select(Function(i) E("Task", E("Description", TaskList(i)(1)), E("Name", TaskList(i)(0)), E("TaskID", TaskID(i)))))
    End Function

    Private Function KnownTasks(request As XElement) As List(Of String)
        Dim ids = List(request, "TaskIDs").Select(Function(t) t.Value).ToList()
        Dim unknown = ids.FirstOrDefault(Function(id) Not Enumerable.Range(0, TaskList.Length).Any(Function(i) TaskID(i) = id))
        If unknown IsNot Nothing Then Throw New SoapFault("The task '" & unknown & "' is not known.")
        Return ids
    End Function

    Public Function CreateRole(request As XElement) As Object
        Dim name = Str(request, "Name")
        If String.IsNullOrEmpty(name) OrElse Roles.Any(Function(r) String.Equals(r.Name, name, StringComparison.OrdinalIgnoreCase)) Then Throw New SoapFault("A role named '" & name & "' already exists.")
        Roles.Add(New Role With {.Name = name, .Description = Str(request, "Description"), .Tasks = KnownTasks(request)})
        Return Nothing
    End Function

    Public Function GetRoleProperties(request As XElement) As Object
        Dim found = FindRole(Str(request, "Name"))
        Return {Strings("TaskIDs", found.Tasks), V("Description", found.Description)}
    End Function

    Public Function SetRoleProperties(request As XElement) As Object
        Dim found = FindRole(Str(request, "Name"))
        found.Tasks = KnownTasks(request)
        found.Description = Str(request, "Description")
        Return Nothing
    End Function

    Public Function DeleteRole(request As XElement) As Object
        Roles.Remove(FindRole(Str(request, "Name")))
        Return Nothing
    End Function

    Public Function ListRoles(request As XElement) As Object
        Dim scope = Str(request, "SecurityScope")
        Return E("Roles", Roles.Where(Function(r) scope = "All" OrElse ScopeOf(r) = scope).Select(Function(r) E("Role", V("Description", r.Description), E("Name", r.Name))))
    End Function

    ' The Policy elements of a request, their roles checked.
    Private Function GivenPolicies(request As XElement) As List(Of XElement)
        Dim policies = List(request, "Policies").ToList()
        For Each role In policies.SelectMany(Function(p) List(p, "Roles"))
            FindRole(Str(role, "Name"))
        Next
        Return policies
    End Function

    ' The policies in force on an item: its own, or those of the nearest folder above that has its own.
    Private Function EffectivePolicies(target As Item, ByRef inherited As Boolean) As List(Of XElement)
        inherited = False
        While target.Policies Is Nothing
            If target.Path = "/" Then Return New List(Of XElement) From {PolicyFor(ProcessUser, "Content Manager")}
            inherited = True
            target = Items(ParentOf(target.Path))
        End While
        Return target.Policies
    End Function

    ' The task names the policies grant the current user; a role deleted since grants nothing.
    Private Function Permissions(policies As IEnumerable(Of XElement)) As XElement
        Dim granted = policies.Where(Function(p) String.Equals(Str(p, "GroupUserName"), CurrentUser, StringComparison.OrdinalIgnoreCase)).
            SelectMany(Function(p) List(p, "Roles")).SelectMany(Function(r) Roles.Where(Function(x) String.Equals(x.Name, Str(r, "Name"), StringComparison.OrdinalIgnoreCase)).SelectMany(Function(x) x.Tasks)).ToList()
        ' Returns task names, unlike the real report server, whose GetPermissions returns the
        ' names of item operations.
        Return Strings("Permissions", Enumerable.Range(0, TaskList.Length).Where(Function(i) granted.Contains(TaskID(i))).Select(Function(i) TaskList(i)(0)))
    End Function

    Public Function SetPolicies(request As XElement) As Object
        ' No method here checks the policies before acting; they only feed the permission lists,
        ' while the real report server refuses calls that the caller's roles don't allow.
        Find(Str(request, "ItemPath")).Policies = GivenPolicies(request)
        Return Nothing
    End Function

    Public Function GetPolicies(request As XElement) As Object
        Dim inherited As Boolean
        Dim policies = EffectivePolicies(Find(Str(request, "ItemPath")), inherited)
        Return {E("Policies", policies.Select(Function(p) Renamed(p, "Policy"))), E("InheritParent", inherited)}
    End Function

    Public Function InheritParentSecurity(request As XElement) As Object
        Dim found = Find(Str(request, "ItemPath"))
        If found.Path = "/" Then Throw New SoapFault("The root folder has no parent to inherit from.")
        found.Policies = Nothing
        Return Nothing
    End Function

    Public Function GetPermissions(request As XElement) As Object
        Return Permissions(EffectivePolicies(Find(Str(request, "ItemPath")), False))
    End Function

    Private Function CurrentSystemPolicies() As List(Of XElement)
        Return If(SystemPolicies, New List(Of XElement) From {PolicyFor(ProcessUser, "System Administrator")})
    End Function

    Public Function SetSystemPolicies(request As XElement) As Object
        SystemPolicies = GivenPolicies(request)
        Return Nothing
    End Function

    Public Function GetSystemPolicies(request As XElement) As Object
        Return E("Policies", CurrentSystemPolicies().Select(Function(p) Renamed(p, "Policy")))
    End Function

    Public Function GetSystemPermissions(request As XElement) As Object
        Return Permissions(CurrentSystemPolicies())
    End Function

    ' The policies in force on a model item: its own, the nearest parent model item's, or the model's own.
    Private Function ModelItemPolicies(request As XElement, ByRef inherited As Boolean) As List(Of XElement)
        Dim model = FindOfType(Str(request, "Model"), "Model")
        Dim node = FindModelItem(model, Str(request, "ModelItemID"))
        inherited = False
        While node IsNot Nothing
            Dim own As List(Of XElement) = Nothing
            If model.ModelItemPolicies.TryGetValue(CStr(node.Attribute("ID")), own) Then Return own
            inherited = True
            node = node.Ancestors().FirstOrDefault(AddressOf IsModelItem)
        End While
        inherited = True
        Return EffectivePolicies(model, False)
    End Function

    Public Function SetModelItemPolicies(request As XElement) As Object
        Dim model = FindOfType(Str(request, "Model"), "Model")
        model.ModelItemPolicies(ModelItemKey(model, request)) = GivenPolicies(request)
        Return Nothing
    End Function

    Public Function GetModelItemPolicies(request As XElement) As Object
        Dim inherited As Boolean
        Dim policies = ModelItemPolicies(request, inherited)
        Return {E("Policies", policies.Select(Function(p) Renamed(p, "Policy"))), E("InheritParent", inherited)}
    End Function

    Public Function InheritModelItemParentSecurity(request As XElement) As Object
        Dim model = FindOfType(Str(request, "Model"), "Model")
        model.ModelItemPolicies.Remove(ModelItemKey(model, request))
        Return Nothing
    End Function

    Public Function RemoveAllModelItemPolicies(request As XElement) As Object
        FindOfType(Str(request, "Model"), "Model").ModelItemPolicies.Clear()
        Return Nothing
    End Function

    Public Function GetModelItemPermissions(request As XElement) As Object
        Return Permissions(ModelItemPolicies(request, False))
    End Function
End Class
