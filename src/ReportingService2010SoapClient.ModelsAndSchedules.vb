' Wraps report-server SOAP operations for models, model-item security, drillthrough reports and
' schedules in a WCF client built on ClientBase. Most operations appear in several forms. A
' request-object form and its Task form are tied to the contract through Implements and pass
' straight to the base class Channel. Flattened forms take the trusted-user header and each
' argument separately, build a new request, and call the matching contract member through a cast
' of Me to the interface. The synchronous flattened forms copy response fields into ByRef outputs
' and return the ServerInfoHeader, while the asynchronous ones return the Task of the whole
' response. Calls share no state beyond the channel the base class holds.
Option Strict On
Option Explicit On



Partial Public Class ReportingService2010SoapClient
    Inherits System.ServiceModel.ClientBase(Of RSBulkMove.rs.ReportingService2010Soap)
    Implements RSBulkMove.rs.ReportingService2010Soap
    
    ''' <summary>
    ''' Request-object form of the operation, bound to the contract by the Implements clause.
    ''' EditorBrowsable Advanced hides it from IntelliSense by default, so callers usually see only
    ''' the flattened overload below. The flattened overload reaches this member through the
    ''' interface cast, so anything placed here applies to both entry points.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetModelItemPermissions(ByVal request As RSBulkMove.rs.GetModelItemPermissionsRequest) As RSBulkMove.rs.GetModelItemPermissionsResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetModelItemPermissions
        ' Channel is the ClientBase proxy for the contract. The request goes to the service
        ' unchanged, and the response object comes back as is. Faults from the service or
        ' transport propagate to the caller; nothing here catches them.
        Return MyBase.Channel.GetModelItemPermissions(request)
    End Function
    
    ''' <summary>
    ''' Flattened form. It packs the header and the two identifiers into a request, runs the
    ''' contract call, and unpacks the result. Permissions is write-only here: the incoming value is
    ''' never read, and OutAttribute marks it as an out parameter for callers in other languages.
    ''' </summary>
    Public Function GetModelItemPermissions(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal ModelItemID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Permissions() As String) As RSBulkMove.rs.ServerInfoHeader
        ' A fresh request is built on every call, so concurrent or repeated calls never share
        ' request state. No argument is checked, so a Nothing header or ID is copied into the
        ' request as is.
        Dim inValue As RSBulkMove.rs.GetModelItemPermissionsRequest = New RSBulkMove.rs.GetModelItemPermissionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        ' The CType to the interface is what routes this call to the Implements member above
        ' rather than back to this overload, which has a different signature. Without the cast,
        ' the call would not resolve to the request-object form from this class's public surface.
        Dim retVal As RSBulkMove.rs.GetModelItemPermissionsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetModelItemPermissions(inValue)
        ' Permissions is assigned only after the call returns. If the service faults, the
        ' exception leaves before this line, so the caller's variable keeps whatever it held
        ' before the call.
        Permissions = retVal.Permissions
        ' Only the server-info header is returned; everything else the caller needs has already
        ' been delivered through the ByRef output.
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Task-based request-object form. It forwards to the channel's asynchronous operation without
    ''' awaiting, so the returned Task is the channel's own.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetModelItemPermissionsAsync(ByVal request As RSBulkMove.rs.GetModelItemPermissionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetModelItemPermissionsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetModelItemPermissionsAsync
        Return MyBase.Channel.GetModelItemPermissionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous flattened form. A Task cannot fill ByRef outputs when it is returned, so this
    ''' form hands back the whole response and the caller reads Permissions and ServerInfoHeader
    ''' from it after completion.
    ''' </summary>
    Public Function GetModelItemPermissionsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal ModelItemID As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetModelItemPermissionsResponse)
        Dim inValue As RSBulkMove.rs.GetModelItemPermissionsRequest = New RSBulkMove.rs.GetModelItemPermissionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        ' The Task is returned without being awaited, and no code runs after the call, so
        ' continuation and error handling belong entirely to the caller.
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetModelItemPermissionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for writing security policies on a single model item.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SetModelItemPolicies(ByVal request As RSBulkMove.rs.SetModelItemPoliciesRequest) As RSBulkMove.rs.SetModelItemPoliciesResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetModelItemPolicies
        Return MyBase.Channel.SetModelItemPolicies(request)
    End Function
    
    ''' <summary>
    ''' Flattened write operation. The response carries nothing this method uses besides the header,
    ''' so there is no ByRef output.
    ''' </summary>
    Public Function SetModelItemPolicies(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Policies() As RSBulkMove.rs.Policy) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetModelItemPoliciesRequest = New RSBulkMove.rs.SetModelItemPoliciesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        ' Arrays are reference types, so the request holds the caller's Policies array itself, not
        ' a copy.
        inValue.Policies = Policies
        ' retVal is read only for its header. Success is signalled by the call returning rather
        ' than throwing.
        Dim retVal As RSBulkMove.rs.SetModelItemPoliciesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetModelItemPolicies(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SetModelItemPoliciesAsync(ByVal request As RSBulkMove.rs.SetModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetModelItemPoliciesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetModelItemPoliciesAsync
        Return MyBase.Channel.SetModelItemPoliciesAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous write form. The caller gets the Task of the response and reads the header from
    ''' it after completion.
    ''' </summary>
    Public Function SetModelItemPoliciesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Policies() As RSBulkMove.rs.Policy) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetModelItemPoliciesResponse)
        Dim inValue As RSBulkMove.rs.SetModelItemPoliciesRequest = New RSBulkMove.rs.SetModelItemPoliciesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        ' As in the synchronous form, the request refers to the caller's array rather than a copy
        ' of it.
        inValue.Policies = Policies
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetModelItemPoliciesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for reading the policies of one model item.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetModelItemPolicies(ByVal request As RSBulkMove.rs.GetModelItemPoliciesRequest) As RSBulkMove.rs.GetModelItemPoliciesResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetModelItemPolicies
        Return MyBase.Channel.GetModelItemPolicies(request)
    End Function
    
    ''' <summary>
    ''' Returns two results through ByRef outputs: the policy array and the InheritParent flag.
    ''' Neither incoming value is read.
    ''' </summary>
    Public Function GetModelItemPolicies(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal ModelItemID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Policies() As RSBulkMove.rs.Policy, <System.Runtime.InteropServices.OutAttribute()> ByRef InheritParent As Boolean) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetModelItemPoliciesRequest = New RSBulkMove.rs.GetModelItemPoliciesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Dim retVal As RSBulkMove.rs.GetModelItemPoliciesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetModelItemPolicies(inValue)
        ' The outputs are filled one after another, after the call has succeeded. A fault before
        ' this point leaves both caller variables untouched.
        Policies = retVal.Policies
        ' InheritParent comes straight from the response with no derivation; this layer does not
        ' interpret it.
        InheritParent = retVal.InheritParent
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Unlike its neighbours, this request-object async form is Public and carries no
    ''' EditorBrowsable attribute. It is therefore visible and callable directly on the class, with
    ''' no interface cast.
    ''' </summary>
    Public Function GetModelItemPoliciesAsync(ByVal request As RSBulkMove.rs.GetModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetModelItemPoliciesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetModelItemPoliciesAsync
        Return MyBase.Channel.GetModelItemPoliciesAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-object form for fetching a model definition filtered by perspective.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetUserModel(ByVal request As RSBulkMove.rs.GetUserModelRequest) As RSBulkMove.rs.GetUserModelResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetUserModel
        Return MyBase.Channel.GetUserModel(request)
    End Function
    
    ''' <summary>
    ''' Flattened form. Definition receives the raw byte array from the response, and this layer
    ''' neither parses nor validates those bytes.
    ''' </summary>
    Public Function GetUserModel(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal Perspective As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Definition() As Byte) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetUserModelRequest = New RSBulkMove.rs.GetUserModelRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.Perspective = Perspective
        ' The contract call is made through the interface cast, so the request-object member above
        ' performs the actual channel call.
        Dim retVal As RSBulkMove.rs.GetUserModelResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetUserModel(inValue)
        ' The byte array reference is passed on directly. An empty or Nothing definition from the
        ' service reaches the caller unchanged.
        Definition = retVal.Definition
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetUserModelAsync(ByVal request As RSBulkMove.rs.GetUserModelRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetUserModelResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetUserModelAsync
        Return MyBase.Channel.GetUserModelAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous flattened form. The definition bytes are read from the response's Definition
    ''' property once the Task completes.
    ''' </summary>
    Public Function GetUserModelAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal Perspective As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetUserModelResponse)
        Dim inValue As RSBulkMove.rs.GetUserModelRequest = New RSBulkMove.rs.GetUserModelRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.Perspective = Perspective
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetUserModelAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for the operation that makes a model item take its security from its
    ''' parent.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function InheritModelItemParentSecurity(ByVal request As RSBulkMove.rs.InheritModelItemParentSecurityRequest) As RSBulkMove.rs.InheritModelItemParentSecurityResponse Implements RSBulkMove.rs.ReportingService2010Soap.InheritModelItemParentSecurity
        Return MyBase.Channel.InheritModelItemParentSecurity(request)
    End Function
    
    ''' <summary>
    ''' Flattened form. It takes only the model and item identifiers and returns just the header,
    ''' because the response gives no other value to unpack.
    ''' </summary>
    Public Function InheritModelItemParentSecurity(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal ModelItemID As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.InheritModelItemParentSecurityRequest = New RSBulkMove.rs.InheritModelItemParentSecurityRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Dim retVal As RSBulkMove.rs.InheritModelItemParentSecurityResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).InheritModelItemParentSecurity(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function InheritModelItemParentSecurityAsync(ByVal request As RSBulkMove.rs.InheritModelItemParentSecurityRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.InheritModelItemParentSecurityResponse) Implements RSBulkMove.rs.ReportingService2010Soap.InheritModelItemParentSecurityAsync
        Return MyBase.Channel.InheritModelItemParentSecurityAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form. It returns the Task of the response, which the caller awaits to learn of
    ''' success or a fault.
    ''' </summary>
    Public Function InheritModelItemParentSecurityAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal ModelItemID As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.InheritModelItemParentSecurityResponse)
        Dim inValue As RSBulkMove.rs.InheritModelItemParentSecurityRequest = New RSBulkMove.rs.InheritModelItemParentSecurityRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).InheritModelItemParentSecurityAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for assigning drillthrough reports to a model item.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SetModelDrillthroughReports(ByVal request As RSBulkMove.rs.SetModelDrillthroughReportsRequest) As RSBulkMove.rs.SetModelDrillthroughReportsResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetModelDrillthroughReports
        Return MyBase.Channel.SetModelDrillthroughReports(request)
    End Function
    
    ''' <summary>
    ''' Flattened form. Reports goes into the request by reference, and only the header comes back.
    ''' </summary>
    Public Function SetModelDrillthroughReports(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Reports() As RSBulkMove.rs.ModelDrillthroughReport) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetModelDrillthroughReportsRequest = New RSBulkMove.rs.SetModelDrillthroughReportsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        inValue.Reports = Reports
        Dim retVal As RSBulkMove.rs.SetModelDrillthroughReportsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetModelDrillthroughReports(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SetModelDrillthroughReportsAsync(ByVal request As RSBulkMove.rs.SetModelDrillthroughReportsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetModelDrillthroughReportsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetModelDrillthroughReportsAsync
        Return MyBase.Channel.SetModelDrillthroughReportsAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart. It builds the same request as the synchronous form and returns the
    ''' channel's Task.
    ''' </summary>
    Public Function SetModelDrillthroughReportsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Reports() As RSBulkMove.rs.ModelDrillthroughReport) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetModelDrillthroughReportsResponse)
        Dim inValue As RSBulkMove.rs.SetModelDrillthroughReportsRequest = New RSBulkMove.rs.SetModelDrillthroughReportsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        inValue.Reports = Reports
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetModelDrillthroughReportsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for reading the drillthrough reports assigned to a model item.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ListModelDrillthroughReports(ByVal request As RSBulkMove.rs.ListModelDrillthroughReportsRequest) As RSBulkMove.rs.ListModelDrillthroughReportsResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListModelDrillthroughReports
        Return MyBase.Channel.ListModelDrillthroughReports(request)
    End Function
    
    ''' <summary>
    ''' Reports is output-only. It is set from the response after a successful call and left as it
    ''' was if the call throws.
    ''' </summary>
    Public Function ListModelDrillthroughReports(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal ModelItemID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Reports() As RSBulkMove.rs.ModelDrillthroughReport) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListModelDrillthroughReportsRequest = New RSBulkMove.rs.ListModelDrillthroughReportsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Dim retVal As RSBulkMove.rs.ListModelDrillthroughReportsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListModelDrillthroughReports(inValue)
        Reports = retVal.Reports
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ListModelDrillthroughReportsAsync(ByVal request As RSBulkMove.rs.ListModelDrillthroughReportsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListModelDrillthroughReportsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListModelDrillthroughReportsAsync
        Return MyBase.Channel.ListModelDrillthroughReportsAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form. The report list is read from the response's Reports property.
    ''' </summary>
    Public Function ListModelDrillthroughReportsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal ModelItemID As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListModelDrillthroughReportsResponse)
        Dim inValue As RSBulkMove.rs.ListModelDrillthroughReportsRequest = New RSBulkMove.rs.ListModelDrillthroughReportsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListModelDrillthroughReportsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for listing the children of a model item.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ListModelItemChildren(ByVal request As RSBulkMove.rs.ListModelItemChildrenRequest) As RSBulkMove.rs.ListModelItemChildrenResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListModelItemChildren
        Return MyBase.Channel.ListModelItemChildren(request)
    End Function
    
    ''' <summary>
    ''' Flattened form. Recursive is forwarded to the service unchanged, and the resulting items
    ''' come back through ModelItems.
    ''' </summary>
    Public Function ListModelItemChildren(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Recursive As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef ModelItems() As RSBulkMove.rs.ModelItem) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListModelItemChildrenRequest = New RSBulkMove.rs.ListModelItemChildrenRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        ' The Boolean is copied as given. Any difference between direct and recursive listing is
        ' decided by the service, not here.
        inValue.Recursive = Recursive
        Dim retVal As RSBulkMove.rs.ListModelItemChildrenResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListModelItemChildren(inValue)
        ' The array from the response is handed to the caller as is, with no filtering or sorting
        ' in this layer.
        ModelItems = retVal.ModelItems
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ListModelItemChildrenAsync(ByVal request As RSBulkMove.rs.ListModelItemChildrenRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListModelItemChildrenResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListModelItemChildrenAsync
        Return MyBase.Channel.ListModelItemChildrenAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form with the same four inputs. ModelItems is read from the completed response.
    ''' </summary>
    Public Function ListModelItemChildrenAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, ByVal ModelItemID As String, ByVal Recursive As Boolean) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListModelItemChildrenResponse)
        Dim inValue As RSBulkMove.rs.ListModelItemChildrenRequest = New RSBulkMove.rs.ListModelItemChildrenRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        inValue.ModelItemID = ModelItemID
        inValue.Recursive = Recursive
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListModelItemChildrenAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for an operation whose request carries only the trusted-user header.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ListModelItemTypes(ByVal request As RSBulkMove.rs.ListModelItemTypesRequest) As RSBulkMove.rs.ListModelItemTypesResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListModelItemTypes
        Return MyBase.Channel.ListModelItemTypes(request)
    End Function
    
    ''' <summary>
    ''' Only the header goes into the request. The resulting string array comes back through the
    ''' ByRef output, named after the response property it copies.
    ''' </summary>
    Public Function ListModelItemTypes(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, <System.Runtime.InteropServices.OutAttribute()> ByRef ListModelItemTypesResult() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListModelItemTypesRequest = New RSBulkMove.rs.ListModelItemTypesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.ListModelItemTypesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListModelItemTypes(inValue)
        ListModelItemTypesResult = retVal.ListModelItemTypesResult
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The interface member is implemented under a different name, so on the class itself the name
    ''' ListModelItemTypesAsync refers only to the header-taking overload further down. The
    ''' request-object form is reached through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function rs_ReportingService2010Soap_ListModelItemTypesAsync(ByVal request As RSBulkMove.rs.ListModelItemTypesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListModelItemTypesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListModelItemTypesAsync
        ' Forwards to the channel's ListModelItemTypesAsync, so the odd local name has no effect
        ' on what is sent.
        Return MyBase.Channel.ListModelItemTypesAsync(request)
    End Function
    
    Public Function ListModelItemTypesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListModelItemTypesResponse)
        Dim inValue As RSBulkMove.rs.ListModelItemTypesRequest = New RSBulkMove.rs.ListModelItemTypesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        ' This interface call dispatches to the differently named implementing member above, which
        ' in turn calls the channel. The path is: this overload, then the interface, then the
        ' implementing member, then the channel.
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListModelItemTypesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for listing the perspectives of a model.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ListModelPerspectives(ByVal request As RSBulkMove.rs.ListModelPerspectivesRequest) As RSBulkMove.rs.ListModelPerspectivesResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListModelPerspectives
        Return MyBase.Channel.ListModelPerspectives(request)
    End Function
    
    ''' <summary>
    ''' Flattened form. It needs only the model identifier, and ModelCatalogItems is filled from the
    ''' response after a successful call.
    ''' </summary>
    Public Function ListModelPerspectives(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ModelCatalogItems() As RSBulkMove.rs.ModelCatalogItem) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListModelPerspectivesRequest = New RSBulkMove.rs.ListModelPerspectivesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        Dim retVal As RSBulkMove.rs.ListModelPerspectivesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListModelPerspectives(inValue)
        ModelCatalogItems = retVal.ModelCatalogItems
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ListModelPerspectivesAsync(ByVal request As RSBulkMove.rs.ListModelPerspectivesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListModelPerspectivesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListModelPerspectivesAsync
        Return MyBase.Channel.ListModelPerspectivesAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form. The caller reads ModelCatalogItems from the completed response.
    ''' </summary>
    Public Function ListModelPerspectivesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListModelPerspectivesResponse)
        Dim inValue As RSBulkMove.rs.ListModelPerspectivesRequest = New RSBulkMove.rs.ListModelPerspectivesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListModelPerspectivesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for regenerating a model.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function RegenerateModel(ByVal request As RSBulkMove.rs.RegenerateModelRequest) As RSBulkMove.rs.RegenerateModelResponse Implements RSBulkMove.rs.ReportingService2010Soap.RegenerateModel
        Return MyBase.Channel.RegenerateModel(request)
    End Function
    
    ''' <summary>
    ''' Any warnings the service returns arrive through the Warnings output. The method returns
    ''' normally even when that array is non-empty, so callers must inspect it themselves.
    ''' </summary>
    Public Function RegenerateModel(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Warnings() As RSBulkMove.rs.Warning) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.RegenerateModelRequest = New RSBulkMove.rs.RegenerateModelRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        Dim retVal As RSBulkMove.rs.RegenerateModelResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).RegenerateModel(inValue)
        ' Warnings is assigned only after the call succeeds. A fault leaves the caller's variable
        ' unchanged.
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function RegenerateModelAsync(ByVal request As RSBulkMove.rs.RegenerateModelRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.RegenerateModelResponse) Implements RSBulkMove.rs.ReportingService2010Soap.RegenerateModelAsync
        Return MyBase.Channel.RegenerateModelAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form. Warnings are read from the response's Warnings property, not through an
    ''' out parameter.
    ''' </summary>
    Public Function RegenerateModelAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.RegenerateModelResponse)
        Dim inValue As RSBulkMove.rs.RegenerateModelRequest = New RSBulkMove.rs.RegenerateModelRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).RegenerateModelAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for removing model-item policies.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function RemoveAllModelItemPolicies(ByVal request As RSBulkMove.rs.RemoveAllModelItemPoliciesRequest) As RSBulkMove.rs.RemoveAllModelItemPoliciesResponse Implements RSBulkMove.rs.ReportingService2010Soap.RemoveAllModelItemPolicies
        Return MyBase.Channel.RemoveAllModelItemPolicies(request)
    End Function
    
    ''' <summary>
    ''' The request carries only the header and the model, with no item identifier. Whatever the
    ''' operation covers, it is chosen by the model alone.
    ''' </summary>
    Public Function RemoveAllModelItemPolicies(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.RemoveAllModelItemPoliciesRequest = New RSBulkMove.rs.RemoveAllModelItemPoliciesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        Dim retVal As RSBulkMove.rs.RemoveAllModelItemPoliciesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).RemoveAllModelItemPolicies(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function RemoveAllModelItemPoliciesAsync(ByVal request As RSBulkMove.rs.RemoveAllModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.RemoveAllModelItemPoliciesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.RemoveAllModelItemPoliciesAsync
        Return MyBase.Channel.RemoveAllModelItemPoliciesAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form with the same two inputs. Completion of the Task is the only success
    ''' signal.
    ''' </summary>
    Public Function RemoveAllModelItemPoliciesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Model As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.RemoveAllModelItemPoliciesResponse)
        Dim inValue As RSBulkMove.rs.RemoveAllModelItemPoliciesRequest = New RSBulkMove.rs.RemoveAllModelItemPoliciesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Model = Model
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).RemoveAllModelItemPoliciesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for creating a shared schedule.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CreateSchedule(ByVal request As RSBulkMove.rs.CreateScheduleRequest) As RSBulkMove.rs.CreateScheduleResponse Implements RSBulkMove.rs.ReportingService2010Soap.CreateSchedule
        Return MyBase.Channel.CreateSchedule(request)
    End Function
    
    ''' <summary>
    ''' Flattened form. Name, definition and site URL go into the request, and the identifier the
    ''' service assigns comes back through ScheduleID.
    ''' </summary>
    Public Function CreateSchedule(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Name As String, ByVal ScheduleDefinition As RSBulkMove.rs.ScheduleDefinition, ByVal SiteUrl As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ScheduleID As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.CreateScheduleRequest = New RSBulkMove.rs.CreateScheduleRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Name = Name
        inValue.ScheduleDefinition = ScheduleDefinition
        ' SiteUrl is copied as given, Nothing included. No default is applied in this layer.
        inValue.SiteUrl = SiteUrl
        Dim retVal As RSBulkMove.rs.CreateScheduleResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateSchedule(inValue)
        ' This ScheduleID is the value that DeleteSchedule and GetScheduleProperties below take as
        ' input, so callers that manage schedules keep it from here or obtain it from
        ' ListSchedules.
        ScheduleID = retVal.ScheduleID
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CreateScheduleAsync(ByVal request As RSBulkMove.rs.CreateScheduleRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateScheduleResponse) Implements RSBulkMove.rs.ReportingService2010Soap.CreateScheduleAsync
        Return MyBase.Channel.CreateScheduleAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form. The new identifier is read from the completed response's ScheduleID
    ''' property.
    ''' </summary>
    Public Function CreateScheduleAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Name As String, ByVal ScheduleDefinition As RSBulkMove.rs.ScheduleDefinition, ByVal SiteUrl As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateScheduleResponse)
        Dim inValue As RSBulkMove.rs.CreateScheduleRequest = New RSBulkMove.rs.CreateScheduleRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Name = Name
        inValue.ScheduleDefinition = ScheduleDefinition
        inValue.SiteUrl = SiteUrl
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateScheduleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for deleting a schedule by identifier.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DeleteSchedule(ByVal request As RSBulkMove.rs.DeleteScheduleRequest) As RSBulkMove.rs.DeleteScheduleResponse Implements RSBulkMove.rs.ReportingService2010Soap.DeleteSchedule
        Return MyBase.Channel.DeleteSchedule(request)
    End Function
    
    ''' <summary>
    ''' Flattened form. It needs only the identifier produced by CreateSchedule or found through
    ''' ListSchedules, and returns just the header.
    ''' </summary>
    Public Function DeleteSchedule(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ScheduleID As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.DeleteScheduleRequest = New RSBulkMove.rs.DeleteScheduleRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ScheduleID = ScheduleID
        Dim retVal As RSBulkMove.rs.DeleteScheduleResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).DeleteSchedule(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DeleteScheduleAsync(ByVal request As RSBulkMove.rs.DeleteScheduleRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteScheduleResponse) Implements RSBulkMove.rs.ReportingService2010Soap.DeleteScheduleAsync
        Return MyBase.Channel.DeleteScheduleAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form. It returns the Task of the delete response.
    ''' </summary>
    Public Function DeleteScheduleAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteScheduleResponse)
        Dim inValue As RSBulkMove.rs.DeleteScheduleRequest = New RSBulkMove.rs.DeleteScheduleRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ScheduleID = ScheduleID
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).DeleteScheduleAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for listing schedules.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ListSchedules(ByVal request As RSBulkMove.rs.ListSchedulesRequest) As RSBulkMove.rs.ListSchedulesResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListSchedules
        Return MyBase.Channel.ListSchedules(request)
    End Function
    
    ''' <summary>
    ''' SiteUrl is the only filter input, and the schedules come back through the Schedules output
    ''' array.
    ''' </summary>
    Public Function ListSchedules(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal SiteUrl As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Schedules() As RSBulkMove.rs.Schedule) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListSchedulesRequest = New RSBulkMove.rs.ListSchedulesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.SiteUrl = SiteUrl
        Dim retVal As RSBulkMove.rs.ListSchedulesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListSchedules(inValue)
        ' The array is passed on unchanged. An empty result stays empty or Nothing exactly as the
        ' service returned it.
        Schedules = retVal.Schedules
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ListSchedulesAsync(ByVal request As RSBulkMove.rs.ListSchedulesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListSchedulesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListSchedulesAsync
        Return MyBase.Channel.ListSchedulesAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form. Schedules is read from the completed response.
    ''' </summary>
    Public Function ListSchedulesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal SiteUrl As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListSchedulesResponse)
        Dim inValue As RSBulkMove.rs.ListSchedulesRequest = New RSBulkMove.rs.ListSchedulesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.SiteUrl = SiteUrl
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListSchedulesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for reading a single schedule.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetScheduleProperties(ByVal request As RSBulkMove.rs.GetSchedulePropertiesRequest) As RSBulkMove.rs.GetSchedulePropertiesResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetScheduleProperties
        Return MyBase.Channel.GetScheduleProperties(request)
    End Function
    
    ''' <summary>
    ''' Unlike ListSchedules, this returns one Schedule object rather than an array, selected by
    ''' ScheduleID.
    ''' </summary>
    Public Function GetScheduleProperties(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ScheduleID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Schedule As RSBulkMove.rs.Schedule) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetSchedulePropertiesRequest = New RSBulkMove.rs.GetSchedulePropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ScheduleID = ScheduleID
        Dim retVal As RSBulkMove.rs.GetSchedulePropertiesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetScheduleProperties(inValue)
        Schedule = retVal.Schedule
        Return retVal.ServerInfoHeader
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetSchedulePropertiesAsync(ByVal request As RSBulkMove.rs.GetSchedulePropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetSchedulePropertiesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetSchedulePropertiesAsync
        Return MyBase.Channel.GetSchedulePropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form. The Schedule is read from the completed response.
    ''' </summary>
    Public Function GetSchedulePropertiesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ScheduleID As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetSchedulePropertiesResponse)
        Dim inValue As RSBulkMove.rs.GetSchedulePropertiesRequest = New RSBulkMove.rs.GetSchedulePropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ScheduleID = ScheduleID
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetSchedulePropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for an operation whose request carries only the trusted-user header.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function ListScheduleStates(ByVal request As RSBulkMove.rs.ListScheduleStatesRequest) As RSBulkMove.rs.ListScheduleStatesResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListScheduleStates
        Return MyBase.Channel.ListScheduleStates(request)
    End Function
    
    ''' <summary>
    ''' The string array result is copied into the ByRef output after the call, mirroring
    ''' ListModelItemTypes.
    ''' </summary>
    Public Function ListScheduleStates(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, <System.Runtime.InteropServices.OutAttribute()> ByRef ListScheduleStatesResult() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListScheduleStatesRequest = New RSBulkMove.rs.ListScheduleStatesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.ListScheduleStatesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListScheduleStates(inValue)
        ListScheduleStatesResult = retVal.ListScheduleStatesResult
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' As with ListModelItemTypes, the implementing member has a different name, so the class-level
    ''' name ListScheduleStatesAsync belongs to the header-only overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function rs_ReportingService2010Soap_ListScheduleStatesAsync(ByVal request As RSBulkMove.rs.ListScheduleStatesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListScheduleStatesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListScheduleStatesAsync
        Return MyBase.Channel.ListScheduleStatesAsync(request)
    End Function
    
    Public Function ListScheduleStatesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListScheduleStatesResponse)
        Dim inValue As RSBulkMove.rs.ListScheduleStatesRequest = New RSBulkMove.rs.ListScheduleStatesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        ' This interface call dispatches to the renamed implementing member, which forwards to the
        ' channel.
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListScheduleStatesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for pausing a schedule. It forwards the request to the channel and
    ''' returns its response unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function PauseSchedule(ByVal request As RSBulkMove.rs.PauseScheduleRequest) As RSBulkMove.rs.PauseScheduleResponse Implements RSBulkMove.rs.ReportingService2010Soap.PauseSchedule
        Return MyBase.Channel.PauseSchedule(request)
    End Function
End Class
