''' <summary>
''' Tests server-wide properties, configuration info, log-on identity and report edit sessions
''' against a fresh server per test.
''' </summary>
Public Class ServerTests
    Inherits StandInTest

    <Fact>
    Public Sub KeepsServerSettingsAndTellsAboutItself()
        Dim values As [Property]() = Nothing
        Client.GetSystemProperties(Nothing, {New [Property] With {.Name = "SystemSnapshotLimit"}}, values)
        Assert.Equal("-1", values.Single().Value)
        ' An unrecognised name such as Custom is stored alongside known ones; reading with Nothing
        ' returns every property, including SiteName, which is never set here.
        Client.SetSystemProperties(Nothing, {New [Property] With {.Name = "SystemSnapshotLimit", .Value = "5"}, New [Property] With {.Name = "Custom", .Value = "x"}})
        Client.GetSystemProperties(Nothing, Nothing, values)
        Assert.Contains(values, Function(p) p.Name = "SystemSnapshotLimit" AndAlso p.Value = "5")
        Assert.Contains(values, Function(p) p.Name = "Custom" AndAlso p.Value = "x")
        Assert.Contains(values, Function(p) p.Name = "SiteName")

        Dim info As String = Nothing, ssl As Boolean = True
        Client.GetReportServerConfigInfo(Nothing, True, info)
        Assert.Contains(Server.Url, info)
        Assert.Contains(Environment.MachineName, info)
        Client.IsSSLRequired(Nothing, ssl)
        Assert.False(ssl)
    End Sub

    <Fact>
    Public Sub LogonChangesWhoOwnsWhatIsCreatedNext()
        ' Until Logoff, new items record the logged-on name as creator; afterwards the Windows
        ' user is recorded again.
        Client.LogonUser(Nothing, "ann", "secret", Nothing)
        Assert.Equal("ann", Folder("Hers").CreatedBy)
        Client.Logoff(Nothing)
        Assert.Equal(Environment.UserName, Folder("Mine").CreatedBy)
        ' An empty password makes LogonUser fault.
        Assert.Contains("password", Fault(Sub() Client.LogonUser(Nothing, "ann", "", Nothing)))
    End Sub

    <Fact>
    Public Sub CreatesEditSessionsOutsideTheCatalog()
        Dim id As String = Nothing, warnings As Warning() = Nothing
        Client.CreateReportEditSession(Nothing, "Draft", "/", Text.Encoding.UTF8.GetBytes("<Report/>"), id, warnings)
        Assert.False(String.IsNullOrEmpty(id))
        Assert.Empty(warnings)
        ' An edit session returns an ID but adds nothing to the catalog, while a missing parent
        ' still faults.
        Assert.Empty(Children("/"))
        Assert.Contains("cannot be found", Fault(Sub() Client.CreateReportEditSession(Nothing, "Draft", "/Missing", Nothing, id, warnings)))
    End Sub
End Class
