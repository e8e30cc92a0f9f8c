' Exposes the Reporting Service 2010 SOAP operations for data sources, roles, tasks, item
' policies, data source prompts and model generation through a WCF ClientBase(Of
' ReportingService2010Soap) client. Each operation has an interface-implementing method that takes
' a request message and hands it straight to the base class Channel. Each synchronous operation,
' and most asynchronous ones, also has an argument-style overload. That overload builds the
' request object and calls the request-taking method through the interface. The synchronous
' argument overloads then unpack the reply: the ServerInfoHeader becomes the return value and any
' other reply fields go into ByRef parameters, while the async argument overloads return the task
' of the whole response.
Option Strict On
Option Explicit On


Partial Public Class ReportingService2010SoapClient
    Inherits System.ServiceModel.ClientBase(Of RSBulkMove.rs.ReportingService2010Soap)
    Implements RSBulkMove.rs.ReportingService2010Soap
    
    ''' <summary>
    ''' Interface implementation for EnableDataSource: the request message goes unchanged to the
    ''' channel held by ClientBase, and the full response object comes back. EditorBrowsable
    ''' Advanced keeps this form out of default IntelliSense lists, so the argument-style overload
    ''' is the one editors show.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function EnableDataSource(ByVal request As RSBulkMove.rs.EnableDataSourceRequest) As RSBulkMove.rs.EnableDataSourceResponse Implements RSBulkMove.rs.ReportingService2010Soap.EnableDataSource
        ' Any fault or communication error raised by the channel propagates to the caller, since
        ' nothing in this class catches it.
        Return MyBase.Channel.EnableDataSource(request)
    End Function
    
    ''' <summary>
    ''' Wraps the header and the DataSource path into an EnableDataSourceRequest and sends it
    ''' synchronously, blocking until the reply arrives.
    ''' </summary>
    Public Overloads Function EnableDataSource(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSource As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.EnableDataSourceRequest = New RSBulkMove.rs.EnableDataSourceRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSource = DataSource
        ' Casting Me to the service interface dispatches to the request-taking EnableDataSource
        ' above. Every synchronous argument-style overload in this class funnels through that one
        ' kind of channel call.
        Dim retVal As RSBulkMove.rs.EnableDataSourceResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).EnableDataSource(inValue)
        ' Only the reply's ServerInfoHeader is handed back to the caller.
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Asynchronous interface implementation: returns the channel's task as is, without awaiting
    ''' it, so faults reported through the task surface when the caller awaits it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function EnableDataSourceAsync(ByVal request As RSBulkMove.rs.EnableDataSourceRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.EnableDataSourceResponse) Implements RSBulkMove.rs.ReportingService2010Soap.EnableDataSourceAsync
        Return MyBase.Channel.EnableDataSourceAsync(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart of the argument-style EnableDataSource. Unlike the synchronous form, it
    ''' returns the task of the whole response, so the caller reads ServerInfoHeader from the
    ''' awaited result.
    ''' </summary>
    Public Overloads Function EnableDataSourceAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSource As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.EnableDataSourceResponse)
        Dim inValue As RSBulkMove.rs.EnableDataSourceRequest = New RSBulkMove.rs.EnableDataSourceRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSource = DataSource
        ' Going through the interface reaches EnableDataSourceAsync(request) above, which forwards
        ' to the channel.
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).EnableDataSourceAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-message form of DisableDataSource, implementing the interface member and forwarding
    ''' straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function DisableDataSource(ByVal request As RSBulkMove.rs.DisableDataSourceRequest) As RSBulkMove.rs.DisableDataSourceResponse Implements RSBulkMove.rs.ReportingService2010Soap.DisableDataSource
        Return MyBase.Channel.DisableDataSource(request)
    End Function
    
    ''' <summary>
    ''' Sends a DisableDataSourceRequest built from the header and the DataSource path and waits for
    ''' the reply; the reply's ServerInfoHeader is the return value.
    ''' </summary>
    Public Overloads Function DisableDataSource(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSource As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.DisableDataSourceRequest = New RSBulkMove.rs.DisableDataSourceRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSource = DataSource
        Dim retVal As RSBulkMove.rs.DisableDataSourceResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).DisableDataSource(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async interface member for DisableDataSource; it hands the request to the channel's async
    ''' call and returns that task directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function DisableDataSourceAsync(ByVal request As RSBulkMove.rs.DisableDataSourceRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DisableDataSourceResponse) Implements RSBulkMove.rs.ReportingService2010Soap.DisableDataSourceAsync
        Return MyBase.Channel.DisableDataSourceAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous overload but returns the pending task of
    ''' DisableDataSourceResponse instead of unpacking it.
    ''' </summary>
    Public Overloads Function DisableDataSourceAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSource As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DisableDataSourceResponse)
        Dim inValue As RSBulkMove.rs.DisableDataSourceRequest = New RSBulkMove.rs.DisableDataSourceRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSource = DataSource
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).DisableDataSourceAsync(inValue)
    End Function
    
    ''' <summary>
    ''' SetDataSourceContents interface member: the Definition carried inside the request reaches
    ''' the channel exactly as the caller filled it in.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function SetDataSourceContents(ByVal request As RSBulkMove.rs.SetDataSourceContentsRequest) As RSBulkMove.rs.SetDataSourceContentsResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetDataSourceContents
        Return MyBase.Channel.SetDataSourceContents(request)
    End Function
    
    ''' <summary>
    ''' Packs the data source path and its DataSourceDefinition into one request. No argument is
    ''' checked here, so a Nothing Definition is placed in the request as Nothing.
    ''' </summary>
    Public Overloads Function SetDataSourceContents(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSource As String, ByVal Definition As RSBulkMove.rs.DataSourceDefinition) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetDataSourceContentsRequest = New RSBulkMove.rs.SetDataSourceContentsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSource = DataSource
        inValue.Definition = Definition
        Dim retVal As RSBulkMove.rs.SetDataSourceContentsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetDataSourceContents(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async interface member for SetDataSourceContents, returning the channel task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function SetDataSourceContentsAsync(ByVal request As RSBulkMove.rs.SetDataSourceContentsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetDataSourceContentsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetDataSourceContentsAsync
        Return MyBase.Channel.SetDataSourceContentsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async argument-style SetDataSourceContents: it sets the same three request fields as the
    ''' synchronous form, and the result stays inside the task's response.
    ''' </summary>
    Public Overloads Function SetDataSourceContentsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSource As String, ByVal Definition As RSBulkMove.rs.DataSourceDefinition) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetDataSourceContentsResponse)
        Dim inValue As RSBulkMove.rs.SetDataSourceContentsRequest = New RSBulkMove.rs.SetDataSourceContentsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSource = DataSource
        inValue.Definition = Definition
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetDataSourceContentsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' GetDataSourceContents interface member; the response object carries both the Definition and
    ''' the ServerInfoHeader.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function GetDataSourceContents(ByVal request As RSBulkMove.rs.GetDataSourceContentsRequest) As RSBulkMove.rs.GetDataSourceContentsResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetDataSourceContents
        Return MyBase.Channel.GetDataSourceContents(request)
    End Function
    
    ''' <summary>
    ''' Reads a data source definition. Definition is an out parameter (OutAttribute makes it appear
    ''' as out to C# callers), so any value passed in is not sent and is overwritten from the reply.
    ''' </summary>
    Public Overloads Function GetDataSourceContents(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSource As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Definition As RSBulkMove.rs.DataSourceDefinition) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetDataSourceContentsRequest = New RSBulkMove.rs.GetDataSourceContentsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSource = DataSource
        ' If this call throws, the assignment below is never reached, so the caller's Definition
        ' variable keeps whatever it held before the call.
        Dim retVal As RSBulkMove.rs.GetDataSourceContentsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetDataSourceContents(inValue)
        ' Out values are copied from the reply only after the channel call has returned; the
        ' ServerInfoHeader goes back as the function result.
        Definition = retVal.Definition
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async interface member for GetDataSourceContents; it returns the channel's task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function GetDataSourceContentsAsync(ByVal request As RSBulkMove.rs.GetDataSourceContentsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetDataSourceContentsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetDataSourceContentsAsync
        Return MyBase.Channel.GetDataSourceContentsAsync(request)
    End Function
    
    ''' <summary>
    ''' This overload has no Definition parameter because the value only exists once the task
    ''' completes. The caller reads it from the awaited GetDataSourceContentsResponse.
    ''' </summary>
    Public Overloads Function GetDataSourceContentsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSource As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetDataSourceContentsResponse)
        Dim inValue As RSBulkMove.rs.GetDataSourceContentsRequest = New RSBulkMove.rs.GetDataSourceContentsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSource = DataSource
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetDataSourceContentsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' ListDatabaseCredentialRetrievalOptions interface member; the request it forwards carries
    ''' nothing but the TrustedUserHeader.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function ListDatabaseCredentialRetrievalOptions(ByVal request As RSBulkMove.rs.ListDatabaseCredentialRetrievalOptionsRequest) As RSBulkMove.rs.ListDatabaseCredentialRetrievalOptionsResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListDatabaseCredentialRetrievalOptions
        Return MyBase.Channel.ListDatabaseCredentialRetrievalOptions(request)
    End Function
    
    ''' <summary>
    ''' Fetches the credential retrieval options as a String array through the ByRef result
    ''' parameter and returns the ServerInfoHeader.
    ''' </summary>
    Public Overloads Function ListDatabaseCredentialRetrievalOptions(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, <System.Runtime.InteropServices.OutAttribute()> ByRef ListDatabaseCredentialRetrievalOptionsResult() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListDatabaseCredentialRetrievalOptionsRequest = New RSBulkMove.rs.ListDatabaseCredentialRetrievalOptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.ListDatabaseCredentialRetrievalOptionsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListDatabaseCredentialRetrievalOptions(inValue)
        ' The caller's array variable is replaced rather than filled element by element, so an
        ' array the caller allocated beforehand is discarded.
        ListDatabaseCredentialRetrievalOptionsResult = retVal.ListDatabaseCredentialRetrievalOptionsResult
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Implements the interface's ListDatabaseCredentialRetrievalOptionsAsync under a different
    ''' class-level name. On this class, ListDatabaseCredentialRetrievalOptionsAsync names only the
    ''' header-taking overload below. Code holding the interface type still calls this member by the
    ''' interface name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2010Soap_ListDatabaseCredentialRetrievalOptionsAsync(ByVal request As RSBulkMove.rs.ListDatabaseCredentialRetrievalOptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListDatabaseCredentialRetrievalOptionsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListDatabaseCredentialRetrievalOptionsAsync
        Return MyBase.Channel.ListDatabaseCredentialRetrievalOptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Header-only async overload. The cast to the interface is what reaches the request-taking
    ''' implementation, because on the class that implementation carries the longer rs_ name.
    ''' </summary>
    Public Overloads Function ListDatabaseCredentialRetrievalOptionsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListDatabaseCredentialRetrievalOptionsResponse)
        Dim inValue As RSBulkMove.rs.ListDatabaseCredentialRetrievalOptionsRequest = New RSBulkMove.rs.ListDatabaseCredentialRetrievalOptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListDatabaseCredentialRetrievalOptionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' SetItemDataSources interface member forwarding the request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function SetItemDataSources(ByVal request As RSBulkMove.rs.SetItemDataSourcesRequest) As RSBulkMove.rs.SetItemDataSourcesResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetItemDataSources
        Return MyBase.Channel.SetItemDataSources(request)
    End Function
    
    ''' <summary>
    ''' Sends the item path together with the DataSource array to attach. The array goes into the
    ''' request as given, with no check here for Nothing or duplicate entries.
    ''' </summary>
    Public Overloads Function SetItemDataSources(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal DataSources() As RSBulkMove.rs.DataSource) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetItemDataSourcesRequest = New RSBulkMove.rs.SetItemDataSourcesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.DataSources = DataSources
        Dim retVal As RSBulkMove.rs.SetItemDataSourcesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetItemDataSources(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async SetItemDataSources interface member; the task comes straight from the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function SetItemDataSourcesAsync(ByVal request As RSBulkMove.rs.SetItemDataSourcesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemDataSourcesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetItemDataSourcesAsync
        Return MyBase.Channel.SetItemDataSourcesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form of the argument-style SetItemDataSources; the SetItemDataSourcesResponse stays
    ''' inside the returned task.
    ''' </summary>
    Public Overloads Function SetItemDataSourcesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal DataSources() As RSBulkMove.rs.DataSource) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemDataSourcesResponse)
        Dim inValue As RSBulkMove.rs.SetItemDataSourcesRequest = New RSBulkMove.rs.SetItemDataSourcesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.DataSources = DataSources
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetItemDataSourcesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' GetItemDataSources interface member; the reply carries the item's DataSource array and the
    ''' ServerInfoHeader.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function GetItemDataSources(ByVal request As RSBulkMove.rs.GetItemDataSourcesRequest) As RSBulkMove.rs.GetItemDataSourcesResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetItemDataSources
        Return MyBase.Channel.GetItemDataSources(request)
    End Function
    
    ''' <summary>
    ''' Looks up the data sources of the item at ItemPath, hands them back through the ByRef
    ''' DataSources array and returns the ServerInfoHeader.
    ''' </summary>
    Public Overloads Function GetItemDataSources(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, <System.Runtime.InteropServices.OutAttribute()> ByRef DataSources() As RSBulkMove.rs.DataSource) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetItemDataSourcesRequest = New RSBulkMove.rs.GetItemDataSourcesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.GetItemDataSourcesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemDataSources(inValue)
        DataSources = retVal.DataSources
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async GetItemDataSources interface member, returning the channel's task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function GetItemDataSourcesAsync(ByVal request As RSBulkMove.rs.GetItemDataSourcesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemDataSourcesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetItemDataSourcesAsync
        Return MyBase.Channel.GetItemDataSourcesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload taking just the header and ItemPath; the DataSources array is read from the
    ''' awaited response.
    ''' </summary>
    Public Overloads Function GetItemDataSourcesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemDataSourcesResponse)
        Dim inValue As RSBulkMove.rs.GetItemDataSourcesRequest = New RSBulkMove.rs.GetItemDataSourcesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemDataSourcesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' TestConnectForDataSourceDefinition interface member; the credentials travel inside the
    ''' request object the caller built.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function TestConnectForDataSourceDefinition(ByVal request As RSBulkMove.rs.TestConnectForDataSourceDefinitionRequest) As RSBulkMove.rs.TestConnectForDataSourceDefinitionResponse Implements RSBulkMove.rs.ReportingService2010Soap.TestConnectForDataSourceDefinition
        Return MyBase.Channel.TestConnectForDataSourceDefinition(request)
    End Function
    
    ''' <summary>
    ''' Tests a connection for a DataSourceDefinition with the given user name and password. The
    ''' outcome comes back in two out parameters, a Boolean result and the ConnectError text, while
    ''' the return value is still the ServerInfoHeader.
    ''' </summary>
    Public Overloads Function TestConnectForDataSourceDefinition(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSourceDefinition As RSBulkMove.rs.DataSourceDefinition, ByVal UserName As String, ByVal Password As String, <System.Runtime.InteropServices.OutAttribute()> ByRef TestConnectForDataSourceDefinitionResult As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef ConnectError As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.TestConnectForDataSourceDefinitionRequest = New RSBulkMove.rs.TestConnectForDataSourceDefinitionRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSourceDefinition = DataSourceDefinition
        inValue.UserName = UserName
        ' UserName and Password are placed in the request as plain String fields, unchanged.
        inValue.Password = Password
        Dim retVal As RSBulkMove.rs.TestConnectForDataSourceDefinitionResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).TestConnectForDataSourceDefinition(inValue)
        ' Both out values are written in this order after the reply returns. If the channel call
        ' throws, neither out parameter is written.
        TestConnectForDataSourceDefinitionResult = retVal.TestConnectForDataSourceDefinitionResult
        ConnectError = retVal.ConnectError
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The async definition test is exposed only in request form, so callers build a
    ''' TestConnectForDataSourceDefinitionRequest themselves and read the Boolean and ConnectError
    ''' from the awaited response. Unlike most interface members here, it has no EditorBrowsable
    ''' attribute, so it stays visible in IntelliSense.
    ''' </summary>
    Public Function TestConnectForDataSourceDefinitionAsync(ByVal request As RSBulkMove.rs.TestConnectForDataSourceDefinitionRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.TestConnectForDataSourceDefinitionResponse) Implements RSBulkMove.rs.ReportingService2010Soap.TestConnectForDataSourceDefinitionAsync
        Return MyBase.Channel.TestConnectForDataSourceDefinitionAsync(request)
    End Function
    
    ''' <summary>
    ''' TestConnectForItemDataSource interface member, forwarding the request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function TestConnectForItemDataSource(ByVal request As RSBulkMove.rs.TestConnectForItemDataSourceRequest) As RSBulkMove.rs.TestConnectForItemDataSourceResponse Implements RSBulkMove.rs.ReportingService2010Soap.TestConnectForItemDataSource
        Return MyBase.Channel.TestConnectForItemDataSource(request)
    End Function
    
    ''' <summary>
    ''' Tests the connection of one named data source on the item at ItemPath, using the given
    ''' credentials. As with the definition test, the Boolean outcome and ConnectError come back
    ''' through ByRef parameters and the ServerInfoHeader is returned.
    ''' </summary>
    Public Overloads Function TestConnectForItemDataSource(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal DataSourceName As String, ByVal UserName As String, ByVal Password As String, <System.Runtime.InteropServices.OutAttribute()> ByRef TestConnectForItemDataSourceResult As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef ConnectError As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.TestConnectForItemDataSourceRequest = New RSBulkMove.rs.TestConnectForItemDataSourceRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.DataSourceName = DataSourceName
        inValue.UserName = UserName
        inValue.Password = Password
        Dim retVal As RSBulkMove.rs.TestConnectForItemDataSourceResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).TestConnectForItemDataSource(inValue)
        TestConnectForItemDataSourceResult = retVal.TestConnectForItemDataSourceResult
        ConnectError = retVal.ConnectError
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The async item data source test takes only a prebuilt request; its response holds
    ''' TestConnectForItemDataSourceResult and ConnectError.
    ''' </summary>
    Public Function TestConnectForItemDataSourceAsync(ByVal request As RSBulkMove.rs.TestConnectForItemDataSourceRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.TestConnectForItemDataSourceResponse) Implements RSBulkMove.rs.ReportingService2010Soap.TestConnectForItemDataSourceAsync
        Return MyBase.Channel.TestConnectForItemDataSourceAsync(request)
    End Function
    
    ''' <summary>
    ''' CreateRole interface member; the request is forwarded to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CreateRole(ByVal request As RSBulkMove.rs.CreateRoleRequest) As RSBulkMove.rs.CreateRoleResponse Implements RSBulkMove.rs.ReportingService2010Soap.CreateRole
        Return MyBase.Channel.CreateRole(request)
    End Function
    
    ''' <summary>
    ''' Creates a role from a name, a description and the TaskIDs array. No role object is returned,
    ''' only the ServerInfoHeader.
    ''' </summary>
    Public Overloads Function CreateRole(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Name As String, ByVal Description As String, ByVal TaskIDs() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.CreateRoleRequest = New RSBulkMove.rs.CreateRoleRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Name = Name
        inValue.Description = Description
        inValue.TaskIDs = TaskIDs
        Dim retVal As RSBulkMove.rs.CreateRoleResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateRole(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async CreateRole interface member, returning the channel task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function CreateRoleAsync(ByVal request As RSBulkMove.rs.CreateRoleRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateRoleResponse) Implements RSBulkMove.rs.ReportingService2010Soap.CreateRoleAsync
        Return MyBase.Channel.CreateRoleAsync(request)
    End Function
    
    ''' <summary>
    ''' Async CreateRole argument-style overload; its request fields match the synchronous form.
    ''' </summary>
    Public Overloads Function CreateRoleAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Name As String, ByVal Description As String, ByVal TaskIDs() As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateRoleResponse)
        Dim inValue As RSBulkMove.rs.CreateRoleRequest = New RSBulkMove.rs.CreateRoleRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Name = Name
        inValue.Description = Description
        inValue.TaskIDs = TaskIDs
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateRoleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' SetRoleProperties interface member forwarding to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function SetRoleProperties(ByVal request As RSBulkMove.rs.SetRolePropertiesRequest) As RSBulkMove.rs.SetRolePropertiesResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetRoleProperties
        Return MyBase.Channel.SetRoleProperties(request)
    End Function
    
    ''' <summary>
    ''' Takes exactly the same parameters as CreateRole (header, Name, Description, TaskIDs) but
    ''' builds a SetRolePropertiesRequest and calls a different operation. Swapping the two
    ''' overloads would still compile because their signatures match.
    ''' </summary>
    Public Overloads Function SetRoleProperties(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Name As String, ByVal Description As String, ByVal TaskIDs() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetRolePropertiesRequest = New RSBulkMove.rs.SetRolePropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Name = Name
        inValue.Description = Description
        inValue.TaskIDs = TaskIDs
        Dim retVal As RSBulkMove.rs.SetRolePropertiesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetRoleProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async SetRoleProperties interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function SetRolePropertiesAsync(ByVal request As RSBulkMove.rs.SetRolePropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetRolePropertiesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetRolePropertiesAsync
        Return MyBase.Channel.SetRolePropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async SetRoleProperties argument-style overload; the whole SetRolePropertiesResponse is
    ''' returned in the task.
    ''' </summary>
    Public Overloads Function SetRolePropertiesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Name As String, ByVal Description As String, ByVal TaskIDs() As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetRolePropertiesResponse)
        Dim inValue As RSBulkMove.rs.SetRolePropertiesRequest = New RSBulkMove.rs.SetRolePropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Name = Name
        inValue.Description = Description
        inValue.TaskIDs = TaskIDs
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetRolePropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' GetRoleProperties interface member; the response carries TaskIDs, Description and the
    ''' ServerInfoHeader.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function GetRoleProperties(ByVal request As RSBulkMove.rs.GetRolePropertiesRequest) As RSBulkMove.rs.GetRolePropertiesResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetRoleProperties
        Return MyBase.Channel.GetRoleProperties(request)
    End Function
    
    ''' <summary>
    ''' Reads a role by Name and SiteUrl and returns its TaskIDs array and Description through ByRef
    ''' parameters. Both are overwritten from the reply, so values passed in are not sent.
    ''' </summary>
    Public Overloads Function GetRoleProperties(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Name As String, ByVal SiteUrl As String, <System.Runtime.InteropServices.OutAttribute()> ByRef TaskIDs() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Description As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetRolePropertiesRequest = New RSBulkMove.rs.GetRolePropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Name = Name
        inValue.SiteUrl = SiteUrl
        Dim retVal As RSBulkMove.rs.GetRolePropertiesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetRoleProperties(inValue)
        TaskIDs = retVal.TaskIDs
        Description = retVal.Description
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async GetRoleProperties exists only in request form and has no EditorBrowsable attribute.
    ''' Callers set Name and SiteUrl on the request and read TaskIDs and Description from the
    ''' response.
    ''' </summary>
    Public Function GetRolePropertiesAsync(ByVal request As RSBulkMove.rs.GetRolePropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetRolePropertiesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetRolePropertiesAsync
        Return MyBase.Channel.GetRolePropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' DeleteRole interface member, forwarding the request unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function DeleteRole(ByVal request As RSBulkMove.rs.DeleteRoleRequest) As RSBulkMove.rs.DeleteRoleResponse Implements RSBulkMove.rs.ReportingService2010Soap.DeleteRole
        Return MyBase.Channel.DeleteRole(request)
    End Function
    
    ''' <summary>
    ''' Deletes the role given by Name; the request carries only the header and that name.
    ''' </summary>
    Public Overloads Function DeleteRole(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Name As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.DeleteRoleRequest = New RSBulkMove.rs.DeleteRoleRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Name = Name
        Dim retVal As RSBulkMove.rs.DeleteRoleResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).DeleteRole(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async DeleteRole interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function DeleteRoleAsync(ByVal request As RSBulkMove.rs.DeleteRoleRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteRoleResponse) Implements RSBulkMove.rs.ReportingService2010Soap.DeleteRoleAsync
        Return MyBase.Channel.DeleteRoleAsync(request)
    End Function
    
    ''' <summary>
    ''' Async DeleteRole argument-style overload, returning the response task.
    ''' </summary>
    Public Overloads Function DeleteRoleAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Name As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteRoleResponse)
        Dim inValue As RSBulkMove.rs.DeleteRoleRequest = New RSBulkMove.rs.DeleteRoleRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Name = Name
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).DeleteRoleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' ListRoles interface member; the reply carries the Role array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function ListRoles(ByVal request As RSBulkMove.rs.ListRolesRequest) As RSBulkMove.rs.ListRolesResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListRoles
        Return MyBase.Channel.ListRoles(request)
    End Function
    
    ''' <summary>
    ''' Lists roles for the SecurityScope string and SiteUrl, both passed through unchanged, and
    ''' writes the returned Role array to the ByRef Roles parameter.
    ''' </summary>
    Public Overloads Function ListRoles(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal SecurityScope As String, ByVal SiteUrl As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Roles() As RSBulkMove.rs.Role) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListRolesRequest = New RSBulkMove.rs.ListRolesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.SecurityScope = SecurityScope
        inValue.SiteUrl = SiteUrl
        Dim retVal As RSBulkMove.rs.ListRolesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListRoles(inValue)
        Roles = retVal.Roles
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async ListRoles interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function ListRolesAsync(ByVal request As RSBulkMove.rs.ListRolesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListRolesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListRolesAsync
        Return MyBase.Channel.ListRolesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async ListRoles argument-style overload; the Role array is read from the awaited
    ''' ListRolesResponse.
    ''' </summary>
    Public Overloads Function ListRolesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal SecurityScope As String, ByVal SiteUrl As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListRolesResponse)
        Dim inValue As RSBulkMove.rs.ListRolesRequest = New RSBulkMove.rs.ListRolesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.SecurityScope = SecurityScope
        inValue.SiteUrl = SiteUrl
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListRolesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' ListTasks interface member; the reply carries an array of rs.Task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function ListTasks(ByVal request As RSBulkMove.rs.ListTasksRequest) As RSBulkMove.rs.ListTasksResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListTasks
        Return MyBase.Channel.ListTasks(request)
    End Function
    
    ''' <summary>
    ''' Lists tasks for a SecurityScope, and the Task array from the reply replaces the caller's
    ''' Tasks variable. RSBulkMove.rs.Task shares its simple name with System.Threading.Tasks.Task,
    ''' and the fully qualified names throughout this class keep the two apart.
    ''' </summary>
    Public Overloads Function ListTasks(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal SecurityScope As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Tasks() As RSBulkMove.rs.Task) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListTasksRequest = New RSBulkMove.rs.ListTasksRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.SecurityScope = SecurityScope
        Dim retVal As RSBulkMove.rs.ListTasksResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListTasks(inValue)
        Tasks = retVal.Tasks
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async ListTasks interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function ListTasksAsync(ByVal request As RSBulkMove.rs.ListTasksRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListTasksResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListTasksAsync
        Return MyBase.Channel.ListTasksAsync(request)
    End Function
    
    ''' <summary>
    ''' Async ListTasks argument-style overload. The task's result is a ListTasksResponse whose
    ''' Tasks field holds the rs.Task array.
    ''' </summary>
    Public Overloads Function ListTasksAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal SecurityScope As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListTasksResponse)
        Dim inValue As RSBulkMove.rs.ListTasksRequest = New RSBulkMove.rs.ListTasksRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.SecurityScope = SecurityScope
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListTasksAsync(inValue)
    End Function
    
    ''' <summary>
    ''' SetPolicies interface member forwarding the request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function SetPolicies(ByVal request As RSBulkMove.rs.SetPoliciesRequest) As RSBulkMove.rs.SetPoliciesResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetPolicies
        Return MyBase.Channel.SetPolicies(request)
    End Function
    
    ''' <summary>
    ''' Sends the Policy array for the item at ItemPath; only the ServerInfoHeader comes back.
    ''' </summary>
    Public Overloads Function SetPolicies(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Policies() As RSBulkMove.rs.Policy) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetPoliciesRequest = New RSBulkMove.rs.SetPoliciesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Policies = Policies
        Dim retVal As RSBulkMove.rs.SetPoliciesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetPolicies(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async SetPolicies interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function SetPoliciesAsync(ByVal request As RSBulkMove.rs.SetPoliciesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetPoliciesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetPoliciesAsync
        Return MyBase.Channel.SetPoliciesAsync(request)
    End Function
    
    ''' <summary>
    ''' Async SetPolicies argument-style overload, with the same request fields as the synchronous
    ''' one.
    ''' </summary>
    Public Overloads Function SetPoliciesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Policies() As RSBulkMove.rs.Policy) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetPoliciesResponse)
        Dim inValue As RSBulkMove.rs.SetPoliciesRequest = New RSBulkMove.rs.SetPoliciesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Policies = Policies
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetPoliciesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' GetPolicies interface member; the reply carries the Policy array and the InheritParent flag.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function GetPolicies(ByVal request As RSBulkMove.rs.GetPoliciesRequest) As RSBulkMove.rs.GetPoliciesResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetPolicies
        Return MyBase.Channel.GetPolicies(request)
    End Function
    
    ''' <summary>
    ''' Reads the policies of the item at ItemPath. Policies and InheritParent are both out
    ''' parameters, filled from the reply once the call returns.
    ''' </summary>
    Public Overloads Function GetPolicies(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Policies() As RSBulkMove.rs.Policy, <System.Runtime.InteropServices.OutAttribute()> ByRef InheritParent As Boolean) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetPoliciesRequest = New RSBulkMove.rs.GetPoliciesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.GetPoliciesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetPolicies(inValue)
        Policies = retVal.Policies
        InheritParent = retVal.InheritParent
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async GetPolicies is request-form only; the Policy array and InheritParent are read from the
    ''' GetPoliciesResponse.
    ''' </summary>
    Public Function GetPoliciesAsync(ByVal request As RSBulkMove.rs.GetPoliciesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetPoliciesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetPoliciesAsync
        Return MyBase.Channel.GetPoliciesAsync(request)
    End Function
    
    ''' <summary>
    ''' GetItemDataSourcePrompts interface member; the reply carries the DataSourcePrompt array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function GetItemDataSourcePrompts(ByVal request As RSBulkMove.rs.GetItemDataSourcePromptsRequest) As RSBulkMove.rs.GetItemDataSourcePromptsResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetItemDataSourcePrompts
        Return MyBase.Channel.GetItemDataSourcePrompts(request)
    End Function
    
    ''' <summary>
    ''' Returns the DataSourcePrompt array for the item at ItemPath through the ByRef
    ''' DataSourcePrompts parameter, overwriting whatever it held.
    ''' </summary>
    Public Overloads Function GetItemDataSourcePrompts(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, <System.Runtime.InteropServices.OutAttribute()> ByRef DataSourcePrompts() As RSBulkMove.rs.DataSourcePrompt) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetItemDataSourcePromptsRequest = New RSBulkMove.rs.GetItemDataSourcePromptsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.GetItemDataSourcePromptsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemDataSourcePrompts(inValue)
        DataSourcePrompts = retVal.DataSourcePrompts
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async GetItemDataSourcePrompts interface member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function GetItemDataSourcePromptsAsync(ByVal request As RSBulkMove.rs.GetItemDataSourcePromptsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemDataSourcePromptsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetItemDataSourcePromptsAsync
        Return MyBase.Channel.GetItemDataSourcePromptsAsync(request)
    End Function
    
    ''' <summary>
    ''' Async argument-style overload; DataSourcePrompts is read from the awaited response.
    ''' </summary>
    Public Overloads Function GetItemDataSourcePromptsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemDataSourcePromptsResponse)
        Dim inValue As RSBulkMove.rs.GetItemDataSourcePromptsRequest = New RSBulkMove.rs.GetItemDataSourcePromptsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemDataSourcePromptsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' GenerateModel interface member; the reply holds the CatalogItem info and a Warning array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Overloads Function GenerateModel(ByVal request As RSBulkMove.rs.GenerateModelRequest) As RSBulkMove.rs.GenerateModelResponse Implements RSBulkMove.rs.ReportingService2010Soap.GenerateModel
        Return MyBase.Channel.GenerateModel(request)
    End Function
    
    ''' <summary>
    ''' Sends the DataSource, Model and Parent strings with a Property array, then unpacks two out
    ''' values from the reply: ItemInfo, the CatalogItem the server reports, and Warnings. Both are
    ''' assigned only after the call returns, so on an exception they keep their prior values.
    ''' </summary>
    Public Overloads Function GenerateModel(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSource As String, ByVal Model As String, ByVal Parent As String, ByVal Properties() As RSBulkMove.rs.Property, <System.Runtime.InteropServices.OutAttribute()> ByRef ItemInfo As RSBulkMove.rs.CatalogItem, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As RSBulkMove.rs.Warning) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GenerateModelRequest = New RSBulkMove.rs.GenerateModelRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSource = DataSource
        inValue.Model = Model
        inValue.Parent = Parent
        inValue.Properties = Properties
        Dim retVal As RSBulkMove.rs.GenerateModelResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GenerateModel(inValue)
        ItemInfo = retVal.ItemInfo
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async GenerateModel takes only a prebuilt GenerateModelRequest, and ItemInfo and Warnings
    ''' are read from the awaited response. Like the other request-only async members, it has no
    ''' EditorBrowsable attribute.
    ''' </summary>
    Public Function GenerateModelAsync(ByVal request As RSBulkMove.rs.GenerateModelRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GenerateModelResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GenerateModelAsync
        Return MyBase.Channel.GenerateModelAsync(request)
    End Function
    
End Class
