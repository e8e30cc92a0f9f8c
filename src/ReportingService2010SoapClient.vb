' Wraps the ReportingService2010Soap service contract in a WCF client that exposes its operations
' both as request-object methods and as plain parameter-list overloads, each in synchronous and
' Task-based forms. Every method that takes a request object implements the contract and hands
' that message straight to the channel ClientBase builds from the endpoint chosen at construction.
' The parameter-list overloads fill a fresh request object, call back through the contract-typed
' view of this instance so control lands in those request-object methods, then copy response
' fields into ByRef arguments and return the ServerInfoHeader. The parameter-list Async overloads
' take the same path but return the Task untouched. No fields are declared here; all connection
' state lives in ClientBase.
Option Strict On
Option Explicit On


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
 Partial Public Class ReportingService2010SoapClient
    Inherits System.ServiceModel.ClientBase(Of RSBulkMove.rs.ReportingService2010Soap)
    Implements RSBulkMove.rs.ReportingService2010Soap
    
    ''' <summary>
    ''' Uses the client endpoint from configuration for this contract, so the application's config
    ''' must supply one; with none, or with several and no name given, ClientBase fails here rather
    ''' than at the first call.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the named endpoint element from configuration, which lets one config file hold several
    ''' report servers and the caller choose between them by name.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviours from the named configuration endpoint but replaces its address
    ''' with the given string, which ClientBase parses as a URI, so a malformed address fails at
    ''' construction.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string form, except the caller supplies a ready EndpointAddress, which can also
    ''' carry identity and headers that a bare string cannot.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration at all: the binding and address passed in fully define the endpoint,
    ''' which suits code that builds its connection settings at run time.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Lowest layer for this operation: passes the whole request message to the channel with no
    ''' checks or changes, and any fault or communication error from the service surfaces unchanged
    ''' to the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateCatalogItem(ByVal request As RSBulkMove.rs.CreateCatalogItemRequest) As RSBulkMove.rs.CreateCatalogItemResponse Implements RSBulkMove.rs.ReportingService2010Soap.CreateCatalogItem
        Return MyBase.Channel.CreateCatalogItem(request)
    End Function
    
    ''' <summary>
    ''' Convenience form: callers pass the item fields directly and get ItemInfo and Warnings back
    ''' through ByRef arguments, while the return value is only the server header.
    ''' </summary>
    Public Function CreateCatalogItem(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemType As String, ByVal Name As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition() As Byte, ByVal Properties() As RSBulkMove.rs.Property, ByRef ItemInfo As RSBulkMove.rs.CatalogItem, ByRef Warnings() As RSBulkMove.rs.Warning) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.CreateCatalogItemRequest = New RSBulkMove.rs.CreateCatalogItemRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemType = ItemType
        inValue.Name = Name
        inValue.Parent = Parent
        inValue.Overwrite = Overwrite
        inValue.Definition = Definition
        inValue.Properties = Properties
        ' Calls through the contract interface rather than the channel, so the request passes
        ' through the request-object implementation above and any change made there also applies
        ' to this overload.
        Dim retVal As RSBulkMove.rs.CreateCatalogItemResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateCatalogItem(inValue)
        ' ItemInfo and Warnings are written only after the call returns; if the service call
        ' throws, both ByRef arguments keep whatever the caller passed in.
        ItemInfo = retVal.ItemInfo
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task as is; awaiting it yields the full response, from which the
    ''' caller reads ItemInfo, Warnings and the header itself.
    ''' </summary>
    Public Function CreateCatalogItemAsync(ByVal request As RSBulkMove.rs.CreateCatalogItemRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateCatalogItemResponse) Implements RSBulkMove.rs.ReportingService2010Soap.CreateCatalogItemAsync
        Return MyBase.Channel.CreateCatalogItemAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-object form of the definition upload; hands the message to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetItemDefinition(ByVal request As RSBulkMove.rs.SetItemDefinitionRequest) As RSBulkMove.rs.SetItemDefinitionResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetItemDefinition
        Return MyBase.Channel.SetItemDefinition(request)
    End Function
    
    ''' <summary>
    ''' Replaces the definition of the item at ItemPath with the given bytes and optional
    ''' properties; only Warnings come back besides the header.
    ''' </summary>
    Public Function SetItemDefinition(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Definition() As Byte, ByVal Properties() As RSBulkMove.rs.Property, ByRef Warnings() As RSBulkMove.rs.Warning) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetItemDefinitionRequest = New RSBulkMove.rs.SetItemDefinitionRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Definition = Definition
        inValue.Properties = Properties
        ' Same interface round trip as in CreateCatalogItem, so the request-object method above is
        ' the single place that reaches the channel.
        Dim retVal As RSBulkMove.rs.SetItemDefinitionResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetItemDefinition(inValue)
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form; the returned Task completes with the raw response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetItemDefinitionAsync(ByVal request As RSBulkMove.rs.SetItemDefinitionRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemDefinitionResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetItemDefinitionAsync
        Return MyBase.Channel.SetItemDefinitionAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous overload, but cannot fill ByRef outputs from a
    ''' Task, so Warnings must be read from the response once the Task completes.
    ''' </summary>
    Public Function SetItemDefinitionAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Definition() As Byte, ByVal Properties() As RSBulkMove.rs.Property) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemDefinitionResponse)
        Dim inValue As RSBulkMove.rs.SetItemDefinitionRequest = New RSBulkMove.rs.SetItemDefinitionRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Definition = Definition
        inValue.Properties = Properties
        ' The Task is returned without awaiting, so a service fault appears only when the caller
        ' awaits or inspects it, not when this method returns.
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetItemDefinitionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the definition download.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemDefinition(ByVal request As RSBulkMove.rs.GetItemDefinitionRequest) As RSBulkMove.rs.GetItemDefinitionResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetItemDefinition
        Return MyBase.Channel.GetItemDefinition(request)
    End Function
    
    ''' <summary>
    ''' Fetches the stored definition of one item as raw bytes through the ByRef Definition
    ''' argument; the bytes are handed over exactly as the response carries them, with no decoding.
    ''' </summary>
    Public Function GetItemDefinition(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByRef Definition() As Byte) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetItemDefinitionRequest = New RSBulkMove.rs.GetItemDefinitionRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        ' The request holds only the trusted-user header and the path; no other input affects
        ' which definition is returned.
        Dim retVal As RSBulkMove.rs.GetItemDefinitionResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemDefinition(inValue)
        ' Definition is overwritten only on success; a failed call leaves the caller's array as it
        ' was.
        Definition = retVal.Definition
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form; passes the Task from the channel straight back.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemDefinitionAsync(ByVal request As RSBulkMove.rs.GetItemDefinitionRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemDefinitionResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetItemDefinitionAsync
        Return MyBase.Channel.GetItemDefinitionAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based download; the bytes sit in the response's Definition field once the Task
    ''' completes.
    ''' </summary>
    Public Function GetItemDefinitionAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemDefinitionResponse)
        Dim inValue As RSBulkMove.rs.GetItemDefinitionRequest = New RSBulkMove.rs.GetItemDefinitionRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemDefinitionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the item type lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemType(ByVal request As RSBulkMove.rs.GetItemTypeRequest) As RSBulkMove.rs.GetItemTypeResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetItemType
        Return MyBase.Channel.GetItemType(request)
    End Function
    
    ''' <summary>
    ''' Looks up what kind of catalog item lives at ItemPath and returns the type name as a string
    ''' through the ByRef Type argument.
    ''' </summary>
    Public Function GetItemType(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByRef Type As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetItemTypeRequest = New RSBulkMove.rs.GetItemTypeRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.GetItemTypeResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemType(inValue)
        ' The type name is copied verbatim from the response; this code neither checks nor maps
        ' it, so callers compare against the server's own strings.
        Type = retVal.Type
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form of the type lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemTypeAsync(ByVal request As RSBulkMove.rs.GetItemTypeRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemTypeResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetItemTypeAsync
        Return MyBase.Channel.GetItemTypeAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based type lookup; read the Type field of the completed response.
    ''' </summary>
    Public Function GetItemTypeAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemTypeResponse)
        Dim inValue As RSBulkMove.rs.GetItemTypeRequest = New RSBulkMove.rs.GetItemTypeRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemTypeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of item deletion.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteItem(ByVal request As RSBulkMove.rs.DeleteItemRequest) As RSBulkMove.rs.DeleteItemResponse Implements RSBulkMove.rs.ReportingService2010Soap.DeleteItem
        Return MyBase.Channel.DeleteItem(request)
    End Function
    
    ''' <summary>
    ''' Deletes the item at ItemPath; the operation has no payload in its response beyond the
    ''' header.
    ''' </summary>
    Public Function DeleteItem(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.DeleteItemRequest = New RSBulkMove.rs.DeleteItemRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        ' The response is kept only to pull out the header, so the call's sole visible effect on
        ' the client side is either that header or an exception.
        Dim retVal As RSBulkMove.rs.DeleteItemResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).DeleteItem(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form of deletion.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteItemAsync(ByVal request As RSBulkMove.rs.DeleteItemRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteItemResponse) Implements RSBulkMove.rs.ReportingService2010Soap.DeleteItemAsync
        Return MyBase.Channel.DeleteItemAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based deletion; the Task carries the response with just the header.
    ''' </summary>
    Public Function DeleteItemAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteItemResponse)
        Dim inValue As RSBulkMove.rs.DeleteItemRequest = New RSBulkMove.rs.DeleteItemRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).DeleteItemAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the move operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveItem(ByVal request As RSBulkMove.rs.MoveItemRequest) As RSBulkMove.rs.MoveItemResponse Implements RSBulkMove.rs.ReportingService2010Soap.MoveItem
        Return MyBase.Channel.MoveItem(request)
    End Function
    
    ''' <summary>
    ''' Moves the item at ItemPath to Target; both are plain strings, so swapping the two arguments
    ''' compiles without complaint and sends a move in the wrong direction.
    ''' </summary>
    Public Function MoveItem(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Target As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.MoveItemRequest = New RSBulkMove.rs.MoveItemRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Target = Target
        ' As with deletion, only the header is taken from the response.
        Dim retVal As RSBulkMove.rs.MoveItemResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).MoveItem(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form of the move.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MoveItemAsync(ByVal request As RSBulkMove.rs.MoveItemRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.MoveItemResponse) Implements RSBulkMove.rs.ReportingService2010Soap.MoveItemAsync
        Return MyBase.Channel.MoveItemAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based move with the same argument order as the synchronous overload: source path first,
    ''' then target.
    ''' </summary>
    Public Function MoveItemAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Target As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.MoveItemResponse)
        Dim inValue As RSBulkMove.rs.MoveItemRequest = New RSBulkMove.rs.MoveItemRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Target = Target
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).MoveItemAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the security inheritance call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InheritParentSecurity(ByVal request As RSBulkMove.rs.InheritParentSecurityRequest) As RSBulkMove.rs.InheritParentSecurityResponse Implements RSBulkMove.rs.ReportingService2010Soap.InheritParentSecurity
        Return MyBase.Channel.InheritParentSecurity(request)
    End Function
    
    ''' <summary>
    ''' Sends only the item path; the response carries nothing but the header, which is returned.
    ''' </summary>
    Public Function InheritParentSecurity(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.InheritParentSecurityRequest = New RSBulkMove.rs.InheritParentSecurityRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.InheritParentSecurityResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).InheritParentSecurity(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form of the security inheritance call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InheritParentSecurityAsync(ByVal request As RSBulkMove.rs.InheritParentSecurityRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.InheritParentSecurityResponse) Implements RSBulkMove.rs.ReportingService2010Soap.InheritParentSecurityAsync
        Return MyBase.Channel.InheritParentSecurityAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based form; the Task carries the response with just the header.
    ''' </summary>
    Public Function InheritParentSecurityAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.InheritParentSecurityResponse)
        Dim inValue As RSBulkMove.rs.InheritParentSecurityRequest = New RSBulkMove.rs.InheritParentSecurityRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).InheritParentSecurityAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the history listing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListItemHistory(ByVal request As RSBulkMove.rs.ListItemHistoryRequest) As RSBulkMove.rs.ListItemHistoryResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListItemHistory
        Return MyBase.Channel.ListItemHistory(request)
    End Function
    
    ''' <summary>
    ''' Returns the history snapshots for one item through the ByRef ItemHistory array.
    ''' </summary>
    Public Function ListItemHistory(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByRef ItemHistory() As RSBulkMove.rs.ItemHistorySnapshot) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListItemHistoryRequest = New RSBulkMove.rs.ListItemHistoryRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.ListItemHistoryResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListItemHistory(inValue)
        ' The snapshot array is assigned straight from the response, so whatever the response
        ' holds, including no array at all, is what the caller receives.
        ItemHistory = retVal.ItemHistory
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form of the history listing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListItemHistoryAsync(ByVal request As RSBulkMove.rs.ListItemHistoryRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListItemHistoryResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListItemHistoryAsync
        Return MyBase.Channel.ListItemHistoryAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based history listing; snapshots are on the completed response.
    ''' </summary>
    Public Function ListItemHistoryAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListItemHistoryResponse)
        Dim inValue As RSBulkMove.rs.ListItemHistoryRequest = New RSBulkMove.rs.ListItemHistoryRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListItemHistoryAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of child listing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListChildren(ByVal request As RSBulkMove.rs.ListChildrenRequest) As RSBulkMove.rs.ListChildrenResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListChildren
        Return MyBase.Channel.ListChildren(request)
    End Function
    
    ''' <summary>
    ''' Lists catalog items under ItemPath; Recursive is passed through untouched and decides on the
    ''' server whether only direct children or the whole subtree come back.
    ''' </summary>
    Public Function ListChildren(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Recursive As Boolean, ByRef CatalogItems() As RSBulkMove.rs.CatalogItem) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListChildrenRequest = New RSBulkMove.rs.ListChildrenRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Recursive = Recursive
        Dim retVal As RSBulkMove.rs.ListChildrenResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListChildren(inValue)
        ' CatalogItems is filled only after a successful call, so a caller looping over it after
        ' an exception still sees its old value.
        CatalogItems = retVal.CatalogItems
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form of child listing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListChildrenAsync(ByVal request As RSBulkMove.rs.ListChildrenRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListChildrenResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListChildrenAsync
        Return MyBase.Channel.ListChildrenAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based child listing with the same Recursive flag; results are in the CatalogItems field
    ''' of the response.
    ''' </summary>
    Public Function ListChildrenAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Recursive As Boolean) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListChildrenResponse)
        Dim inValue As RSBulkMove.rs.ListChildrenRequest = New RSBulkMove.rs.ListChildrenRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Recursive = Recursive
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListChildrenAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the dependent-item listing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListDependentItems(ByVal request As RSBulkMove.rs.ListDependentItemsRequest) As RSBulkMove.rs.ListDependentItemsResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListDependentItems
        Return MyBase.Channel.ListDependentItems(request)
    End Function
    
    ''' <summary>
    ''' Lists items that depend on the item at ItemPath and hands them back through the ByRef
    ''' CatalogItems array.
    ''' </summary>
    Public Function ListDependentItems(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByRef CatalogItems() As RSBulkMove.rs.CatalogItem) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListDependentItemsRequest = New RSBulkMove.rs.ListDependentItemsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.ListDependentItemsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListDependentItems(inValue)
        CatalogItems = retVal.CatalogItems
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form of the dependent-item listing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListDependentItemsAsync(ByVal request As RSBulkMove.rs.ListDependentItemsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListDependentItemsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListDependentItemsAsync
        Return MyBase.Channel.ListDependentItemsAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based dependent-item listing; read CatalogItems from the completed response.
    ''' </summary>
    Public Function ListDependentItemsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListDependentItemsResponse)
        Dim inValue As RSBulkMove.rs.ListDependentItemsRequest = New RSBulkMove.rs.ListDependentItemsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListDependentItemsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the search call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FindItems(ByVal request As RSBulkMove.rs.FindItemsRequest) As RSBulkMove.rs.FindItemsResponse Implements RSBulkMove.rs.ReportingService2010Soap.FindItems
        Return MyBase.Channel.FindItems(request)
    End Function
    
    ''' <summary>
    ''' Searches under Folder; BooleanOperator decides how the SearchConditions are combined, and
    ''' SearchOptions travel alongside them, all forwarded as given with no local validation.
    ''' </summary>
    Public Function FindItems(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Folder As String, ByVal BooleanOperator As RSBulkMove.rs.BooleanOperatorEnum, ByVal SearchOptions() As RSBulkMove.rs.Property, ByVal SearchConditions() As RSBulkMove.rs.SearchCondition, ByRef Items() As RSBulkMove.rs.CatalogItem) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.FindItemsRequest = New RSBulkMove.rs.FindItemsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Folder = Folder
        inValue.BooleanOperator = BooleanOperator
        inValue.SearchOptions = SearchOptions
        inValue.SearchConditions = SearchConditions
        ' All five inputs are set on the request before this single call; none are merged or
        ' defaulted here, so an unset argument reaches the service as whatever the caller passed.
        Dim retVal As RSBulkMove.rs.FindItemsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).FindItems(inValue)
        ' Matches come back in Items; note the response field is named Items here, not
        ' CatalogItems as in the listing calls.
        Items = retVal.Items
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form of the search.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function FindItemsAsync(ByVal request As RSBulkMove.rs.FindItemsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.FindItemsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.FindItemsAsync
        Return MyBase.Channel.FindItemsAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based search; same inputs as the synchronous overload, with matches in the response's
    ''' Items field.
    ''' </summary>
    Public Function FindItemsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Folder As String, ByVal BooleanOperator As RSBulkMove.rs.BooleanOperatorEnum, ByVal SearchOptions() As RSBulkMove.rs.Property, ByVal SearchConditions() As RSBulkMove.rs.SearchCondition) As System.Threading.Tasks.Task(Of RSBulkMove.rs.FindItemsResponse)
        Dim inValue As RSBulkMove.rs.FindItemsRequest = New RSBulkMove.rs.FindItemsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Folder = Folder
        inValue.BooleanOperator = BooleanOperator
        inValue.SearchOptions = SearchOptions
        inValue.SearchConditions = SearchConditions
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).FindItemsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the parent listing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListParents(ByVal request As RSBulkMove.rs.ListParentsRequest) As RSBulkMove.rs.ListParentsResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListParents
        Return MyBase.Channel.ListParents(request)
    End Function
    
    ''' <summary>
    ''' Returns the items above ItemPath through the ByRef ListParentsResult array.
    ''' </summary>
    Public Function ListParents(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByRef ListParentsResult() As RSBulkMove.rs.CatalogItem) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListParentsRequest = New RSBulkMove.rs.ListParentsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.ListParentsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListParents(inValue)
        ListParentsResult = retVal.ListParentsResult
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form of the parent listing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListParentsAsync(ByVal request As RSBulkMove.rs.ListParentsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListParentsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListParentsAsync
        Return MyBase.Channel.ListParentsAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based parent listing; results are in ListParentsResult on the response.
    ''' </summary>
    Public Function ListParentsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListParentsResponse)
        Dim inValue As RSBulkMove.rs.ListParentsRequest = New RSBulkMove.rs.ListParentsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListParentsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of folder creation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateFolder(ByVal request As RSBulkMove.rs.CreateFolderRequest) As RSBulkMove.rs.CreateFolderResponse Implements RSBulkMove.rs.ReportingService2010Soap.CreateFolder
        Return MyBase.Channel.CreateFolder(request)
    End Function
    
    ''' <summary>
    ''' Creates a folder named Folder inside Parent with optional properties; both names are
    ''' strings, so their order must be kept: new name first, then the containing path.
    ''' </summary>
    Public Function CreateFolder(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Folder As String, ByVal Parent As String, ByVal Properties() As RSBulkMove.rs.Property, ByRef ItemInfo As RSBulkMove.rs.CatalogItem) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.CreateFolderRequest = New RSBulkMove.rs.CreateFolderRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Folder = Folder
        inValue.Parent = Parent
        inValue.Properties = Properties
        Dim retVal As RSBulkMove.rs.CreateFolderResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateFolder(inValue)
        ' ItemInfo receives the server's description of the created folder, and only when the call
        ' succeeds.
        ItemInfo = retVal.ItemInfo
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form of folder creation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateFolderAsync(ByVal request As RSBulkMove.rs.CreateFolderRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateFolderResponse) Implements RSBulkMove.rs.ReportingService2010Soap.CreateFolderAsync
        Return MyBase.Channel.CreateFolderAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based folder creation; the created folder's ItemInfo is on the completed response.
    ''' </summary>
    Public Function CreateFolderAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Folder As String, ByVal Parent As String, ByVal Properties() As RSBulkMove.rs.Property) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateFolderResponse)
        Dim inValue As RSBulkMove.rs.CreateFolderRequest = New RSBulkMove.rs.CreateFolderRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Folder = Folder
        inValue.Parent = Parent
        inValue.Properties = Properties
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateFolderAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of property update.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetProperties(ByVal request As RSBulkMove.rs.SetPropertiesRequest) As RSBulkMove.rs.SetPropertiesResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetProperties
        Return MyBase.Channel.SetProperties(request)
    End Function
    
    ''' <summary>
    ''' Writes the given properties onto the item at ItemPath; nothing but the header is returned.
    ''' </summary>
    Public Function SetProperties(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Properties() As RSBulkMove.rs.Property) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetPropertiesRequest = New RSBulkMove.rs.SetPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Properties = Properties
        Dim retVal As RSBulkMove.rs.SetPropertiesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form of property update.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetPropertiesAsync(ByVal request As RSBulkMove.rs.SetPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetPropertiesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetPropertiesAsync
        Return MyBase.Channel.SetPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based property update; the response holds only the header.
    ''' </summary>
    Public Function SetPropertiesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Properties() As RSBulkMove.rs.Property) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetPropertiesResponse)
        Dim inValue As RSBulkMove.rs.SetPropertiesRequest = New RSBulkMove.rs.SetPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Properties = Properties
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetPropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of property retrieval.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetProperties(ByVal request As RSBulkMove.rs.GetPropertiesRequest) As RSBulkMove.rs.GetPropertiesResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetProperties
        Return MyBase.Channel.GetProperties(request)
    End Function
    
    ''' <summary>
    ''' The only operation here with an ItemNamespaceHeader, passed first; Properties names what to
    ''' fetch and Values receives what the service returns.
    ''' </summary>
    Public Function GetProperties(ByVal ItemNamespaceHeader As RSBulkMove.rs.ItemNamespaceHeader, ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Properties() As RSBulkMove.rs.Property, ByRef Values() As RSBulkMove.rs.Property) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetPropertiesRequest = New RSBulkMove.rs.GetPropertiesRequest()
        inValue.ItemNamespaceHeader = ItemNamespaceHeader
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Properties = Properties
        Dim retVal As RSBulkMove.rs.GetPropertiesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetProperties(inValue)
        ' Values is a separate ByRef array from the Properties input, so the request array is
        ' never overwritten with the results.
        Values = retVal.Values
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form of property retrieval.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetPropertiesAsync(ByVal request As RSBulkMove.rs.GetPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetPropertiesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetPropertiesAsync
        Return MyBase.Channel.GetPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based retrieval with both headers set on the request; results are in the Values field
    ''' of the response.
    ''' </summary>
    Public Function GetPropertiesAsync(ByVal ItemNamespaceHeader As RSBulkMove.rs.ItemNamespaceHeader, ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal Properties() As RSBulkMove.rs.Property) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetPropertiesResponse)
        Dim inValue As RSBulkMove.rs.GetPropertiesRequest = New RSBulkMove.rs.GetPropertiesRequest()
        inValue.ItemNamespaceHeader = ItemNamespaceHeader
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.Properties = Properties
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetPropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of reference update.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetItemReferences(ByVal request As RSBulkMove.rs.SetItemReferencesRequest) As RSBulkMove.rs.SetItemReferencesResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetItemReferences
        Return MyBase.Channel.SetItemReferences(request)
    End Function
    
    ''' <summary>
    ''' Sets the references of the item at ItemPath from the ItemReferences array; only the header
    ''' comes back.
    ''' </summary>
    Public Function SetItemReferences(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal ItemReferences() As RSBulkMove.rs.ItemReference) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetItemReferencesRequest = New RSBulkMove.rs.SetItemReferencesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.ItemReferences = ItemReferences
        Dim retVal As RSBulkMove.rs.SetItemReferencesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetItemReferences(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form of reference update.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetItemReferencesAsync(ByVal request As RSBulkMove.rs.SetItemReferencesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemReferencesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetItemReferencesAsync
        Return MyBase.Channel.SetItemReferencesAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based reference update; the Task carries only the header.
    ''' </summary>
    Public Function SetItemReferencesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal ItemReferences() As RSBulkMove.rs.ItemReference) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemReferencesResponse)
        Dim inValue As RSBulkMove.rs.SetItemReferencesRequest = New RSBulkMove.rs.SetItemReferencesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.ItemReferences = ItemReferences
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetItemReferencesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of reference retrieval.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemReferences(ByVal request As RSBulkMove.rs.GetItemReferencesRequest) As RSBulkMove.rs.GetItemReferencesResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetItemReferences
        Return MyBase.Channel.GetItemReferences(request)
    End Function
    
    ''' <summary>
    ''' ReferenceItemType is sent as a free string with the path; the matching references return as
    ''' ItemReferenceData through the ByRef argument, a different type from the ItemReference array
    ''' used to set them.
    ''' </summary>
    Public Function GetItemReferences(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal ReferenceItemType As String, ByRef ItemReferences() As RSBulkMove.rs.ItemReferenceData) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetItemReferencesRequest = New RSBulkMove.rs.GetItemReferencesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.ReferenceItemType = ReferenceItemType
        Dim retVal As RSBulkMove.rs.GetItemReferencesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemReferences(inValue)
        ' Assigned only after the call returns, like every other ByRef output in this class.
        ItemReferences = retVal.ItemReferences
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Async request-object form of reference retrieval.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetItemReferencesAsync(ByVal request As RSBulkMove.rs.GetItemReferencesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemReferencesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetItemReferencesAsync
        Return MyBase.Channel.GetItemReferencesAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based reference retrieval; results are in ItemReferences on the response.
    ''' </summary>
    Public Function GetItemReferencesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal ReferenceItemType As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemReferencesResponse)
        Dim inValue As RSBulkMove.rs.GetItemReferencesRequest = New RSBulkMove.rs.GetItemReferencesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.ReferenceItemType = ReferenceItemType
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemReferencesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the item type listing.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListItemTypes(ByVal request As RSBulkMove.rs.ListItemTypesRequest) As RSBulkMove.rs.ListItemTypesResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListItemTypes
        Return MyBase.Channel.ListItemTypes(request)
    End Function
    
    ''' <summary>
    ''' Takes no item path: the request carries only the trusted-user header, and the service's list
    ''' of type names comes back through ListItemTypesResult.
    ''' </summary>
    Public Function ListItemTypes(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByRef ListItemTypesResult() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListItemTypesRequest = New RSBulkMove.rs.ListItemTypesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.ListItemTypesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListItemTypes(inValue)
        ListItemTypesResult = retVal.ListItemTypesResult
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Implements the contract's ListItemTypesAsync under a different public name, so on this class
    ''' the name ListItemTypesAsync reaches only the header overload below, and this method is
    ''' reached through the interface or by its own name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function rs_ReportingService2010Soap_ListItemTypesAsync(ByVal request As RSBulkMove.rs.ListItemTypesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListItemTypesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListItemTypesAsync
        Return MyBase.Channel.ListItemTypesAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-based item type listing; builds the header-only request and returns the Task untouched.
    ''' </summary>
    Public Function ListItemTypesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListItemTypesResponse)
        Dim inValue As RSBulkMove.rs.ListItemTypesRequest = New RSBulkMove.rs.ListItemTypesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        ' With Option Strict On, Me.ListItemTypesAsync would not accept a request object, since
        ' that name on the class takes a header; the cast to the contract reaches the renamed
        ' implementation above.
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListItemTypesAsync(inValue)
    End Function
    
End Class
