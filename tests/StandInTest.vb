' Each test gets its own stand-in report server on a free loopback port and a client built
' with the binding-and-address constructor, as a caller would build it.
Public MustInherit Class StandInTest
    Implements IDisposable

    ''' <summary>
    ''' Started in the constructor and stopped in Dispose, so each test instance owns its own
    ''' server.
    ''' </summary>
    Protected ReadOnly Server As StandIn.ReportServer
    Protected ReadOnly Client As ReportingService2010SoapClient

    Protected Sub New()
        ' Port 0 lets the system pick a free loopback port, which is read back and released for
        ' the server to listen on.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Dim url = "http://127.0.0.1:" & port & "/ReportServer/ReportService2010.asmx"
        Server = New StandIn.ReportServer(url)
        Server.Start()
        ' 16777216 bytes is 16 MiB, well above the binding's default limit, so large replies are
        ' accepted.
        Client = New ReportingService2010SoapClient(New ServiceModel.BasicHttpBinding() With {.MaxReceivedMessageSize = 16777216}, New ServiceModel.EndpointAddress(url))
    End Sub

    ''' <summary>
    ''' Publishes without overwrite and returns the created item from the out argument.
    ''' </summary>
    Protected Function Publish(type As String, name As String, parent As String, Optional content As String = "<Report/>") As CatalogItem
        Dim info As CatalogItem = Nothing, warnings As Warning() = Nothing
        Client.CreateCatalogItem(Nothing, type, name, parent, False, Text.Encoding.UTF8.GetBytes(content), Nothing, info, warnings)
        Return info
    End Function

    Protected Function Folder(name As String, Optional parent As String = "/") As CatalogItem
        Dim info As CatalogItem = Nothing
        Client.CreateFolder(Nothing, name, parent, Nothing, info)
        Return info
    End Function

    Protected Function Children(path As String, Optional recursive As Boolean = False) As String()
        Dim items As CatalogItem() = Nothing
        Client.ListChildren(Nothing, path, recursive, items)
        Return items.Select(Function(i) i.Path).ToArray()
    End Function

    ''' <summary>
    ''' Assert.Throws requires exactly FaultException, not a subclass, and the message is returned
    ''' for substring checks.
    ''' </summary>
    Protected Shared Function Fault(action As Action) As String
        Return Assert.Throws(Of ServiceModel.FaultException)(action).Message
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Abort drops the channel without a graceful close before the server is stopped.
        Client.Abort()
        Server.Stop()
    End Sub
End Class
