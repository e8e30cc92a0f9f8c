' Wraps a report server's SOAP service as a WCF client covering job, cache-refresh-plan, logon and
' permission operations. Each operation comes in two shapes. One is a request-object member that
' implements the service interface and only forwards to the base class's Channel. The other is a
' flattened public overload that takes the trusted-user header and plain arguments, packs them
' into a new request object, and calls back through the interface so the forwarding member runs.
' Synchronous flattened overloads unpack response fields into ByRef outputs and return the
' response's ServerInfoHeader. Asynchronous ones hand back the channel's Task unchanged.
Partial Public Class ReportingService2010SoapClient
    Inherits System.ServiceModel.ClientBase(Of RSBulkMove.rs.ReportingService2010Soap)
    Implements RSBulkMove.rs.ReportingService2010Soap

    ''' <summary>
    ''' Builds a ListJobTypesRequest carrying only the header and sends it through the interface. It
    ''' then splits the response: the job type names go out through ListJobTypesResult and the
    ''' ServerInfoHeader is the return value. If the call throws, the exception leaves before
    ''' ListJobTypesResult is assigned, so the caller's variable keeps whatever it held.
    ''' </summary>
    Public Function ListJobTypes(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, <System.Runtime.InteropServices.OutAttribute()> ByRef ListJobTypesResult() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListJobTypesRequest = New RSBulkMove.rs.ListJobTypesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        ' The cast limits member lookup to the interface, so this reaches whatever class member
        ' implements ListJobTypes, whatever its public name, and cannot bind back to this
        ' header-taking overload.
        Dim retVal As RSBulkMove.rs.ListJobTypesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListJobTypes(inValue)
        ListJobTypesResult = retVal.ListJobTypesResult
        Return retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Carries a prefixed name, so the class's only public ListJobTypesAsync is the header-taking
    ''' overload below. Code holding the interface type still calls this member as
    ''' ListJobTypesAsync. The Advanced browsable state keeps it out of default IntelliSense lists.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2010Soap_ListJobTypesAsync(ByVal request As RSBulkMove.rs.ListJobTypesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListJobTypesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListJobTypesAsync
        ' Returns the channel's task as is, with no await or wrapping, so the caller observes
        ' completion through that task.
        Return MyBase.Channel.ListJobTypesAsync(request)
    End Function

    ''' <summary>
    ''' Fills the request exactly as the synchronous overload does but returns the whole response
    ''' task. The caller reads ListJobTypesResult and ServerInfoHeader from the completed response
    ''' rather than from ByRef outputs.
    ''' </summary>
    Public Function ListJobTypesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListJobTypesResponse)
        Dim inValue As RSBulkMove.rs.ListJobTypesRequest = New RSBulkMove.rs.ListJobTypesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        ' Through the interface this lands in rs_ReportingService2010Soap_ListJobTypesAsync above,
        ' and from there in the channel.
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListJobTypesAsync(inValue)
    End Function

    ''' <summary>
    ''' Keeps the interface member's own name, unlike the prefixed async members. The header-taking
    ''' overload beside it differs by parameter type, so VB picks between the two by argument type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListJobActions(ByVal request As RSBulkMove.rs.ListJobActionsRequest) As RSBulkMove.rs.ListJobActionsResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListJobActions
        Return MyBase.Channel.ListJobActions(request)
    End Function

    ''' <summary>
    ''' Follows the ListJobTypes pattern: the header is the only input, and the action names come
    ''' back through ListJobActionsResult.
    ''' </summary>
    Public Function ListJobActions(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, <System.Runtime.InteropServices.OutAttribute()> ByRef ListJobActionsResult() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListJobActionsRequest = New RSBulkMove.rs.ListJobActionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        ' An interface-typed call can only see the request-taking ListJobActions implemented
        ' above, so this dispatches there and then to the channel.
        Dim retVal As RSBulkMove.rs.ListJobActionsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListJobActions(inValue)
        ListJobActionsResult = retVal.ListJobActionsResult
        Return retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' The prefixed name leaves ListJobActionsAsync(TrustedUserHeader) as the single public async
    ''' name for this operation on the class.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2010Soap_ListJobActionsAsync(ByVal request As RSBulkMove.rs.ListJobActionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListJobActionsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListJobActionsAsync
        Return MyBase.Channel.ListJobActionsAsync(request)
    End Function

    ''' <summary>
    ''' Returns the raw response task. Unpacking ListJobActionsResult is the caller's job once the
    ''' task completes.
    ''' </summary>
    Public Function ListJobActionsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListJobActionsResponse)
        Dim inValue As RSBulkMove.rs.ListJobActionsRequest = New RSBulkMove.rs.ListJobActionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListJobActionsAsync(inValue)
    End Function

    ''' <summary>
    ''' Straight forwarder used by the header-taking ListJobStates below via the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListJobStates(ByVal request As RSBulkMove.rs.ListJobStatesRequest) As RSBulkMove.rs.ListJobStatesResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListJobStates
        Return MyBase.Channel.ListJobStates(request)
    End Function

    ''' <summary>
    ''' Sends only the header. The state names come back through ListJobStatesResult, and the
    ''' ServerInfoHeader is returned.
    ''' </summary>
    Public Function ListJobStates(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, <System.Runtime.InteropServices.OutAttribute()> ByRef ListJobStatesResult() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListJobStatesRequest = New RSBulkMove.rs.ListJobStatesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.ListJobStatesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListJobStates(inValue)
        ListJobStatesResult = retVal.ListJobStatesResult
        Return retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Reachable by this prefixed name or as ListJobStatesAsync through the interface; the header
    ''' overload below relies on the latter.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2010Soap_ListJobStatesAsync(ByVal request As RSBulkMove.rs.ListJobStatesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListJobStatesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListJobStatesAsync
        Return MyBase.Channel.ListJobStatesAsync(request)
    End Function

    ''' <summary>
    ''' Request construction matches the synchronous form; no output is unpacked here.
    ''' </summary>
    Public Function ListJobStatesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListJobStatesResponse)
        Dim inValue As RSBulkMove.rs.ListJobStatesRequest = New RSBulkMove.rs.ListJobStatesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListJobStatesAsync(inValue)
    End Function

    ''' <summary>
    ''' Forwarder for CancelJob; the header-taking overload below reaches it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CancelJob(ByVal request As RSBulkMove.rs.CancelJobRequest) As RSBulkMove.rs.CancelJobResponse Implements RSBulkMove.rs.ReportingService2010Soap.CancelJob
        Return MyBase.Channel.CancelJob(request)
    End Function

    ''' <summary>
    ''' Puts the header and JobID into the request; JobID is copied as given, including Nothing,
    ''' with no check here. CancelJobResult receives the Boolean the server reports, and the
    ''' ServerInfoHeader is returned separately.
    ''' </summary>
    Public Function CancelJob(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal JobID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef CancelJobResult As Boolean) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.CancelJobRequest = New RSBulkMove.rs.CancelJobRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.JobID = JobID
        Dim retVal As RSBulkMove.rs.CancelJobResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).CancelJob(inValue)
        CancelJobResult = retVal.CancelJobResult
        Return retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Here the interface name CancelJobAsync is kept unprefixed. The header-and-JobID overload
    ''' below differs by parameter list, so both can share the name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CancelJobAsync(ByVal request As RSBulkMove.rs.CancelJobRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CancelJobResponse) Implements RSBulkMove.rs.ReportingService2010Soap.CancelJobAsync
        Return MyBase.Channel.CancelJobAsync(request)
    End Function

    ''' <summary>
    ''' Builds the same request as the synchronous CancelJob. The Boolean result is read from
    ''' CancelJobResult on the completed response.
    ''' </summary>
    Public Function CancelJobAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal JobID As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CancelJobResponse)
        Dim inValue As RSBulkMove.rs.CancelJobRequest = New RSBulkMove.rs.CancelJobRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.JobID = JobID
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).CancelJobAsync(inValue)
    End Function

    ''' <summary>
    ''' Forwarder for plan creation; the flattened overload below calls it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateCacheRefreshPlan(ByVal request As RSBulkMove.rs.CreateCacheRefreshPlanRequest) As RSBulkMove.rs.CreateCacheRefreshPlanResponse Implements RSBulkMove.rs.ReportingService2010Soap.CreateCacheRefreshPlan
        Return MyBase.Channel.CreateCacheRefreshPlan(request)
    End Function

    ''' <summary>
    ''' Copies ItemPath, Description, EventType, MatchData and Parameters into the request
    ''' unchanged. A Nothing or empty Parameters array goes into the request exactly as passed. Only
    ''' the server-issued CacheRefreshPlanID and the ServerInfoHeader are read back.
    ''' </summary>
    Public Function CreateCacheRefreshPlan(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As RSBulkMove.rs.ParameterValue, <System.Runtime.InteropServices.OutAttribute()> ByRef CacheRefreshPlanID As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.CreateCacheRefreshPlanRequest = New RSBulkMove.rs.CreateCacheRefreshPlanRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        ' The response is held long enough to read two fields; the plan ID goes to the ByRef
        ' argument before the header is returned.
        Dim retVal As RSBulkMove.rs.CreateCacheRefreshPlanResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateCacheRefreshPlan(inValue)
        CacheRefreshPlanID = retVal.CacheRefreshPlanID
        Return retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Plain async forwarder to the channel for plan creation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateCacheRefreshPlanAsync(ByVal request As RSBulkMove.rs.CreateCacheRefreshPlanRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateCacheRefreshPlanResponse) Implements RSBulkMove.rs.ReportingService2010Soap.CreateCacheRefreshPlanAsync
        Return MyBase.Channel.CreateCacheRefreshPlanAsync(request)
    End Function

    ''' <summary>
    ''' Same five inputs as the synchronous overload. The new plan's ID is read from
    ''' CacheRefreshPlanID on the completed response.
    ''' </summary>
    Public Function CreateCacheRefreshPlanAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As RSBulkMove.rs.ParameterValue) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateCacheRefreshPlanResponse)
        Dim inValue As RSBulkMove.rs.CreateCacheRefreshPlanRequest = New RSBulkMove.rs.CreateCacheRefreshPlanRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateCacheRefreshPlanAsync(inValue)
    End Function

    ''' <summary>
    ''' Forwarder for updating a plan's properties.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetCacheRefreshPlanProperties(ByVal request As RSBulkMove.rs.SetCacheRefreshPlanPropertiesRequest) As RSBulkMove.rs.SetCacheRefreshPlanPropertiesResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetCacheRefreshPlanProperties
        Return MyBase.Channel.SetCacheRefreshPlanProperties(request)
    End Function

    ''' <summary>
    ''' Targets an existing plan by CacheRefreshPlanID instead of an item path. Description,
    ''' EventType, MatchData and Parameters are sent as given. The only output is the
    ''' ServerInfoHeader.
    ''' </summary>
    Public Function SetCacheRefreshPlanProperties(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal CacheRefreshPlanID As String, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As RSBulkMove.rs.ParameterValue) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetCacheRefreshPlanPropertiesRequest = New RSBulkMove.rs.SetCacheRefreshPlanPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.CacheRefreshPlanID = CacheRefreshPlanID
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        ' retVal is read for nothing but its ServerInfoHeader.
        Dim retVal As RSBulkMove.rs.SetCacheRefreshPlanPropertiesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetCacheRefreshPlanProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Async forwarder; the flattened overload below reaches it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetCacheRefreshPlanPropertiesAsync(ByVal request As RSBulkMove.rs.SetCacheRefreshPlanPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetCacheRefreshPlanPropertiesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetCacheRefreshPlanPropertiesAsync
        Return MyBase.Channel.SetCacheRefreshPlanPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Same request fields as the synchronous setter, returned as a Task of the response.
    ''' </summary>
    Public Function SetCacheRefreshPlanPropertiesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal CacheRefreshPlanID As String, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As RSBulkMove.rs.ParameterValue) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetCacheRefreshPlanPropertiesResponse)
        Dim inValue As RSBulkMove.rs.SetCacheRefreshPlanPropertiesRequest = New RSBulkMove.rs.SetCacheRefreshPlanPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.CacheRefreshPlanID = CacheRefreshPlanID
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetCacheRefreshPlanPropertiesAsync(inValue)
    End Function

    ''' <summary>
    ''' Forwarder for reading a plan's properties back.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetCacheRefreshPlanProperties(ByVal request As RSBulkMove.rs.GetCacheRefreshPlanPropertiesRequest) As RSBulkMove.rs.GetCacheRefreshPlanPropertiesResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetCacheRefreshPlanProperties
        Return MyBase.Channel.GetCacheRefreshPlanProperties(request)
    End Function

    ''' <summary>
    ''' Sends just the header and plan ID, then copies six response fields into ByRef outputs:
    ''' Description, LastRunStatus, State, EventType, MatchData and Parameters. State is a
    ''' CacheRefreshPlanState value, not a string. If the call throws, none of the six outputs is
    ''' assigned.
    ''' </summary>
    Public Function GetCacheRefreshPlanProperties(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal CacheRefreshPlanID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Description As String, <System.Runtime.InteropServices.OutAttribute()> ByRef LastRunStatus As String, <System.Runtime.InteropServices.OutAttribute()> ByRef State As RSBulkMove.rs.CacheRefreshPlanState, <System.Runtime.InteropServices.OutAttribute()> ByRef EventType As String, <System.Runtime.InteropServices.OutAttribute()> ByRef MatchData As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Parameters() As RSBulkMove.rs.ParameterValue) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetCacheRefreshPlanPropertiesRequest = New RSBulkMove.rs.GetCacheRefreshPlanPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.CacheRefreshPlanID = CacheRefreshPlanID
        ' Every output below is read from this single response, so all six reflect one server
        ' reply.
        Dim retVal As RSBulkMove.rs.GetCacheRefreshPlanPropertiesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetCacheRefreshPlanProperties(inValue)
        Description = retVal.Description
        LastRunStatus = retVal.LastRunStatus
        State = retVal.State
        EventType = retVal.EventType
        MatchData = retVal.MatchData
        Parameters = retVal.Parameters
        Return retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Unlike the other request-taking members here, this one has no Advanced browsable attribute,
    ''' so it shows in ordinary member listings.
    ''' </summary>
    Public Function GetCacheRefreshPlanPropertiesAsync(ByVal request As RSBulkMove.rs.GetCacheRefreshPlanPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetCacheRefreshPlanPropertiesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetCacheRefreshPlanPropertiesAsync
        Return MyBase.Channel.GetCacheRefreshPlanPropertiesAsync(request)
    End Function

    ''' <summary>
    ''' Forwarder for deleting a plan.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteCacheRefreshPlan(ByVal request As RSBulkMove.rs.DeleteCacheRefreshPlanRequest) As RSBulkMove.rs.DeleteCacheRefreshPlanResponse Implements RSBulkMove.rs.ReportingService2010Soap.DeleteCacheRefreshPlan
        Return MyBase.Channel.DeleteCacheRefreshPlan(request)
    End Function

    ''' <summary>
    ''' Sends the header and plan ID. The response supplies nothing but the ServerInfoHeader, which
    ''' is returned.
    ''' </summary>
    Public Function DeleteCacheRefreshPlan(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal CacheRefreshPlanID As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.DeleteCacheRefreshPlanRequest = New RSBulkMove.rs.DeleteCacheRefreshPlanRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.CacheRefreshPlanID = CacheRefreshPlanID
        Dim retVal As RSBulkMove.rs.DeleteCacheRefreshPlanResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).DeleteCacheRefreshPlan(inValue)
        Return retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Async forwarder used by the flattened DeleteCacheRefreshPlanAsync below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteCacheRefreshPlanAsync(ByVal request As RSBulkMove.rs.DeleteCacheRefreshPlanRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteCacheRefreshPlanResponse) Implements RSBulkMove.rs.ReportingService2010Soap.DeleteCacheRefreshPlanAsync
        Return MyBase.Channel.DeleteCacheRefreshPlanAsync(request)
    End Function

    ''' <summary>
    ''' Builds the delete request and returns the channel task without waiting on it.
    ''' </summary>
    Public Function DeleteCacheRefreshPlanAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal CacheRefreshPlanID As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteCacheRefreshPlanResponse)
        Dim inValue As RSBulkMove.rs.DeleteCacheRefreshPlanRequest = New RSBulkMove.rs.DeleteCacheRefreshPlanRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.CacheRefreshPlanID = CacheRefreshPlanID
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).DeleteCacheRefreshPlanAsync(inValue)
    End Function

    ''' <summary>
    ''' Forwarder for listing plans.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListCacheRefreshPlans(ByVal request As RSBulkMove.rs.ListCacheRefreshPlansRequest) As RSBulkMove.rs.ListCacheRefreshPlansResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListCacheRefreshPlans
        Return MyBase.Channel.ListCacheRefreshPlans(request)
    End Function

    ''' <summary>
    ''' ItemPath picks the item whose plans are listed. The CacheRefreshPlan array comes back
    ''' through the ByRef argument, and the ServerInfoHeader is the return value.
    ''' </summary>
    Public Function ListCacheRefreshPlans(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, <System.Runtime.InteropServices.OutAttribute()> ByRef CacheRefreshPlans() As RSBulkMove.rs.CacheRefreshPlan) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListCacheRefreshPlansRequest = New RSBulkMove.rs.ListCacheRefreshPlansRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.ListCacheRefreshPlansResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListCacheRefreshPlans(inValue)
        CacheRefreshPlans = retVal.CacheRefreshPlans
        Return retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Async forwarder for the plan listing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListCacheRefreshPlansAsync(ByVal request As RSBulkMove.rs.ListCacheRefreshPlansRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListCacheRefreshPlansResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListCacheRefreshPlansAsync
        Return MyBase.Channel.ListCacheRefreshPlansAsync(request)
    End Function

    ''' <summary>
    ''' Same single-path request as the synchronous form; the plans are read from CacheRefreshPlans
    ''' on the completed response.
    ''' </summary>
    Public Function ListCacheRefreshPlansAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListCacheRefreshPlansResponse)
        Dim inValue As RSBulkMove.rs.ListCacheRefreshPlansRequest = New RSBulkMove.rs.ListCacheRefreshPlansRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListCacheRefreshPlansAsync(inValue)
    End Function

    ''' <summary>
    ''' Forwarder for the logon call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LogonUser(ByVal request As RSBulkMove.rs.LogonUserRequest) As RSBulkMove.rs.LogonUserResponse Implements RSBulkMove.rs.ReportingService2010Soap.LogonUser
        Return MyBase.Channel.LogonUser(request)
    End Function

    ''' <summary>
    ''' Copies userName, password and authority verbatim into the request alongside the header. Only
    ''' the ServerInfoHeader is read from the response and returned.
    ''' </summary>
    Public Function LogonUser(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal userName As String, ByVal password As String, ByVal authority As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.LogonUserRequest = New RSBulkMove.rs.LogonUserRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.userName = userName
        inValue.password = password
        inValue.authority = authority
        Dim retVal As RSBulkMove.rs.LogonUserResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).LogonUser(inValue)
        Return retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Async forwarder for logon; the flattened overload below reaches it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LogonUserAsync(ByVal request As RSBulkMove.rs.LogonUserRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.LogonUserResponse) Implements RSBulkMove.rs.ReportingService2010Soap.LogonUserAsync
        Return MyBase.Channel.LogonUserAsync(request)
    End Function

    ''' <summary>
    ''' Fills the same three credential fields as the synchronous LogonUser and returns the response
    ''' task.
    ''' </summary>
    Public Function LogonUserAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal userName As String, ByVal password As String, ByVal authority As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.LogonUserResponse)
        Dim inValue As RSBulkMove.rs.LogonUserRequest = New RSBulkMove.rs.LogonUserRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.userName = userName
        inValue.password = password
        inValue.authority = authority
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).LogonUserAsync(inValue)
    End Function

    ''' <summary>
    ''' The prefixed name leaves the header-taking Logoff below as the class's public Logoff.
    ''' Interface-typed calls to Logoff land here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2010Soap_Logoff(ByVal request As RSBulkMove.rs.LogoffRequest) As RSBulkMove.rs.LogoffResponse Implements RSBulkMove.rs.ReportingService2010Soap.Logoff
        Return MyBase.Channel.Logoff(request)
    End Function

    ''' <summary>
    ''' For example, Logoff(header) builds a LogoffRequest, calls the interface's Logoff, and so
    ''' reaches rs_ReportingService2010Soap_Logoff and the channel. It then returns that response's
    ''' ServerInfoHeader.
    ''' </summary>
    Public Function Logoff(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.LogoffRequest = New RSBulkMove.rs.LogoffRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.LogoffResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).Logoff(inValue)
        Return retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Interface-only route for LogoffAsync; the class's public LogoffAsync is the header overload
    ''' below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2010Soap_LogoffAsync(ByVal request As RSBulkMove.rs.LogoffRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.LogoffResponse) Implements RSBulkMove.rs.ReportingService2010Soap.LogoffAsync
        Return MyBase.Channel.LogoffAsync(request)
    End Function

    ''' <summary>
    ''' Returns the logoff task directly; the header sits in the completed response.
    ''' </summary>
    Public Function LogoffAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.LogoffResponse)
        Dim inValue As RSBulkMove.rs.LogoffRequest = New RSBulkMove.rs.LogoffRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).LogoffAsync(inValue)
    End Function

    ''' <summary>
    ''' Forwarder for per-item permissions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetPermissions(ByVal request As RSBulkMove.rs.GetPermissionsRequest) As RSBulkMove.rs.GetPermissionsResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetPermissions
        Return MyBase.Channel.GetPermissions(request)
    End Function

    ''' <summary>
    ''' ItemPath selects the item. The permission names come back through the ByRef Permissions
    ''' array and the ServerInfoHeader is returned.
    ''' </summary>
    Public Function GetPermissions(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Permissions() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetPermissionsRequest = New RSBulkMove.rs.GetPermissionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.GetPermissionsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetPermissions(inValue)
        Permissions = retVal.Permissions
        Return retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Async forwarder for per-item permissions; it keeps the interface name because the flattened
    ''' overload below takes different parameters.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetPermissionsAsync(ByVal request As RSBulkMove.rs.GetPermissionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetPermissionsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetPermissionsAsync
        Return MyBase.Channel.GetPermissionsAsync(request)
    End Function

    ''' <summary>
    ''' Builds the same ItemPath request and returns the response task; permissions are read from
    ''' Permissions once it completes.
    ''' </summary>
    Public Function GetPermissionsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetPermissionsResponse)
        Dim inValue As RSBulkMove.rs.GetPermissionsRequest = New RSBulkMove.rs.GetPermissionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetPermissionsAsync(inValue)
    End Function

    ''' <summary>
    ''' Forwarder for permissions that are not tied to an item.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSystemPermissions(ByVal request As RSBulkMove.rs.GetSystemPermissionsRequest) As RSBulkMove.rs.GetSystemPermissionsResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetSystemPermissions
        Return MyBase.Channel.GetSystemPermissions(request)
    End Function

    ''' <summary>
    ''' Unlike GetPermissions, no item path is sent, only the header. The names arrive through
    ''' Permissions.
    ''' </summary>
    Public Function GetSystemPermissions(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, <System.Runtime.InteropServices.OutAttribute()> ByRef Permissions() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetSystemPermissionsRequest = New RSBulkMove.rs.GetSystemPermissionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.GetSystemPermissionsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetSystemPermissions(inValue)
        Permissions = retVal.Permissions
        Return retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed name; through the interface this is GetSystemPermissionsAsync, which the
    ''' header-only overload below calls.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2010Soap_GetSystemPermissionsAsync(ByVal request As RSBulkMove.rs.GetSystemPermissionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetSystemPermissionsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetSystemPermissionsAsync
        Return MyBase.Channel.GetSystemPermissionsAsync(request)
    End Function

    ''' <summary>
    ''' Header-only request, with the response task returned as is.
    ''' </summary>
    Public Function GetSystemPermissionsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetSystemPermissionsResponse)
        Dim inValue As RSBulkMove.rs.GetSystemPermissionsRequest = New RSBulkMove.rs.GetSystemPermissionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetSystemPermissionsAsync(inValue)
    End Function

    ''' <summary>
    ''' Forwarder for listing security scopes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSecurityScopes(ByVal request As RSBulkMove.rs.ListSecurityScopesRequest) As RSBulkMove.rs.ListSecurityScopesResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListSecurityScopes
        Return MyBase.Channel.ListSecurityScopes(request)
    End Function

    ''' <summary>
    ''' Header-only request. The scope names come back through ListSecurityScopesResult and the
    ''' ServerInfoHeader is returned.
    ''' </summary>
    Public Function ListSecurityScopes(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, <System.Runtime.InteropServices.OutAttribute()> ByRef ListSecurityScopesResult() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListSecurityScopesRequest = New RSBulkMove.rs.ListSecurityScopesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.ListSecurityScopesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListSecurityScopes(inValue)
        ListSecurityScopesResult = retVal.ListSecurityScopesResult
        Return retVal.ServerInfoHeader
    End Function

    ''' <summary>
    ''' Prefixed name; interface-typed callers and the overload below reach it as
    ''' ListSecurityScopesAsync.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2010Soap_ListSecurityScopesAsync(ByVal request As RSBulkMove.rs.ListSecurityScopesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListSecurityScopesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListSecurityScopesAsync
        Return MyBase.Channel.ListSecurityScopesAsync(request)
    End Function

    ''' <summary>
    ''' Builds the header-only request and hands back the channel's task for the scope listing.
    ''' </summary>
    Public Function ListSecurityScopesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListSecurityScopesResponse)
        Dim inValue As RSBulkMove.rs.ListSecurityScopesRequest = New RSBulkMove.rs.ListSecurityScopesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListSecurityScopesAsync(inValue)
    End Function
End Class

''' <summary>
''' Marked serializable, with the enum's XML type placed in the report server namespace. With no
''' XmlEnumAttribute on any member, XmlSerializer writes and reads each value by its member name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Enum BooleanOperatorEnum

    ''' <summary>
    ''' The brackets only let the VB keyword And act as a member name; they are not part of the
    ''' name, so the value serializes as And.
    ''' </summary>
    [And]

    ''' <summary>
    ''' Bracketed for the same reason as And; it serializes as Or.
    ''' </summary>
    [Or]
End Enum

''' <summary>
''' Serialized in the report server namespace like the other enums here, each value written by its
''' bare member name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Enum ConditionEnum

    Contains

    ''' <summary>
    ''' The brackets are not part of the member name, so the value is written as Equals.
    ''' </summary>
    [Equals]

    ''' <summary>
    ''' In is a VB keyword, so it needs brackets to serve as a member name; it serializes as In.
    ''' </summary>
    [In]

    Between
End Enum

''' <summary>
''' Four members, each serialized by name in the report server namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Enum CredentialRetrievalEnum

    Prompt

    ''' <summary>
    ''' The bracketed name still serializes as Store.
    ''' </summary>
    [Store]

    Integrated

    None
End Enum

''' <summary>
''' Two members, Detail and List, serialized by name in the report server namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Enum DrillthroughType

    Detail

    List
End Enum

''' <summary>
''' Two members, PathBased and GUIDBased, serialized by name in the report server namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Enum ItemNamespaceEnum

    PathBased

    GUIDBased
End Enum
