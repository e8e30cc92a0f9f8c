' Exposes Reporting Services SOAP operations through a WCF client: item history snapshots, history
' limits and options, cache flushing, server configuration, SSL checks, system properties and
' policies, extensions, events and jobs. Most operations come in several forms, including
' synchronous and asynchronous members that implement the service interface and pass a request
' message object straight to the Channel that ClientBase creates for the contract. Public
' overloads that take plain parameters build the request message and call back through the
' interface cast, so the request reaches those channel members. Synchronous overloads then copy
' response fields into ByRef arguments and return the ServerInfoHeader, while asynchronous
' overloads hand the caller the whole response Task. No state is kept between calls apart from the
' channel owned by the base class, so operations can be called in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization


Partial Public Class ReportingService2010SoapClient
    Inherits System.ServiceModel.ClientBase(Of RSBulkMove.rs.ReportingService2010Soap)
    Implements RSBulkMove.rs.ReportingService2010Soap
    
    ''' <summary>
    ''' Synchronous convenience form for cache flushing. It wraps the header and path in a
    ''' FlushCacheRequest, sends it through the interface member that takes the request, and returns
    ''' only the ServerInfoHeader, because this operation's response carries no other field that is
    ''' read here.
    ''' </summary>
    Public Function FlushCache(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As RSBulkMove.rs.ServerInfoHeader
        ' A fresh request object is created on every call, so no request data is shared between
        ' calls or between threads that use this method.
        Dim inValue As RSBulkMove.rs.FlushCacheRequest = New RSBulkMove.rs.FlushCacheRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        ' Calling through the interface type resolves by interface mapping rather than by member
        ' name. It therefore reaches whichever class member declares Implements for the operation,
        ' including the ones given an rs_ prefix.
        Dim retVal As RSBulkMove.rs.FlushCacheResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).FlushCache(inValue)
        ' If the channel call fails, for example with a SOAP fault or a communication error, the
        ' exception propagates from the call above and this line is never reached. Nothing here
        ' catches or wraps it.
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' EditorBrowsableState.Advanced hides this request-object form from IntelliSense under default
    ''' settings, which steers callers toward the parameter-list overloads. The member has no access
    ''' modifier, so it defaults to Public in Visual Basic and stays callable.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function FlushCacheAsync(ByVal request As RSBulkMove.rs.FlushCacheRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.FlushCacheResponse) Implements RSBulkMove.rs.ReportingService2010Soap.FlushCacheAsync
        ' Channel is the typed proxy that ClientBase builds for the contract. The returned Task
        ' completes with the deserialized FlushCacheResponse, or faults if the call fails.
        Return MyBase.Channel.FlushCacheAsync(request)
    End Function
    
    ''' <summary>
    ''' The asynchronous convenience form returns the whole response task rather than the
    ''' ServerInfoHeader, because ByRef arguments cannot be filled after the method has returned.
    ''' Callers read ServerInfoHeader from the completed response.
    ''' </summary>
    Public Function FlushCacheAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.FlushCacheResponse)
        Dim inValue As RSBulkMove.rs.FlushCacheRequest = New RSBulkMove.rs.FlushCacheRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        ' The request is fully built before the task is returned, so the argument values are
        ' captured at call time, not when the message is sent.
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).FlushCacheAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of snapshot creation. The synchronous overload that takes plain
    ''' parameters reaches it through the interface cast.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function CreateItemHistorySnapshot(ByVal request As RSBulkMove.rs.CreateItemHistorySnapshotRequest) As RSBulkMove.rs.CreateItemHistorySnapshotResponse Implements RSBulkMove.rs.ReportingService2010Soap.CreateItemHistorySnapshot
        Return MyBase.Channel.CreateItemHistorySnapshot(request)
    End Function
    
    ''' <summary>
    ''' Two results arrive only through ByRef arguments: HistoryID and Warnings. They are assigned
    ''' after the service call returns, so if that call throws, the caller's variables keep whatever
    ''' they held before.
    ''' </summary>
    Public Function CreateItemHistorySnapshot(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByRef HistoryID As String, ByRef Warnings() As RSBulkMove.rs.Warning) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.CreateItemHistorySnapshotRequest = New RSBulkMove.rs.CreateItemHistorySnapshotRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        ' Unlike FlushCache, this operation needs nothing from the caller beyond the header and
        ' the path. Every result comes back on the response object.
        Dim retVal As RSBulkMove.rs.CreateItemHistorySnapshotResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateItemHistorySnapshot(inValue)
        HistoryID = retVal.HistoryID
        ' Warnings is assigned as an array reference, so the caller receives the same array object
        ' the response holds, not a copy.
        Warnings = retVal.Warnings
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous request form has no EditorBrowsable attribute, and no parameter-list
    ''' asynchronous overload of it is declared alongside. Asynchronous callers therefore build a
    ''' CreateItemHistorySnapshotRequest themselves and read HistoryID and Warnings from the
    ''' completed response.
    ''' </summary>
    Function CreateItemHistorySnapshotAsync(ByVal request As RSBulkMove.rs.CreateItemHistorySnapshotRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateItemHistorySnapshotResponse) Implements RSBulkMove.rs.ReportingService2010Soap.CreateItemHistorySnapshotAsync
        Return MyBase.Channel.CreateItemHistorySnapshotAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-object form of snapshot deletion, which passes the message to the channel unchanged.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function DeleteItemHistorySnapshot(ByVal request As RSBulkMove.rs.DeleteItemHistorySnapshotRequest) As RSBulkMove.rs.DeleteItemHistorySnapshotResponse Implements RSBulkMove.rs.ReportingService2010Soap.DeleteItemHistorySnapshot
        Return MyBase.Channel.DeleteItemHistorySnapshot(request)
    End Function
    
    ''' <summary>
    ''' ItemPath and HistoryID are forwarded exactly as given. The client does not check for Nothing
    ''' or empty strings, so such values reach the service as sent, and any rejection comes back as
    ''' an exception from the call.
    ''' </summary>
    Public Function DeleteItemHistorySnapshot(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal HistoryID As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.DeleteItemHistorySnapshotRequest = New RSBulkMove.rs.DeleteItemHistorySnapshotRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.HistoryID = HistoryID
        ' Only the ServerInfoHeader is read from the response, since this wrapper reads no other
        ' output field.
        Dim retVal As RSBulkMove.rs.DeleteItemHistorySnapshotResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).DeleteItemHistorySnapshot(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function DeleteItemHistorySnapshotAsync(ByVal request As RSBulkMove.rs.DeleteItemHistorySnapshotRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteItemHistorySnapshotResponse) Implements RSBulkMove.rs.ReportingService2010Soap.DeleteItemHistorySnapshotAsync
        Return MyBase.Channel.DeleteItemHistorySnapshotAsync(request)
    End Function
    
    ''' <summary>
    ''' Same request construction as the synchronous overload, but the task is returned without
    ''' waiting. Any failure surfaces when the caller awaits the task, not when this method returns.
    ''' </summary>
    Public Function DeleteItemHistorySnapshotAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal HistoryID As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteItemHistorySnapshotResponse)
        Dim inValue As RSBulkMove.rs.DeleteItemHistorySnapshotRequest = New RSBulkMove.rs.DeleteItemHistorySnapshotRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.HistoryID = HistoryID
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).DeleteItemHistorySnapshotAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for setting the history limit; the parameter-list overloads reach it
    ''' through the interface.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function SetItemHistoryLimit(ByVal request As RSBulkMove.rs.SetItemHistoryLimitRequest) As RSBulkMove.rs.SetItemHistoryLimitResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetItemHistoryLimit
        Return MyBase.Channel.SetItemHistoryLimit(request)
    End Function
    
    ''' <summary>
    ''' UseSystem and HistoryLimit are copied onto the request without range checks. For example,
    ''' UseSystem False with HistoryLimit 10 goes out as exactly those two values, and whether a
    ''' negative or zero limit is accepted is left to the service.
    ''' </summary>
    Public Function SetItemHistoryLimit(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal UseSystem As Boolean, ByVal HistoryLimit As Integer) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetItemHistoryLimitRequest = New RSBulkMove.rs.SetItemHistoryLimitRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.UseSystem = UseSystem
        inValue.HistoryLimit = HistoryLimit
        ' The call blocks until the response arrives. The response's ServerInfoHeader is the only
        ' result passed back.
        Dim retVal As RSBulkMove.rs.SetItemHistoryLimitResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetItemHistoryLimit(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function SetItemHistoryLimitAsync(ByVal request As RSBulkMove.rs.SetItemHistoryLimitRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemHistoryLimitResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetItemHistoryLimitAsync
        Return MyBase.Channel.SetItemHistoryLimitAsync(request)
    End Function
    
    ''' <summary>
    ''' The asynchronous twin builds the same request from the same four values. A caller who needs
    ''' confirmation awaits the task and inspects the SetItemHistoryLimitResponse.
    ''' </summary>
    Public Function SetItemHistoryLimitAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal UseSystem As Boolean, ByVal HistoryLimit As Integer) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemHistoryLimitResponse)
        Dim inValue As RSBulkMove.rs.SetItemHistoryLimitRequest = New RSBulkMove.rs.SetItemHistoryLimitRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.UseSystem = UseSystem
        inValue.HistoryLimit = HistoryLimit
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetItemHistoryLimitAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for reading the history limit.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function GetItemHistoryLimit(ByVal request As RSBulkMove.rs.GetItemHistoryLimitRequest) As RSBulkMove.rs.GetItemHistoryLimitResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetItemHistoryLimit
        Return MyBase.Channel.GetItemHistoryLimit(request)
    End Function
    
    ''' <summary>
    ''' Three outputs are unpacked from one response. After a call whose response holds HistoryLimit
    ''' 10, IsSystem False and SystemLimit 60, the caller's variables hold 10, False and 60, and the
    ''' method returns that response's ServerInfoHeader.
    ''' </summary>
    Public Function GetItemHistoryLimit(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByRef HistoryLimit As Integer, ByRef IsSystem As Boolean, ByRef SystemLimit As Integer) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetItemHistoryLimitRequest = New RSBulkMove.rs.GetItemHistoryLimitRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.GetItemHistoryLimitResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemHistoryLimit(inValue)
        ' The order of these three assignments does not matter, since all of them read from the
        ' same response object and none depends on another.
        HistoryLimit = retVal.HistoryLimit
        IsSystem = retVal.IsSystem
        SystemLimit = retVal.SystemLimit
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Asynchronous reads of the history limit go through this request form directly. The caller
    ''' builds a GetItemHistoryLimitRequest and reads HistoryLimit, IsSystem and SystemLimit from
    ''' the completed response, because the ByRef outputs exist only on the synchronous overload.
    ''' </summary>
    Function GetItemHistoryLimitAsync(ByVal request As RSBulkMove.rs.GetItemHistoryLimitRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemHistoryLimitResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetItemHistoryLimitAsync
        Return MyBase.Channel.GetItemHistoryLimitAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-object form for setting history options.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function SetItemHistoryOptions(ByVal request As RSBulkMove.rs.SetItemHistoryOptionsRequest) As RSBulkMove.rs.SetItemHistoryOptionsResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetItemHistoryOptions
        Return MyBase.Channel.SetItemHistoryOptions(request)
    End Function
    
    ''' <summary>
    ''' The two Boolean switches and the schedule item are placed on the request as given. Item is
    ''' typed as ScheduleDefinitionOrReference, so it can hold either schedule form that derives
    ''' from that type, and the request keeps the caller's object reference.
    ''' </summary>
    Public Function SetItemHistoryOptions(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal EnableManualSnapshotCreation As Boolean, ByVal KeepExecutionSnapshots As Boolean, ByVal Item As RSBulkMove.rs.ScheduleDefinitionOrReference) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetItemHistoryOptionsRequest = New RSBulkMove.rs.SetItemHistoryOptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.EnableManualSnapshotCreation = EnableManualSnapshotCreation
        inValue.KeepExecutionSnapshots = KeepExecutionSnapshots
        ' No validation ties Item to the two flags. For example, KeepExecutionSnapshots False
        ' together with a non-Nothing Item is sent exactly as supplied.
        inValue.Item = Item
        Dim retVal As RSBulkMove.rs.SetItemHistoryOptionsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetItemHistoryOptions(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Asynchronous request form, which returns the channel's task for
    ''' SetItemHistoryOptionsResponse.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function SetItemHistoryOptionsAsync(ByVal request As RSBulkMove.rs.SetItemHistoryOptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemHistoryOptionsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetItemHistoryOptionsAsync
        Return MyBase.Channel.SetItemHistoryOptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same five-field request as the synchronous overload and returns the task without
    ''' awaiting it.
    ''' </summary>
    Public Function SetItemHistoryOptionsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal EnableManualSnapshotCreation As Boolean, ByVal KeepExecutionSnapshots As Boolean, ByVal Item As RSBulkMove.rs.ScheduleDefinitionOrReference) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemHistoryOptionsResponse)
        Dim inValue As RSBulkMove.rs.SetItemHistoryOptionsRequest = New RSBulkMove.rs.SetItemHistoryOptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.EnableManualSnapshotCreation = EnableManualSnapshotCreation
        inValue.KeepExecutionSnapshots = KeepExecutionSnapshots
        inValue.Item = Item
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetItemHistoryOptionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for reading history options.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function GetItemHistoryOptions(ByVal request As RSBulkMove.rs.GetItemHistoryOptionsRequest) As RSBulkMove.rs.GetItemHistoryOptionsResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetItemHistoryOptions
        Return MyBase.Channel.GetItemHistoryOptions(request)
    End Function
    
    ''' <summary>
    ''' The three option values come back only through ByRef arguments. If the call throws,
    ''' EnableManualSnapshotCreation, KeepExecutionSnapshots and Item keep their previous values in
    ''' the caller.
    ''' </summary>
    Public Function GetItemHistoryOptions(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByRef EnableManualSnapshotCreation As Boolean, ByRef KeepExecutionSnapshots As Boolean, ByRef Item As RSBulkMove.rs.ScheduleDefinitionOrReference) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetItemHistoryOptionsRequest = New RSBulkMove.rs.GetItemHistoryOptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        Dim retVal As RSBulkMove.rs.GetItemHistoryOptionsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetItemHistoryOptions(inValue)
        EnableManualSnapshotCreation = retVal.EnableManualSnapshotCreation
        KeepExecutionSnapshots = retVal.KeepExecutionSnapshots
        ' Item receives the response's object reference. To tell a definition from a reference,
        ' the caller must check its runtime type.
        Item = retVal.Item
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Asynchronous reads of history options use this request form. EnableManualSnapshotCreation,
    ''' KeepExecutionSnapshots and Item are read from the completed response rather than from ByRef
    ''' arguments.
    ''' </summary>
    Function GetItemHistoryOptionsAsync(ByVal request As RSBulkMove.rs.GetItemHistoryOptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemHistoryOptionsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetItemHistoryOptionsAsync
        Return MyBase.Channel.GetItemHistoryOptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' Request-object form for fetching server configuration information.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function GetReportServerConfigInfo(ByVal request As RSBulkMove.rs.GetReportServerConfigInfoRequest) As RSBulkMove.rs.GetReportServerConfigInfoResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetReportServerConfigInfo
        Return MyBase.Channel.GetReportServerConfigInfo(request)
    End Function
    
    ''' <summary>
    ''' ScaleOut is the only input besides the header. ServerConfigInfo comes back as a plain
    ''' string, passed through untouched, so any parsing of its content is up to the caller.
    ''' </summary>
    Public Function GetReportServerConfigInfo(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ScaleOut As Boolean, ByRef ServerConfigInfo As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetReportServerConfigInfoRequest = New RSBulkMove.rs.GetReportServerConfigInfoRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ScaleOut = ScaleOut
        Dim retVal As RSBulkMove.rs.GetReportServerConfigInfoResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetReportServerConfigInfo(inValue)
        ServerConfigInfo = retVal.ServerConfigInfo
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Asynchronous request form for the configuration query.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function GetReportServerConfigInfoAsync(ByVal request As RSBulkMove.rs.GetReportServerConfigInfoRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetReportServerConfigInfoResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetReportServerConfigInfoAsync
        Return MyBase.Channel.GetReportServerConfigInfoAsync(request)
    End Function
    
    ''' <summary>
    ''' The asynchronous overload takes only the inputs. ServerConfigInfo is read from the completed
    ''' GetReportServerConfigInfoResponse.
    ''' </summary>
    Public Function GetReportServerConfigInfoAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ScaleOut As Boolean) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetReportServerConfigInfoResponse)
        Dim inValue As RSBulkMove.rs.GetReportServerConfigInfoRequest = New RSBulkMove.rs.GetReportServerConfigInfoRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ScaleOut = ScaleOut
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetReportServerConfigInfoAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form of the SSL query.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function IsSSLRequired(ByVal request As RSBulkMove.rs.IsSSLRequiredRequest) As RSBulkMove.rs.IsSSLRequiredResponse Implements RSBulkMove.rs.ReportingService2010Soap.IsSSLRequired
        Return MyBase.Channel.IsSSLRequired(request)
    End Function
    
    ''' <summary>
    ''' The Boolean answer comes through ByRef IsSSLRequiredResult, while the return value stays the
    ''' ServerInfoHeader, as it does for every synchronous parameter-list overload in this class.
    ''' </summary>
    Public Function IsSSLRequired(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByRef IsSSLRequiredResult As Boolean) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.IsSSLRequiredRequest = New RSBulkMove.rs.IsSSLRequiredRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.IsSSLRequiredResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).IsSSLRequired(inValue)
        IsSSLRequiredResult = retVal.IsSSLRequiredResult
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' The rs_ prefix does not affect callers. The public IsSSLRequiredAsync overload reaches this
    ''' member through the interface cast, because Implements binds it to the interface's
    ''' IsSSLRequiredAsync.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function rs_ReportingService2010Soap_IsSSLRequiredAsync(ByVal request As RSBulkMove.rs.IsSSLRequiredRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.IsSSLRequiredResponse) Implements RSBulkMove.rs.ReportingService2010Soap.IsSSLRequiredAsync
        Return MyBase.Channel.IsSSLRequiredAsync(request)
    End Function
    
    ''' <summary>
    ''' Takes only the header, since the operation has no other input. The result is read from
    ''' IsSSLRequiredResult on the completed response.
    ''' </summary>
    Public Function IsSSLRequiredAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.IsSSLRequiredResponse)
        Dim inValue As RSBulkMove.rs.IsSSLRequiredRequest = New RSBulkMove.rs.IsSSLRequiredRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).IsSSLRequiredAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for writing system properties.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function SetSystemProperties(ByVal request As RSBulkMove.rs.SetSystemPropertiesRequest) As RSBulkMove.rs.SetSystemPropertiesResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetSystemProperties
        Return MyBase.Channel.SetSystemProperties(request)
    End Function
    
    ''' <summary>
    ''' Properties is placed on the request as an array reference, not a copy. What is serialized is
    ''' whatever that array holds when the channel writes the message.
    ''' </summary>
    Public Function SetSystemProperties(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Properties() As RSBulkMove.rs.Property) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetSystemPropertiesRequest = New RSBulkMove.rs.SetSystemPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        ' Nothing here checks for a Nothing or empty array. Either is forwarded as is, and the
        ' service decides how to treat it.
        inValue.Properties = Properties
        Dim retVal As RSBulkMove.rs.SetSystemPropertiesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetSystemProperties(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Asynchronous request form for writing system properties.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function SetSystemPropertiesAsync(ByVal request As RSBulkMove.rs.SetSystemPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetSystemPropertiesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetSystemPropertiesAsync
        Return MyBase.Channel.SetSystemPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Same request as the synchronous overload. The returned task carries a
    ''' SetSystemPropertiesResponse, whose ServerInfoHeader is the only field the synchronous
    ''' overload reads.
    ''' </summary>
    Public Function SetSystemPropertiesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Properties() As RSBulkMove.rs.Property) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetSystemPropertiesResponse)
        Dim inValue As RSBulkMove.rs.SetSystemPropertiesRequest = New RSBulkMove.rs.SetSystemPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Properties = Properties
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetSystemPropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for reading system properties.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function GetSystemProperties(ByVal request As RSBulkMove.rs.GetSystemPropertiesRequest) As RSBulkMove.rs.GetSystemPropertiesResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetSystemProperties
        Return MyBase.Channel.GetSystemProperties(request)
    End Function
    
    ''' <summary>
    ''' Properties is sent, and the results come back as a separate Values array. The code does not
    ''' pair the two arrays by position or name, so matching results to the properties that were
    ''' asked for is the caller's job.
    ''' </summary>
    Public Function GetSystemProperties(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Properties() As RSBulkMove.rs.Property, ByRef Values() As RSBulkMove.rs.Property) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetSystemPropertiesRequest = New RSBulkMove.rs.GetSystemPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Properties = Properties
        Dim retVal As RSBulkMove.rs.GetSystemPropertiesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetSystemProperties(inValue)
        ' Values is assigned as the response's array reference, so the caller and the response
        ' share one array object.
        Values = retVal.Values
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Asynchronous request form for reading system properties.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function GetSystemPropertiesAsync(ByVal request As RSBulkMove.rs.GetSystemPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetSystemPropertiesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetSystemPropertiesAsync
        Return MyBase.Channel.GetSystemPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task for the full response. Values is read from it once the task completes.
    ''' </summary>
    Public Function GetSystemPropertiesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Properties() As RSBulkMove.rs.Property) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetSystemPropertiesResponse)
        Dim inValue As RSBulkMove.rs.GetSystemPropertiesRequest = New RSBulkMove.rs.GetSystemPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Properties = Properties
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetSystemPropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for writing system-wide policies.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function SetSystemPolicies(ByVal request As RSBulkMove.rs.SetSystemPoliciesRequest) As RSBulkMove.rs.SetSystemPoliciesResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetSystemPolicies
        Return MyBase.Channel.SetSystemPolicies(request)
    End Function
    
    ''' <summary>
    ''' Policies is an input here and is forwarded by reference on the request, with no filtering or
    ''' validation on the client side.
    ''' </summary>
    Public Function SetSystemPolicies(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Policies() As RSBulkMove.rs.Policy) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetSystemPoliciesRequest = New RSBulkMove.rs.SetSystemPoliciesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Policies = Policies
        Dim retVal As RSBulkMove.rs.SetSystemPoliciesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetSystemPolicies(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Asynchronous request form for writing system policies.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function SetSystemPoliciesAsync(ByVal request As RSBulkMove.rs.SetSystemPoliciesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetSystemPoliciesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetSystemPoliciesAsync
        Return MyBase.Channel.SetSystemPoliciesAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous overload and returns the task without waiting for
    ''' it.
    ''' </summary>
    Public Function SetSystemPoliciesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Policies() As RSBulkMove.rs.Policy) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetSystemPoliciesResponse)
        Dim inValue As RSBulkMove.rs.SetSystemPoliciesRequest = New RSBulkMove.rs.SetSystemPoliciesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Policies = Policies
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetSystemPoliciesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for reading system policies.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function GetSystemPolicies(ByVal request As RSBulkMove.rs.GetSystemPoliciesRequest) As RSBulkMove.rs.GetSystemPoliciesResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetSystemPolicies
        Return MyBase.Channel.GetSystemPolicies(request)
    End Function
    
    ''' <summary>
    ''' Here Policies is an output only. It is passed ByRef and overwritten with the response's
    ''' array after a successful call.
    ''' </summary>
    Public Function GetSystemPolicies(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByRef Policies() As RSBulkMove.rs.Policy) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetSystemPoliciesRequest = New RSBulkMove.rs.GetSystemPoliciesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.GetSystemPoliciesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetSystemPolicies(inValue)
        Policies = retVal.Policies
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Prefixed like the other rs_ members. It is reached through the interface cast in the public
    ''' GetSystemPoliciesAsync overload.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function rs_ReportingService2010Soap_GetSystemPoliciesAsync(ByVal request As RSBulkMove.rs.GetSystemPoliciesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetSystemPoliciesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetSystemPoliciesAsync
        Return MyBase.Channel.GetSystemPoliciesAsync(request)
    End Function
    
    ''' <summary>
    ''' Takes only the header. The policies are read from the Policies field of the completed
    ''' response.
    ''' </summary>
    Public Function GetSystemPoliciesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetSystemPoliciesResponse)
        Dim inValue As RSBulkMove.rs.GetSystemPoliciesRequest = New RSBulkMove.rs.GetSystemPoliciesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetSystemPoliciesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for listing extensions.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function ListExtensions(ByVal request As RSBulkMove.rs.ListExtensionsRequest) As RSBulkMove.rs.ListExtensionsResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListExtensions
        Return MyBase.Channel.ListExtensions(request)
    End Function
    
    ''' <summary>
    ''' ExtensionType is forwarded as a string without checking it against any known set. The
    ''' matching extensions come back through the ByRef Extensions array.
    ''' </summary>
    Public Function ListExtensions(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ExtensionType As String, ByRef Extensions() As RSBulkMove.rs.Extension) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListExtensionsRequest = New RSBulkMove.rs.ListExtensionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ExtensionType = ExtensionType
        Dim retVal As RSBulkMove.rs.ListExtensionsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListExtensions(inValue)
        Extensions = retVal.Extensions
        Return retVal.ServerInfoHeader
    End Function
    
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function ListExtensionsAsync(ByVal request As RSBulkMove.rs.ListExtensionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListExtensionsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListExtensionsAsync
        ' Asynchronous request form for listing extensions.
        Return MyBase.Channel.ListExtensionsAsync(request)
    End Function
    
    ''' <summary>
    ''' The asynchronous overload takes the same type string. Extensions is read from the completed
    ''' ListExtensionsResponse.
    ''' </summary>
    Public Function ListExtensionsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ExtensionType As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListExtensionsResponse)
        Dim inValue As RSBulkMove.rs.ListExtensionsRequest = New RSBulkMove.rs.ListExtensionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ExtensionType = ExtensionType
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListExtensionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for listing extension types.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function ListExtensionTypes(ByVal request As RSBulkMove.rs.ListExtensionTypesRequest) As RSBulkMove.rs.ListExtensionTypesResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListExtensionTypes
        Return MyBase.Channel.ListExtensionTypes(request)
    End Function
    
    ''' <summary>
    ''' The result is a string array delivered through ByRef ListExtensionTypesResult. Only the
    ''' header is sent.
    ''' </summary>
    Public Function ListExtensionTypes(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByRef ListExtensionTypesResult() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListExtensionTypesRequest = New RSBulkMove.rs.ListExtensionTypesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.ListExtensionTypesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListExtensionTypes(inValue)
        ListExtensionTypesResult = retVal.ListExtensionTypesResult
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Bound by Implements to ListExtensionTypesAsync despite its prefixed name. The public
    ''' overload reaches it through the interface cast.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function rs_ReportingService2010Soap_ListExtensionTypesAsync(ByVal request As RSBulkMove.rs.ListExtensionTypesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListExtensionTypesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListExtensionTypesAsync
        Return MyBase.Channel.ListExtensionTypesAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task for the full response. ListExtensionTypesResult is read from the completed
    ''' response.
    ''' </summary>
    Public Function ListExtensionTypesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListExtensionTypesResponse)
        Dim inValue As RSBulkMove.rs.ListExtensionTypesRequest = New RSBulkMove.rs.ListExtensionTypesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListExtensionTypesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for listing events.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function ListEvents(ByVal request As RSBulkMove.rs.ListEventsRequest) As RSBulkMove.rs.ListEventsResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListEvents
        Return MyBase.Channel.ListEvents(request)
    End Function
    
    ''' <summary>
    ''' Events are returned through the ByRef array. If the call throws, the caller's array variable
    ''' is left unchanged.
    ''' </summary>
    Public Function ListEvents(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByRef Events() As RSBulkMove.rs.Event) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListEventsRequest = New RSBulkMove.rs.ListEventsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.ListEventsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListEvents(inValue)
        Events = retVal.Events
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Bound to ListEventsAsync through Implements. The public overload calls it through the
    ''' interface.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function rs_ReportingService2010Soap_ListEventsAsync(ByVal request As RSBulkMove.rs.ListEventsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListEventsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListEventsAsync
        Return MyBase.Channel.ListEventsAsync(request)
    End Function
    
    ''' <summary>
    ''' Header-only request. The Events array is read from the completed ListEventsResponse.
    ''' </summary>
    Public Function ListEventsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListEventsResponse)
        Dim inValue As RSBulkMove.rs.ListEventsRequest = New RSBulkMove.rs.ListEventsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListEventsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for firing an event.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function FireEvent(ByVal request As RSBulkMove.rs.FireEventRequest) As RSBulkMove.rs.FireEventResponse Implements RSBulkMove.rs.ReportingService2010Soap.FireEvent
        Return MyBase.Channel.FireEvent(request)
    End Function
    
    ''' <summary>
    ''' EventType, EventData and SiteUrl are copied verbatim. The client does not parse or validate
    ''' any of them, so an empty or Nothing value is sent as is.
    ''' </summary>
    Public Function FireEvent(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal EventType As String, ByVal EventData As String, ByVal SiteUrl As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.FireEventRequest = New RSBulkMove.rs.FireEventRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.EventType = EventType
        inValue.EventData = EventData
        inValue.SiteUrl = SiteUrl
        Dim retVal As RSBulkMove.rs.FireEventResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).FireEvent(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Asynchronous request form for firing an event.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function FireEventAsync(ByVal request As RSBulkMove.rs.FireEventRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.FireEventResponse) Implements RSBulkMove.rs.ReportingService2010Soap.FireEventAsync
        Return MyBase.Channel.FireEventAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same three-string request as the synchronous overload and returns the task. Any
    ''' failure appears only when the task is awaited.
    ''' </summary>
    Public Function FireEventAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal EventType As String, ByVal EventData As String, ByVal SiteUrl As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.FireEventResponse)
        Dim inValue As RSBulkMove.rs.FireEventRequest = New RSBulkMove.rs.FireEventRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.EventType = EventType
        inValue.EventData = EventData
        inValue.SiteUrl = SiteUrl
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).FireEventAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object form for listing jobs.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function ListJobs(ByVal request As RSBulkMove.rs.ListJobsRequest) As RSBulkMove.rs.ListJobsResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListJobs
        Return MyBase.Channel.ListJobs(request)
    End Function
    
    ''' <summary>
    ''' Jobs come back through the ByRef array, assigned only after the service call succeeds.
    ''' </summary>
    Public Function ListJobs(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByRef Jobs() As RSBulkMove.rs.Job) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListJobsRequest = New RSBulkMove.rs.ListJobsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Dim retVal As RSBulkMove.rs.ListJobsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListJobs(inValue)
        Jobs = retVal.Jobs
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' Bound to ListJobsAsync through Implements. The public ListJobsAsync overload reaches it
    ''' through the interface cast.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function rs_ReportingService2010Soap_ListJobsAsync(ByVal request As RSBulkMove.rs.ListJobsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListJobsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListJobsAsync
        Return MyBase.Channel.ListJobsAsync(request)
    End Function
    
    ''' <summary>
    ''' Header-only request. The Jobs array is read from the completed ListJobsResponse.
    ''' </summary>
    Public Function ListJobsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListJobsResponse)
        Dim inValue As RSBulkMove.rs.ListJobsRequest = New RSBulkMove.rs.ListJobsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListJobsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' The request-object form is the only form of this operation that appears here. Callers build
    ''' a ListJobTypesRequest and read the job types from the returned ListJobTypesResponse.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
    Function ListJobTypes(ByVal request As RSBulkMove.rs.ListJobTypesRequest) As RSBulkMove.rs.ListJobTypesResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListJobTypes
        Return MyBase.Channel.ListJobTypes(request)
    End Function
    
End Class
