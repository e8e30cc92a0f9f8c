''' <summary>
''' Tests security scopes, tasks, roles, item and system policies and the permissions they grant.
''' Policies are built with Grant, and several asserts rely on items inheriting the root's policies,
''' where the current Windows user holds the initial access.
''' </summary>
Public Class SecurityTests
    Inherits StandInTest

    ''' <summary>
    ''' Builds one policy giving a user or group the named roles, each role identified by name only.
    ''' </summary>
    Private Shared Function Grant(user As String, ParamArray roles() As String) As Policy
        Return New Policy With {.GroupUserName = user, .Roles = roles.Select(Function(r) New Role With {.Name = r}).ToArray()}
    End Function

    <Fact>
    Public Sub KeepsRolesAndTasks()
        Dim scopes As String() = Nothing, tasks As RSBulkMove.rs.Task() = Nothing, roles As Role() = Nothing
        Client.ListSecurityScopes(Nothing, scopes)
        Assert.Equal({"System", "Catalog", "Model"}, scopes)
        Client.ListTasks(Nothing, "Catalog", tasks)
        Dim viewReports = tasks.Single(Function(t) t.Name = "View reports")
        Dim viewFolders = tasks.Single(Function(t) t.Name = "View folders")
        Client.ListTasks(Nothing, "System", tasks)
        ' Catalog tasks must not appear under the System scope, compared by task ID.
        Assert.DoesNotContain(tasks, Function(t) t.TaskID = viewReports.TaskID)

        Client.CreateRole(Nothing, "Reader", "reads", {viewReports.TaskID})
        ' Replaces the task list; the read-back returns the task IDs in the order given.
        Client.SetRoleProperties(Nothing, "Reader", "reads more", {viewReports.TaskID, viewFolders.TaskID})
        Dim ids As String() = Nothing, description As String = Nothing
        Client.GetRoleProperties(Nothing, "Reader", Nothing, ids, description)
        Assert.Equal("reads more", description)
        Assert.Equal({viewReports.TaskID, viewFolders.TaskID}, ids)
        Client.ListRoles(Nothing, "Catalog", Nothing, roles)
        Assert.Contains(roles, Function(r) r.Name = "Reader")
        Client.ListRoles(Nothing, "System", Nothing, roles)
        Assert.DoesNotContain(roles, Function(r) r.Name = "Reader")
        ' The root now grants the current user only Reader, so once Reader is deleted no
        ' permission remains there.
        Client.SetPolicies(Nothing, "/", {Grant(Environment.UserName, "Reader")})
        Client.DeleteRole(Nothing, "Reader")
        Assert.Contains("cannot be found", Fault(Sub() Client.GetRoleProperties(Nothing, "Reader", Nothing, ids, description)))
        Dim permissions As String() = Nothing
        Client.GetPermissions(Nothing, "/", permissions)
        Assert.Empty(permissions)
    End Sub

    <Fact>
    Public Sub KeepsPoliciesAndGrantsPermissions()
        Folder("Sales")
        Publish("Report", "Orders", "/Sales")
        Dim permissions As String() = Nothing, policies As Policy() = Nothing, inherited As Boolean
        Client.GetPolicies(Nothing, "/", policies, inherited)
        Assert.False(inherited)
        Client.GetPermissions(Nothing, "/Sales/Orders", permissions)
        Assert.Contains("Manage reports", permissions)

        Client.SetPolicies(Nothing, "/Sales", {Grant(Environment.UserName, "Browser"), Grant("bob", "Content Manager")})
        Client.GetPolicies(Nothing, "/Sales/Orders", policies, inherited)
        ' /Sales/Orders has no policies of its own and reports those set on /Sales as inherited.
        Assert.True(inherited)
        Assert.Equal({"Browser", "Content Manager"}, policies.Select(Function(p) p.Roles.Single().Name))
        Client.GetPermissions(Nothing, "/Sales/Orders", permissions)
        Assert.Contains("View reports", permissions)
        ' Browser now replaces the earlier access, so View reports is granted but Manage reports
        ' is gone.
        Assert.DoesNotContain("Manage reports", permissions)

        Client.SetSystemPolicies(Nothing, {Grant(Environment.UserName, "System User")})
        Client.GetSystemPolicies(Nothing, policies)
        Assert.Equal("System User", policies.Single().Roles.Single().Name)
        Client.GetSystemPermissions(Nothing, permissions)
        ' System User is expected to grant exactly these two system permissions, in this order.
        Assert.Equal({"View report server properties", "View shared schedules"}, permissions)
    End Sub

    <Fact>
    Public Sub FaultsForUnknownTasksAndRolesAndInheritsAfterInheritParentSecurity()
        Assert.Contains("not known", Fault(Sub() Client.CreateRole(Nothing, "Odd", "x", {"no-such-task"})))
        Assert.Contains("already exists", Fault(Sub() Client.CreateRole(Nothing, "Browser", "x", Nothing)))
        Folder("Sales")
        Assert.Contains("cannot be found", Fault(Sub() Client.SetPolicies(Nothing, "/Sales", {Grant("ann", "Ghost")})))

        Client.SetPolicies(Nothing, "/Sales", {Grant("ann", "Browser")})
        Dim policies As Policy() = Nothing, inherited As Boolean
        Client.GetPolicies(Nothing, "/Sales", policies, inherited)
        Assert.False(inherited)
        ' Drops the folder's own policy, so /Sales again inherits the root's single policy for the
        ' current user.
        Client.InheritParentSecurity(Nothing, "/Sales")
        Client.GetPolicies(Nothing, "/Sales", policies, inherited)
        Assert.True(inherited)
        Assert.Equal(Environment.UserName, policies.Single().GroupUserName)
    End Sub
End Class
