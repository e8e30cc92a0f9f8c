
' Acts as a WCF client proxy for the Reporting Services 2010 SOAP contract, covering schedule
' control, item parameters, report edit sessions, linked items, execution options, snapshots and
' caching. Most operations appear in up to four forms. Two are request-object methods that
' implement the contract interface and pass the message straight to the ClientBase channel. The
' other two are convenience overloads that take the message fields as arguments, pack them into a
' new request object, and dispatch through the interface. The synchronous convenience forms copy
' output fields into ByRef arguments and return only the response's ServerInfoHeader. The
' asynchronous ones return the whole response task, since a Task cannot fill ByRef arguments.
Partial Public Class ReportingService2010SoapClient
    Inherits System.ServiceModel.ClientBase(Of RSBulkMove.rs.ReportingService2010Soap)
    Implements RSBulkMove.rs.ReportingService2010Soap
    
    ''' <summary>
    ''' Builds a new request object on every call, so successive calls on the same client share no
    ''' message state. The trusted user header and schedule ID are copied in as given, Nothing
    ''' included, because this layer validates nothing.
    ''' </summary>
    Public Function PauseSchedule(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ScheduleID As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.PauseScheduleRequest = New RSBulkMove.rs.PauseScheduleRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ScheduleID = ScheduleID
        ' Casting Me to the contract interface sends the call to whichever member implements
        ' PauseSchedule. Changing that implementation therefore changes this overload too. Any
        ' fault raised on the way propagates out before the return line runs.
        Dim retVal As RSBulkMove.rs.PauseScheduleResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).PauseSchedule(inValue)
        ' Only the server header comes back to the caller. A call that returns without throwing is
        ' the sole success signal this overload gives.
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Implements the asynchronous pause for the contract. The Advanced browsable state keeps it
    ''' out of ordinary member lists. It hands the caller's request object to the channel unchanged
    ''' and returns the channel's task without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PauseScheduleAsync(ByVal request As RSBulkMove.rs.PauseScheduleRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.PauseScheduleResponse) Implements RSBulkMove.rs.ReportingService2010Soap.PauseScheduleAsync
        Return MyBase.Channel.PauseScheduleAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the header-plus-ID overload. It returns the full response task
    ''' rather than the header, so callers read ServerInfoHeader from the result after awaiting.
    ''' </summary>
    Public Function PauseScheduleAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.PauseScheduleResponse)
        Dim inValue As RSBulkMove.rs.PauseScheduleRequest = New RSBulkMove.rs.PauseScheduleRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ScheduleID = ScheduleID
        ' Through the cast this reaches PauseScheduleAsync(request) above, so the object built
        ' here is exactly what the channel receives.
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).PauseScheduleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Synchronous contract implementation for resuming a schedule. Channel faults and
    ''' communication errors are not caught here and reach the caller directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ResumeSchedule(ByVal request As RSBulkMove.rs.ResumeScheduleRequest) As RSBulkMove.rs.ResumeScheduleResponse Implements RSBulkMove.rs.ReportingService2010Soap.ResumeSchedule
        Return MyBase.Channel.ResumeSchedule(request)
    End Function
    
    ''' <summary>
    ''' Follows the same shape as PauseSchedule: the same two inputs, a fresh request, and only the
    ''' server header returned.
    ''' </summary>
    Public Function ResumeSchedule(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ScheduleID As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ResumeScheduleRequest = New RSBulkMove.rs.ResumeScheduleRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ScheduleID = ScheduleID
        ' The interface cast routes to ResumeSchedule(request) above, which forwards to the
        ' channel. Together that makes two hops from caller to wire.
        Dim retVal As RSBulkMove.rs.ResumeScheduleResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ResumeSchedule(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async contract member for resuming a schedule. It is a pure pass-through to the channel, and
    ''' the returned task completes with the service's response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ResumeScheduleAsync(ByVal request As RSBulkMove.rs.ResumeScheduleRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ResumeScheduleResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ResumeScheduleAsync
        Return MyBase.Channel.ResumeScheduleAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous overload but leaves unpacking to the caller. The
    ''' resulting ResumeScheduleResponse still carries ServerInfoHeader.
    ''' </summary>
    Public Function ResumeScheduleAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ResumeScheduleResponse)
        Dim inValue As RSBulkMove.rs.ResumeScheduleRequest = New RSBulkMove.rs.ResumeScheduleRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ScheduleID = ScheduleID
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ResumeScheduleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation that forwards a fully built SetSchedulePropertiesRequest to the
    ''' channel and returns the raw response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetScheduleProperties(ByVal request As RSBulkMove.rs.SetSchedulePropertiesRequest) As RSBulkMove.rs.SetSchedulePropertiesResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetScheduleProperties
        Return MyBase.Channel.SetScheduleProperties(request)
    End Function
    
    ''' <summary>
    ''' Packs four inputs into one request: the header, the schedule name, its ID and its definition
    ''' object. None is checked here, so a Nothing definition is sent exactly as passed.
    ''' </summary>
    Public Function SetScheduleProperties(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Name As String, ByVal ScheduleID As String, ByVal ScheduleDefinition As RSBulkMove.rs.ScheduleDefinition) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetSchedulePropertiesRequest = New RSBulkMove.rs.SetSchedulePropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Name = Name
        inValue.ScheduleID = ScheduleID
        inValue.ScheduleDefinition = ScheduleDefinition
        ' Dispatches through the interface so the request-object overload above does the channel
        ' call. Only the header is then lifted out of the response.
        Dim retVal As RSBulkMove.rs.SetSchedulePropertiesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetScheduleProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async contract member for updating schedule properties; it returns the channel task
    ''' untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSchedulePropertiesAsync(ByVal request As RSBulkMove.rs.SetSchedulePropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetSchedulePropertiesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetSchedulePropertiesAsync
        Return MyBase.Channel.SetSchedulePropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Same four fields as the synchronous overload. Because a task is returned, the caller reads
    ''' the header from the completed SetSchedulePropertiesResponse.
    ''' </summary>
    Public Function SetSchedulePropertiesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Name As String, ByVal ScheduleID As String, ByVal ScheduleDefinition As RSBulkMove.rs.ScheduleDefinition) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetSchedulePropertiesResponse)
        Dim inValue As RSBulkMove.rs.SetSchedulePropertiesRequest = New RSBulkMove.rs.SetSchedulePropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Name = Name
        inValue.ScheduleID = ScheduleID
        inValue.ScheduleDefinition = ScheduleDefinition
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetSchedulePropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for listing items tied to a schedule; it passes the request to the
    ''' channel as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListScheduledItems(ByVal request As RSBulkMove.rs.ListScheduledItemsRequest) As RSBulkMove.rs.ListScheduledItemsResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListScheduledItems
        Return MyBase.Channel.ListScheduledItems(request)
    End Function
    
    ''' <summary>
    ''' Returns two results: the catalog item array through the ByRef Items argument and the server
    ''' header as the return value. Items is assigned only after the service call returns, so if the
    ''' call throws, the caller's variable keeps its earlier contents.
    ''' </summary>
    Public Function ListScheduledItems(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ScheduleID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Items() As RSBulkMove.rs.CatalogItem) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListScheduledItemsRequest = New RSBulkMove.rs.ListScheduledItemsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ScheduleID = ScheduleID
        Dim retVal As RSBulkMove.rs.ListScheduledItemsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListScheduledItems(inValue)
        ' No Nothing or empty check is made. Whatever array the response holds, Nothing included,
        ' is handed straight to the caller.
        Items = retVal.Items
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async contract member for listing scheduled items; a straight channel forward.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListScheduledItemsAsync(ByVal request As RSBulkMove.rs.ListScheduledItemsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListScheduledItemsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListScheduledItemsAsync
        Return MyBase.Channel.ListScheduledItemsAsync(request)
    End Function
    
    ''' <summary>
    ''' Takes no ByRef Items argument because a task cannot fill one. The ListScheduledItemsResponse
    ''' it yields carries both Items and ServerInfoHeader for the caller to read.
    ''' </summary>
    Public Function ListScheduledItemsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListScheduledItemsResponse)
        Dim inValue As RSBulkMove.rs.ListScheduledItemsRequest = New RSBulkMove.rs.ListScheduledItemsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ScheduleID = ScheduleID
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListScheduledItemsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for writing an item's parameter definitions; it forwards the request
    ''' object to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetItemParameters(ByVal request As RSBulkMove.rs.SetItemParametersRequest) As RSBulkMove.rs.SetItemParametersResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetItemParameters
        Return MyBase.Channel.SetItemParameters(request)
    End Function
    
    ''' <summary>
    ''' Sends the item path and a parameter array. The array goes into the request by reference, and
    ''' only the server header comes back.
    ''' </summary>
    Public Function SetItemParameters(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Parameters() As RSBulkMove.rs.ItemParameter) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetItemParametersRequest = New RSBulkMove.rs.SetItemParametersRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Parameters = Parameters
        ' The interface cast keeps this overload and SetItemParameters(request) on one path, so
        ' both produce the same message.
        Dim retVal As RSBulkMove.rs.SetItemParametersResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetItemParameters(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async contract member for setting item parameters. It returns the channel's task without
    ''' awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetItemParametersAsync(ByVal request As RSBulkMove.rs.SetItemParametersRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemParametersResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetItemParametersAsync
        Return MyBase.Channel.SetItemParametersAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form with the same inputs as the synchronous overload. It yields the whole
    ''' SetItemParametersResponse.
    ''' </summary>
    Public Function SetItemParametersAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Parameters() As RSBulkMove.rs.ItemParameter) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemParametersResponse)
        Dim inValue As RSBulkMove.rs.SetItemParametersRequest = New RSBulkMove.rs.SetItemParametersRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Parameters = Parameters
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetItemParametersAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for reading item parameters. It passes the request to the channel
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemParameters(ByVal request As RSBulkMove.rs.GetItemParametersRequest) As RSBulkMove.rs.GetItemParametersResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetItemParameters
        Return MyBase.Channel.GetItemParameters(request)
    End Function
    
    ''' <summary>
    ''' Takes six inputs and returns one ByRef output plus the header. HistoryID, ForRendering,
    ''' Values and Credentials are forwarded untouched, and the service's answer to them arrives in
    ''' Parameters. If the call throws, Parameters is left as the caller had it.
    ''' </summary>
    Public Function GetItemParameters(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal HistoryID As String, ByVal ForRendering As Boolean, ByVal Values() As RSBulkMove.rs.ParameterValue, ByVal Credentials() As RSBulkMove.rs.DataSourceCredentials, <System.Runtime.InteropServices.OutAttribute()> ByRef Parameters() As RSBulkMove.rs.ItemParameter) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetItemParametersRequest = New RSBulkMove.rs.GetItemParametersRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.HistoryID = HistoryID
        ' ForRendering is a Boolean, so it always carries True or False. The reference-typed
        ' fields around it may be Nothing and are sent that way.
        inValue.ForRendering = ForRendering
        inValue.Values = Values
        inValue.Credentials = Credentials
        Dim retVal As RSBulkMove.rs.GetItemParametersResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemParameters(inValue)
        ' Parameters is copied from the response before returning. The header and the parameter
        ' array therefore come from the same service reply.
        Parameters = retVal.Parameters
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async contract member for reading item parameters; a direct channel forward.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemParametersAsync(ByVal request As RSBulkMove.rs.GetItemParametersRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemParametersResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetItemParametersAsync
        Return MyBase.Channel.GetItemParametersAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same six-field request as the synchronous overload. Parameters and
    ''' ServerInfoHeader are both read from the completed GetItemParametersResponse.
    ''' </summary>
    Public Function GetItemParametersAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal HistoryID As String, ByVal ForRendering As Boolean, ByVal Values() As RSBulkMove.rs.ParameterValue, ByVal Credentials() As RSBulkMove.rs.DataSourceCredentials) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemParametersResponse)
        Dim inValue As RSBulkMove.rs.GetItemParametersRequest = New RSBulkMove.rs.GetItemParametersRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.HistoryID = HistoryID
        inValue.ForRendering = ForRendering
        inValue.Values = Values
        inValue.Credentials = Credentials
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemParametersAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation that returns the list of parameter types straight from the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListParameterTypes(ByVal request As RSBulkMove.rs.ListParameterTypesRequest) As RSBulkMove.rs.ListParameterTypesResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListParameterTypes
        Return MyBase.Channel.ListParameterTypes(request)
    End Function
    
    ''' <summary>
    ''' Only the trusted user header goes out. The returned string array reaches the caller through
    ''' ListParameterTypesResult, and the header is the return value.
    ''' </summary>
    Public Function ListParameterTypes(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, <System.Runtime.InteropServices.OutAttribute()> ByRef ListParameterTypesResult() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListParameterTypesRequest = New RSBulkMove.rs.ListParameterTypesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.ListParameterTypesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListParameterTypes(inValue)
        ' The result array is passed on without a check for Nothing or emptiness.
        ListParameterTypesResult = retVal.ListParameterTypesResult
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Implements the contract's ListParameterTypesAsync under a prefixed name. The public name
    ''' ListParameterTypesAsync in this class belongs to the header-only overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2010Soap_ListParameterTypesAsync(ByVal request As RSBulkMove.rs.ListParameterTypesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListParameterTypesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListParameterTypesAsync
        Return MyBase.Channel.ListParameterTypesAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous overload taking just the header. It builds the request and relies on the
    ''' interface cast to reach the prefixed implementation.
    ''' </summary>
    Public Function ListParameterTypesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListParameterTypesResponse)
        Dim inValue As RSBulkMove.rs.ListParameterTypesRequest = New RSBulkMove.rs.ListParameterTypesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        ' Through the cast, the call lands on rs_ReportingService2010Soap_ListParameterTypesAsync,
        ' the member bound to the contract method.
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListParameterTypesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for listing parameter states; it forwards the request to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListParameterStates(ByVal request As RSBulkMove.rs.ListParameterStatesRequest) As RSBulkMove.rs.ListParameterStatesResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListParameterStates
        Return MyBase.Channel.ListParameterStates(request)
    End Function
    
    ''' <summary>
    ''' Same shape as ListParameterTypes: the header goes in, a string array comes back through
    ''' ListParameterStatesResult, and the server header is returned.
    ''' </summary>
    Public Function ListParameterStates(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, <System.Runtime.InteropServices.OutAttribute()> ByRef ListParameterStatesResult() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListParameterStatesRequest = New RSBulkMove.rs.ListParameterStatesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.ListParameterStatesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListParameterStates(inValue)
        ListParameterStatesResult = retVal.ListParameterStatesResult
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Implements the contract's ListParameterStatesAsync under a prefixed name, leaving the plain
    ''' name to the header-only overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2010Soap_ListParameterStatesAsync(ByVal request As RSBulkMove.rs.ListParameterStatesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListParameterStatesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListParameterStatesAsync
        Return MyBase.Channel.ListParameterStatesAsync(request)
    End Function
    
    ''' <summary>
    ''' Header-only async overload. The returned ListParameterStatesResponse holds both the state
    ''' list and ServerInfoHeader.
    ''' </summary>
    Public Function ListParameterStatesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListParameterStatesResponse)
        Dim inValue As RSBulkMove.rs.ListParameterStatesRequest = New RSBulkMove.rs.ListParameterStatesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        ' The cast reaches rs_ReportingService2010Soap_ListParameterStatesAsync, which forwards to
        ' the channel.
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListParameterStatesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation that opens a report edit session by passing the request straight to
    ''' the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateReportEditSession(ByVal request As RSBulkMove.rs.CreateReportEditSessionRequest) As RSBulkMove.rs.CreateReportEditSessionResponse Implements RSBulkMove.rs.ReportingService2010Soap.CreateReportEditSession
        Return MyBase.Channel.CreateReportEditSession(request)
    End Function
    
    ''' <summary>
    ''' Sends a report name, parent path and definition bytes. It returns two outputs besides the
    ''' header: the new edit session ID and any warnings. Both ByRef outputs are assigned only after
    ''' the call succeeds.
    ''' </summary>
    Public Function CreateReportEditSession(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Report As String, ByVal Parent As String, ByVal Definition() As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef EditSessionID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As RSBulkMove.rs.Warning) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.CreateReportEditSessionRequest = New RSBulkMove.rs.CreateReportEditSessionRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Report = Report
        inValue.Parent = Parent
        ' The definition bytes go into the request unchanged. No encoding, size or content check
        ' happens in this layer.
        inValue.Definition = Definition
        Dim retVal As RSBulkMove.rs.CreateReportEditSessionResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateReportEditSession(inValue)
        ' EditSessionID and Warnings are read from the same response object, so they always
        ' describe the same call.
        EditSessionID = retVal.EditSessionID
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async contract member without the Advanced attribute, so it shows in normal member lists.
    ''' Its task yields the whole response, from which EditSessionID, Warnings and ServerInfoHeader
    ''' are read.
    ''' </summary>
    Public Function CreateReportEditSessionAsync(ByVal request As RSBulkMove.rs.CreateReportEditSessionRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateReportEditSessionResponse) Implements RSBulkMove.rs.ReportingService2010Soap.CreateReportEditSessionAsync
        Return MyBase.Channel.CreateReportEditSessionAsync(request)
    End Function
    
    ''' <summary>
    ''' Contract implementation for creating a linked item; it forwards the request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateLinkedItem(ByVal request As RSBulkMove.rs.CreateLinkedItemRequest) As RSBulkMove.rs.CreateLinkedItemResponse Implements RSBulkMove.rs.ReportingService2010Soap.CreateLinkedItem
        Return MyBase.Channel.CreateLinkedItem(request)
    End Function
    
    ''' <summary>
    ''' Sends item path, parent, link target and an optional property array, and returns only the
    ''' header. The bracketed [Property] escapes the Visual Basic keyword so the type name can be
    ''' used.
    ''' </summary>
    Public Function CreateLinkedItem(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Parent As String, ByVal Link As String, ByVal Properties() As RSBulkMove.rs.[Property]) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.CreateLinkedItemRequest = New RSBulkMove.rs.CreateLinkedItemRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Parent = Parent
        inValue.Link = Link
        inValue.Properties = Properties
        ' The reply carries nothing this overload uses besides ServerInfoHeader, so no other field
        ' is read from it.
        Dim retVal As RSBulkMove.rs.CreateLinkedItemResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateLinkedItem(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async contract member for creating a linked item; a straight channel forward.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateLinkedItemAsync(ByVal request As RSBulkMove.rs.CreateLinkedItemRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateLinkedItemResponse) Implements RSBulkMove.rs.ReportingService2010Soap.CreateLinkedItemAsync
        Return MyBase.Channel.CreateLinkedItemAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same five-field request as the synchronous overload and returns the task of the
    ''' full response.
    ''' </summary>
    Public Function CreateLinkedItemAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Parent As String, ByVal Link As String, ByVal Properties() As RSBulkMove.rs.[Property]) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateLinkedItemResponse)
        Dim inValue As RSBulkMove.rs.CreateLinkedItemRequest = New RSBulkMove.rs.CreateLinkedItemRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Parent = Parent
        inValue.Link = Link
        inValue.Properties = Properties
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateLinkedItemAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation that changes an item's link by forwarding the request object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetItemLink(ByVal request As RSBulkMove.rs.SetItemLinkRequest) As RSBulkMove.rs.SetItemLinkResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetItemLink
        Return MyBase.Channel.SetItemLink(request)
    End Function
    
    ''' <summary>
    ''' Sends ItemPath and Link and gets back only the header. A call that returns without throwing
    ''' is the only success signal here.
    ''' </summary>
    Public Function SetItemLink(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Link As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetItemLinkRequest = New RSBulkMove.rs.SetItemLinkRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Link = Link
        Dim retVal As RSBulkMove.rs.SetItemLinkResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetItemLink(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async contract member for setting an item link; it returns the channel task unawaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetItemLinkAsync(ByVal request As RSBulkMove.rs.SetItemLinkRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemLinkResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetItemLinkAsync
        Return MyBase.Channel.SetItemLinkAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience form that mirrors the synchronous one field for field.
    ''' </summary>
    Public Function SetItemLinkAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Link As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemLinkResponse)
        Dim inValue As RSBulkMove.rs.SetItemLinkRequest = New RSBulkMove.rs.SetItemLinkRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Link = Link
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetItemLinkAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for reading an item's link, forwarded to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemLink(ByVal request As RSBulkMove.rs.GetItemLinkRequest) As RSBulkMove.rs.GetItemLinkResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetItemLink
        Return MyBase.Channel.GetItemLink(request)
    End Function
    
    ''' <summary>
    ''' Sends the item path and returns the link string through the ByRef Link argument, with the
    ''' header as the return value.
    ''' </summary>
    Public Function GetItemLink(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Link As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetItemLinkRequest = New RSBulkMove.rs.GetItemLinkRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.GetItemLinkResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemLink(inValue)
        ' Link is set from the response as is, so Nothing in the reply becomes Nothing for the
        ' caller.
        Link = retVal.Link
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async contract member for reading an item link; a pass-through.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemLinkAsync(ByVal request As RSBulkMove.rs.GetItemLinkRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemLinkResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetItemLinkAsync
        Return MyBase.Channel.GetItemLinkAsync(request)
    End Function
    
    ''' <summary>
    ''' Path-only async overload. The resulting GetItemLinkResponse carries Link and
    ''' ServerInfoHeader together.
    ''' </summary>
    Public Function GetItemLinkAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemLinkResponse)
        Dim inValue As RSBulkMove.rs.GetItemLinkRequest = New RSBulkMove.rs.GetItemLinkRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemLinkAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation listing the available execution settings; it forwards to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListExecutionSettings(ByVal request As RSBulkMove.rs.ListExecutionSettingsRequest) As RSBulkMove.rs.ListExecutionSettingsResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListExecutionSettings
        Return MyBase.Channel.ListExecutionSettings(request)
    End Function
    
    ''' <summary>
    ''' Header-only request. The string array result is copied out through
    ''' ListExecutionSettingsResult before the header is returned.
    ''' </summary>
    Public Function ListExecutionSettings(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, <System.Runtime.InteropServices.OutAttribute()> ByRef ListExecutionSettingsResult() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListExecutionSettingsRequest = New RSBulkMove.rs.ListExecutionSettingsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.ListExecutionSettingsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListExecutionSettings(inValue)
        ListExecutionSettingsResult = retVal.ListExecutionSettingsResult
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Implements the contract's ListExecutionSettingsAsync under a prefixed name. This keeps the
    ''' public ListExecutionSettingsAsync for the header-only overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2010Soap_ListExecutionSettingsAsync(ByVal request As RSBulkMove.rs.ListExecutionSettingsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListExecutionSettingsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListExecutionSettingsAsync
        Return MyBase.Channel.ListExecutionSettingsAsync(request)
    End Function
    
    ''' <summary>
    ''' Header-only async overload that reaches the prefixed implementation through the interface
    ''' cast.
    ''' </summary>
    Public Function ListExecutionSettingsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListExecutionSettingsResponse)
        Dim inValue As RSBulkMove.rs.ListExecutionSettingsRequest = New RSBulkMove.rs.ListExecutionSettingsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListExecutionSettingsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation that sets an item's execution options by forwarding the request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetExecutionOptions(ByVal request As RSBulkMove.rs.SetExecutionOptionsRequest) As RSBulkMove.rs.SetExecutionOptionsResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetExecutionOptions
        Return MyBase.Channel.SetExecutionOptions(request)
    End Function
    
    ''' <summary>
    ''' Forwards an execution setting string and a ScheduleDefinitionOrReference together. This
    ''' layer does not check that the two agree, so any mismatch is left for the service to report
    ''' as a fault.
    ''' </summary>
    Public Function SetExecutionOptions(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal ExecutionSetting As String, ByVal Item As RSBulkMove.rs.ScheduleDefinitionOrReference) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetExecutionOptionsRequest = New RSBulkMove.rs.SetExecutionOptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.ExecutionSetting = ExecutionSetting
        inValue.Item = Item
        ' The interface dispatch means SetExecutionOptions(request) above makes the channel call.
        ' Only the header is then returned.
        Dim retVal As RSBulkMove.rs.SetExecutionOptionsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetExecutionOptions(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async contract member for setting execution options; a straight channel forward.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetExecutionOptionsAsync(ByVal request As RSBulkMove.rs.SetExecutionOptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetExecutionOptionsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetExecutionOptionsAsync
        Return MyBase.Channel.SetExecutionOptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Same four fields as the synchronous overload, returning the task of the full response.
    ''' </summary>
    Public Function SetExecutionOptionsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal ExecutionSetting As String, ByVal Item As RSBulkMove.rs.ScheduleDefinitionOrReference) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetExecutionOptionsResponse)
        Dim inValue As RSBulkMove.rs.SetExecutionOptionsRequest = New RSBulkMove.rs.SetExecutionOptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.ExecutionSetting = ExecutionSetting
        inValue.Item = Item
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetExecutionOptionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for reading execution options, forwarded to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetExecutionOptions(ByVal request As RSBulkMove.rs.GetExecutionOptionsRequest) As RSBulkMove.rs.GetExecutionOptionsResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetExecutionOptions
        Return MyBase.Channel.GetExecutionOptions(request)
    End Function
    
    ''' <summary>
    ''' Returns two ByRef outputs, the setting string and its schedule item, plus the header. Both
    ''' outputs keep the caller's prior values if the call throws.
    ''' </summary>
    Public Function GetExecutionOptions(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ExecutionSetting As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Item As RSBulkMove.rs.ScheduleDefinitionOrReference) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetExecutionOptionsRequest = New RSBulkMove.rs.GetExecutionOptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.GetExecutionOptionsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetExecutionOptions(inValue)
        ' ExecutionSetting and Item are both copied from one response, so they describe the same
        ' moment on the server.
        ExecutionSetting = retVal.ExecutionSetting
        Item = retVal.Item
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async contract member without the Advanced attribute. Its task yields ExecutionSetting, Item
    ''' and ServerInfoHeader together in one response.
    ''' </summary>
    Public Function GetExecutionOptionsAsync(ByVal request As RSBulkMove.rs.GetExecutionOptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetExecutionOptionsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetExecutionOptionsAsync
        Return MyBase.Channel.GetExecutionOptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Contract implementation that asks for an item's execution snapshot to be refreshed,
    ''' forwarded as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateItemExecutionSnapshot(ByVal request As RSBulkMove.rs.UpdateItemExecutionSnapshotRequest) As RSBulkMove.rs.UpdateItemExecutionSnapshotResponse Implements RSBulkMove.rs.ReportingService2010Soap.UpdateItemExecutionSnapshot
        Return MyBase.Channel.UpdateItemExecutionSnapshot(request)
    End Function
    
    ''' <summary>
    ''' Sends only the header and item path. The returned header is the only feedback, so success is
    ''' known by the absence of an exception.
    ''' </summary>
    Public Function UpdateItemExecutionSnapshot(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.UpdateItemExecutionSnapshotRequest = New RSBulkMove.rs.UpdateItemExecutionSnapshotRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.UpdateItemExecutionSnapshotResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).UpdateItemExecutionSnapshot(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async contract member for the snapshot update; it returns the channel task unawaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateItemExecutionSnapshotAsync(ByVal request As RSBulkMove.rs.UpdateItemExecutionSnapshotRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.UpdateItemExecutionSnapshotResponse) Implements RSBulkMove.rs.ReportingService2010Soap.UpdateItemExecutionSnapshotAsync
        Return MyBase.Channel.UpdateItemExecutionSnapshotAsync(request)
    End Function
    
    ''' <summary>
    ''' Path-only async overload that builds the request and dispatches through the interface.
    ''' </summary>
    Public Function UpdateItemExecutionSnapshotAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.UpdateItemExecutionSnapshotResponse)
        Dim inValue As RSBulkMove.rs.UpdateItemExecutionSnapshotRequest = New RSBulkMove.rs.UpdateItemExecutionSnapshotRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).UpdateItemExecutionSnapshotAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for setting an item's cache options, forwarded to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetCacheOptions(ByVal request As RSBulkMove.rs.SetCacheOptionsRequest) As RSBulkMove.rs.SetCacheOptionsResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetCacheOptions
        Return MyBase.Channel.SetCacheOptions(request)
    End Function
    
    ''' <summary>
    ''' Sends the CacheItem flag with an ExpirationDefinition. Nothing here links the flag to the
    ''' definition, so passing False with a non-Nothing definition, or True with Nothing, goes out
    ''' unchanged.
    ''' </summary>
    Public Function SetCacheOptions(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal CacheItem As Boolean, ByVal Item As RSBulkMove.rs.ExpirationDefinition) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetCacheOptionsRequest = New RSBulkMove.rs.SetCacheOptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.CacheItem = CacheItem
        inValue.Item = Item
        ' Goes through the interface so both synchronous paths share SetCacheOptions(request).
        ' Only the header is passed back.
        Dim retVal As RSBulkMove.rs.SetCacheOptionsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetCacheOptions(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async contract member for setting cache options; a pass-through.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetCacheOptionsAsync(ByVal request As RSBulkMove.rs.SetCacheOptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetCacheOptionsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetCacheOptionsAsync
        Return MyBase.Channel.SetCacheOptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same four-field request as the synchronous overload and returns the full response
    ''' task.
    ''' </summary>
    Public Function SetCacheOptionsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal CacheItem As Boolean, ByVal Item As RSBulkMove.rs.ExpirationDefinition) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetCacheOptionsResponse)
        Dim inValue As RSBulkMove.rs.SetCacheOptionsRequest = New RSBulkMove.rs.SetCacheOptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.CacheItem = CacheItem
        inValue.Item = Item
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetCacheOptionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Contract implementation for reading cache options, forwarded to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetCacheOptions(ByVal request As RSBulkMove.rs.GetCacheOptionsRequest) As RSBulkMove.rs.GetCacheOptionsResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetCacheOptions
        Return MyBase.Channel.GetCacheOptions(request)
    End Function
    
    ''' <summary>
    ''' Returns the caching flag and its expiration definition through ByRef arguments. Both are
    ''' written only after a successful call, so a caller that set CacheItem to False beforehand
    ''' still reads False if the call throws.
    ''' </summary>
    Public Function GetCacheOptions(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, <System.Runtime.InteropServices.OutAttribute()> ByRef CacheItem As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Item As RSBulkMove.rs.ExpirationDefinition) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetCacheOptionsRequest = New RSBulkMove.rs.GetCacheOptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.GetCacheOptionsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetCacheOptions(inValue)
        ' CacheItem and Item are taken from the same response before the header is returned.
        CacheItem = retVal.CacheItem
        Item = retVal.Item
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async contract member without the Advanced attribute. Its task yields CacheItem, Item and
    ''' ServerInfoHeader in one response object.
    ''' </summary>
    Public Function GetCacheOptionsAsync(ByVal request As RSBulkMove.rs.GetCacheOptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetCacheOptionsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetCacheOptionsAsync
        Return MyBase.Channel.GetCacheOptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Contract implementation for flushing an item's cache. It hands the caller's request object
    ''' to the channel and returns the raw response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FlushCache(ByVal request As RSBulkMove.rs.FlushCacheRequest) As RSBulkMove.rs.FlushCacheResponse Implements RSBulkMove.rs.ReportingService2010Soap.FlushCache
        Return MyBase.Channel.FlushCache(request)
    End Function
End Class
