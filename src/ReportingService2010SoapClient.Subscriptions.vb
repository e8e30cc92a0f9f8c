' Exposes the subscription, extension-setting, data-source and query-preparation operations of the
' remote reporting web service through a WCF ClientBase proxy. Each operation has a request-object
' form, which implements the service contract and passes the request unchanged to the base class
' channel. Most operations also have a flattened form that copies its arguments into a new
' request, calls the request form through the contract interface, and unpacks the response.
' Synchronous flattened forms return the ServerInfoHeader and hand any other results back through
' ByRef parameters. Asynchronous flattened forms return the task of the whole response instead. No
' state is kept between calls apart from the channel the base class holds.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel


Partial Public Class ReportingService2010SoapClient
    Inherits System.ServiceModel.ClientBase(Of RSBulkMove.rs.ReportingService2010Soap)
    Implements RSBulkMove.rs.ReportingService2010Soap
    
    ''' <summary>
    ''' This is the contract implementation for SetSubscriptionProperties, and the flattened
    ''' overload of the same name ends up here. The Advanced editor-browsable setting lets editors
    ''' hide it from default completion lists, which steers callers toward the flattened overload
    ''' even though this is the member that actually reaches the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSubscriptionProperties(ByVal request As RSBulkMove.rs.SetSubscriptionPropertiesRequest) As RSBulkMove.rs.SetSubscriptionPropertiesResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetSubscriptionProperties
        ' Nothing here checks, copies or catches. Whatever the channel does with the request,
        ' including any exception it raises, goes straight back to the caller.
        Return MyBase.Channel.SetSubscriptionProperties(request)
    End Function
    
    ''' <summary>
    ''' This flattened synchronous form turns its seven arguments into the seven like-named fields
    ''' of a fresh request. Of the response, it hands back only the ServerInfoHeader, because the
    ''' service's reply to this operation carries nothing else that the overload reads.
    ''' </summary>
    Public Function SetSubscriptionProperties(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal SubscriptionID As String, ByVal ExtensionSettings As RSBulkMove.rs.ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As RSBulkMove.rs.ParameterValue) As RSBulkMove.rs.ServerInfoHeader
        ' A new request is built on every call, so no field set by one call carries into the next.
        ' The argument references, including the Parameters array, are stored as they are; VB
        ' array assignment copies the reference, not the elements.
        Dim inValue As RSBulkMove.rs.SetSubscriptionPropertiesRequest = New RSBulkMove.rs.SetSubscriptionPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.SubscriptionID = SubscriptionID
        inValue.ExtensionSettings = ExtensionSettings
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        ' The cast to the contract interface binds the call to the interface member, which this
        ' class implements with the request-based overload above. The flattened and request forms
        ' therefore share one path to the channel, and any change made to the request form affects
        ' both.
        Dim retVal As RSBulkMove.rs.SetSubscriptionPropertiesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetSubscriptionProperties(inValue)
        ' Only the header is read from the response. If the call throws, this line never runs and
        ' the exception reaches the caller unchanged.
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous contract member returns the channel's task without awaiting it. Any fault
    ''' in the remote call shows up when the caller awaits or inspects the task, not when this
    ''' method returns.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetSubscriptionPropertiesAsync(ByVal request As RSBulkMove.rs.SetSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetSubscriptionPropertiesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetSubscriptionPropertiesAsync
        ' The task is passed through as it is, with no continuation attached, so its completion
        ' and fault state belong entirely to the channel.
        Return MyBase.Channel.SetSubscriptionPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' This asynchronous flattened form builds the same seven-field request as the synchronous
    ''' overload. Unlike that overload, it returns the task of the complete response, so the caller
    ''' reads ServerInfoHeader from the awaited result.
    ''' </summary>
    Public Function SetSubscriptionPropertiesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal SubscriptionID As String, ByVal ExtensionSettings As RSBulkMove.rs.ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As RSBulkMove.rs.ParameterValue) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetSubscriptionPropertiesResponse)
        Dim inValue As RSBulkMove.rs.SetSubscriptionPropertiesRequest = New RSBulkMove.rs.SetSubscriptionPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.SubscriptionID = SubscriptionID
        inValue.ExtensionSettings = ExtensionSettings
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        ' The call goes through the interface, as in the synchronous form, and so ends at the
        ' request-based async member above. The request is fully filled in before the call starts.
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetSubscriptionPropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This contract member reads the settings of one subscription. The flattened overload below
    ''' reaches it through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSubscriptionProperties(ByVal request As RSBulkMove.rs.GetSubscriptionPropertiesRequest) As RSBulkMove.rs.GetSubscriptionPropertiesResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetSubscriptionProperties
        Return MyBase.Channel.GetSubscriptionProperties(request)
    End Function
    
    ''' <summary>
    ''' Only the header and SubscriptionID go out. The eight ByRef parameters are write-only
    ''' outputs: whatever the caller passes in through them is ignored and then overwritten. The
    ''' ServerInfoHeader is the return value, which makes nine results in all.
    ''' </summary>
    Public Function GetSubscriptionProperties(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal SubscriptionID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Owner As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ExtensionSettings As RSBulkMove.rs.ExtensionSettings, <System.Runtime.InteropServices.OutAttribute()> ByRef Description As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Active As RSBulkMove.rs.ActiveState, <System.Runtime.InteropServices.OutAttribute()> ByRef Status As String, <System.Runtime.InteropServices.OutAttribute()> ByRef EventType As String, <System.Runtime.InteropServices.OutAttribute()> ByRef MatchData As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Parameters() As RSBulkMove.rs.ParameterValue) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetSubscriptionPropertiesRequest = New RSBulkMove.rs.GetSubscriptionPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.SubscriptionID = SubscriptionID
        ' If this call throws, none of the ByRef assignments below run. The caller's variables
        ' then keep whatever they held before the call.
        Dim retVal As RSBulkMove.rs.GetSubscriptionPropertiesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetSubscriptionProperties(inValue)
        ' Each output takes the like-named response field, even when that field is Nothing. For
        ' example, a caller whose Owner variable held some text before the call gets it replaced
        ' by retVal.Owner, including by Nothing if the response carries no owner.
        Owner = retVal.Owner
        ExtensionSettings = retVal.ExtensionSettings
        Description = retVal.Description
        Active = retVal.Active
        Status = retVal.Status
        EventType = retVal.EventType
        MatchData = retVal.MatchData
        Parameters = retVal.Parameters
        ' The header is returned last, after all eight outputs have been set. A caller that gets
        ' the return value can therefore rely on the outputs already holding the response data.
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous read takes a request the caller has built. It has no Advanced editor
    ''' attribute, so it stays visible in completion lists. All eight property values have to be
    ''' read from the fields of the awaited response.
    ''' </summary>
    Public Function GetSubscriptionPropertiesAsync(ByVal request As RSBulkMove.rs.GetSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetSubscriptionPropertiesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetSubscriptionPropertiesAsync
        Return MyBase.Channel.GetSubscriptionPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' This is the contract member for changing a data-driven subscription. The flattened overload
    ''' below reaches it through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetDataDrivenSubscriptionProperties(ByVal request As RSBulkMove.rs.SetDataDrivenSubscriptionPropertiesRequest) As RSBulkMove.rs.SetDataDrivenSubscriptionPropertiesResponse Implements RSBulkMove.rs.ReportingService2010Soap.SetDataDrivenSubscriptionProperties
        Return MyBase.Channel.SetDataDrivenSubscriptionProperties(request)
    End Function
    
    ''' <summary>
    ''' This is the data-driven counterpart of SetSubscriptionProperties. It names its target with
    ''' DataDrivenSubscriptionID, adds a DataRetrievalPlan argument, and types its parameters as
    ''' ParameterValueOrFieldReference rather than ParameterValue. That makes eight arguments copied
    ''' into eight request fields.
    ''' </summary>
    Public Function SetDataDrivenSubscriptionProperties(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataDrivenSubscriptionID As String, ByVal ExtensionSettings As RSBulkMove.rs.ExtensionSettings, ByVal DataRetrievalPlan As RSBulkMove.rs.DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As RSBulkMove.rs.ParameterValueOrFieldReference) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.SetDataDrivenSubscriptionPropertiesRequest = New RSBulkMove.rs.SetDataDrivenSubscriptionPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataDrivenSubscriptionID = DataDrivenSubscriptionID
        inValue.ExtensionSettings = ExtensionSettings
        ' DataRetrievalPlan is the one field this request has beyond the plain subscription
        ' request. It is passed through untouched.
        inValue.DataRetrievalPlan = DataRetrievalPlan
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Dim retVal As RSBulkMove.rs.SetDataDrivenSubscriptionPropertiesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetDataDrivenSubscriptionProperties(inValue)
        ' As in the plain setter, only ServerInfoHeader is handed back.
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous contract member hands the caller-built request to the channel and returns
    ''' its task unawaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetDataDrivenSubscriptionPropertiesAsync(ByVal request As RSBulkMove.rs.SetDataDrivenSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetDataDrivenSubscriptionPropertiesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.SetDataDrivenSubscriptionPropertiesAsync
        Return MyBase.Channel.SetDataDrivenSubscriptionPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' This asynchronous flattened form fills the same eight fields as its synchronous twin. It
    ''' returns the task of the whole response rather than just its header.
    ''' </summary>
    Public Function SetDataDrivenSubscriptionPropertiesAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataDrivenSubscriptionID As String, ByVal ExtensionSettings As RSBulkMove.rs.ExtensionSettings, ByVal DataRetrievalPlan As RSBulkMove.rs.DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As RSBulkMove.rs.ParameterValueOrFieldReference) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetDataDrivenSubscriptionPropertiesResponse)
        Dim inValue As RSBulkMove.rs.SetDataDrivenSubscriptionPropertiesRequest = New RSBulkMove.rs.SetDataDrivenSubscriptionPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataDrivenSubscriptionID = DataDrivenSubscriptionID
        inValue.ExtensionSettings = ExtensionSettings
        inValue.DataRetrievalPlan = DataRetrievalPlan
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        ' The call goes through the interface, so it lands in the request-based async member
        ' above.
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).SetDataDrivenSubscriptionPropertiesAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the contract member for reading a data-driven subscription. It returns the full
    ''' typed response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetDataDrivenSubscriptionProperties(ByVal request As RSBulkMove.rs.GetDataDrivenSubscriptionPropertiesRequest) As RSBulkMove.rs.GetDataDrivenSubscriptionPropertiesResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetDataDrivenSubscriptionProperties
        Return MyBase.Channel.GetDataDrivenSubscriptionProperties(request)
    End Function
    
    ''' <summary>
    ''' This read has nine ByRef outputs, one more than the plain subscription read because of
    ''' DataRetrievalPlan. Its Parameters output is typed ParameterValueOrFieldReference. The values
    ''' the caller passes in through these ByRef arguments are never sent.
    ''' </summary>
    Public Function GetDataDrivenSubscriptionProperties(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataDrivenSubscriptionID As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Owner As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ExtensionSettings As RSBulkMove.rs.ExtensionSettings, <System.Runtime.InteropServices.OutAttribute()> ByRef DataRetrievalPlan As RSBulkMove.rs.DataRetrievalPlan, <System.Runtime.InteropServices.OutAttribute()> ByRef Description As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Active As RSBulkMove.rs.ActiveState, <System.Runtime.InteropServices.OutAttribute()> ByRef Status As String, <System.Runtime.InteropServices.OutAttribute()> ByRef EventType As String, <System.Runtime.InteropServices.OutAttribute()> ByRef MatchData As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Parameters() As RSBulkMove.rs.ParameterValueOrFieldReference) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetDataDrivenSubscriptionPropertiesRequest = New RSBulkMove.rs.GetDataDrivenSubscriptionPropertiesRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataDrivenSubscriptionID = DataDrivenSubscriptionID
        ' A failure here leaves all nine outputs unassigned, just as in the plain read.
        Dim retVal As RSBulkMove.rs.GetDataDrivenSubscriptionPropertiesResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetDataDrivenSubscriptionProperties(inValue)
        Owner = retVal.Owner
        ExtensionSettings = retVal.ExtensionSettings
        ' DataRetrievalPlan is taken from the response in the same field-by-field order as the
        ' declaration. It is Nothing if the response carries none.
        DataRetrievalPlan = retVal.DataRetrievalPlan
        Description = retVal.Description
        Active = retVal.Active
        Status = retVal.Status
        EventType = retVal.EventType
        MatchData = retVal.MatchData
        Parameters = retVal.Parameters
        ' After all nine outputs have been filled, the header is returned.
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous read takes a prepared request and, like its plain counterpart, is not
    ''' marked Advanced. Callers read every value, including DataRetrievalPlan, from the awaited
    ''' response.
    ''' </summary>
    Public Function GetDataDrivenSubscriptionPropertiesAsync(ByVal request As RSBulkMove.rs.GetDataDrivenSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetDataDrivenSubscriptionPropertiesResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetDataDrivenSubscriptionPropertiesAsync
        Return MyBase.Channel.GetDataDrivenSubscriptionPropertiesAsync(request)
    End Function
    
    ''' <summary>
    ''' This is the contract member for deleting a subscription. It returns the typed response as
    ''' is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteSubscription(ByVal request As RSBulkMove.rs.DeleteSubscriptionRequest) As RSBulkMove.rs.DeleteSubscriptionResponse Implements RSBulkMove.rs.ReportingService2010Soap.DeleteSubscription
        Return MyBase.Channel.DeleteSubscription(request)
    End Function
    
    ''' <summary>
    ''' Deletion sends only the header and the SubscriptionID. The overload takes nothing from the
    ''' response except ServerInfoHeader.
    ''' </summary>
    Public Function DeleteSubscription(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal SubscriptionID As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.DeleteSubscriptionRequest = New RSBulkMove.rs.DeleteSubscriptionRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.SubscriptionID = SubscriptionID
        Dim retVal As RSBulkMove.rs.DeleteSubscriptionResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).DeleteSubscription(inValue)
        ' This overload has no ByRef outputs, so a failed call leaves no partly set caller
        ' variables behind; the exception is the only signal.
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous delete returns the channel's task directly. Any failure shows up when the
    ''' caller awaits it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function DeleteSubscriptionAsync(ByVal request As RSBulkMove.rs.DeleteSubscriptionRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteSubscriptionResponse) Implements RSBulkMove.rs.ReportingService2010Soap.DeleteSubscriptionAsync
        Return MyBase.Channel.DeleteSubscriptionAsync(request)
    End Function
    
    ''' <summary>
    ''' This flattened asynchronous delete builds the two-field request and returns the task of the
    ''' whole response.
    ''' </summary>
    Public Function DeleteSubscriptionAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal SubscriptionID As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteSubscriptionResponse)
        Dim inValue As RSBulkMove.rs.DeleteSubscriptionRequest = New RSBulkMove.rs.DeleteSubscriptionRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.SubscriptionID = SubscriptionID
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).DeleteSubscriptionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the contract member for creating a subscription. The flattened overload below
    ''' reaches it through the interface cast.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateSubscription(ByVal request As RSBulkMove.rs.CreateSubscriptionRequest) As RSBulkMove.rs.CreateSubscriptionResponse Implements RSBulkMove.rs.ReportingService2010Soap.CreateSubscription
        Return MyBase.Channel.CreateSubscription(request)
    End Function
    
    ''' <summary>
    ''' Creation is aimed at ItemPath rather than at an existing subscription. The identifier the
    ''' service assigns comes back through the ByRef SubscriptionID, which is the last parameter and
    ''' is never read on input.
    ''' </summary>
    Public Function CreateSubscription(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal ExtensionSettings As RSBulkMove.rs.ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As RSBulkMove.rs.ParameterValue, <System.Runtime.InteropServices.OutAttribute()> ByRef SubscriptionID As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.CreateSubscriptionRequest = New RSBulkMove.rs.CreateSubscriptionRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.ExtensionSettings = ExtensionSettings
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        ' The cast routes through the interface to the request-based CreateSubscription above, as
        ' in every flattened synchronous overload.
        Dim retVal As RSBulkMove.rs.CreateSubscriptionResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateSubscription(inValue)
        ' SubscriptionID is the only output besides the header. A caller that later wants to
        ' change or delete this subscription with the overloads above has to keep this value.
        SubscriptionID = retVal.SubscriptionID
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous create returns the channel's task unawaited. The new identifier is a field
    ''' of the response the task yields.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateSubscriptionAsync(ByVal request As RSBulkMove.rs.CreateSubscriptionRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateSubscriptionResponse) Implements RSBulkMove.rs.ReportingService2010Soap.CreateSubscriptionAsync
        Return MyBase.Channel.CreateSubscriptionAsync(request)
    End Function
    
    ''' <summary>
    ''' This form has no SubscriptionID parameter, because the response arrives after the method has
    ''' returned and a ByRef argument can no longer be filled by then. The caller reads
    ''' SubscriptionID from the awaited response.
    ''' </summary>
    Public Function CreateSubscriptionAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal ExtensionSettings As RSBulkMove.rs.ExtensionSettings, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As RSBulkMove.rs.ParameterValue) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateSubscriptionResponse)
        Dim inValue As RSBulkMove.rs.CreateSubscriptionRequest = New RSBulkMove.rs.CreateSubscriptionRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.ExtensionSettings = ExtensionSettings
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        ' The seven request fields match those of the synchronous create. Only the way the result
        ' is delivered differs.
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateSubscriptionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the contract member for creating a data-driven subscription. It forwards the request
    ''' as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateDataDrivenSubscription(ByVal request As RSBulkMove.rs.CreateDataDrivenSubscriptionRequest) As RSBulkMove.rs.CreateDataDrivenSubscriptionResponse Implements RSBulkMove.rs.ReportingService2010Soap.CreateDataDrivenSubscription
        Return MyBase.Channel.CreateDataDrivenSubscription(request)
    End Function
    
    ''' <summary>
    ''' This overload takes the same inputs as CreateSubscription plus DataRetrievalPlan, with the
    ''' parameters typed ParameterValueOrFieldReference. The new identifier comes back through the
    ''' trailing ByRef SubscriptionID.
    ''' </summary>
    Public Function CreateDataDrivenSubscription(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal ExtensionSettings As RSBulkMove.rs.ExtensionSettings, ByVal DataRetrievalPlan As RSBulkMove.rs.DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As RSBulkMove.rs.ParameterValueOrFieldReference, <System.Runtime.InteropServices.OutAttribute()> ByRef SubscriptionID As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.CreateDataDrivenSubscriptionRequest = New RSBulkMove.rs.CreateDataDrivenSubscriptionRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.ExtensionSettings = ExtensionSettings
        inValue.DataRetrievalPlan = DataRetrievalPlan
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Dim retVal As RSBulkMove.rs.CreateDataDrivenSubscriptionResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateDataDrivenSubscription(inValue)
        ' The new identifier is assigned only after the call succeeds. If the call throws, the
        ' caller's SubscriptionID variable keeps its earlier value.
        SubscriptionID = retVal.SubscriptionID
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous data-driven create passes a caller-built request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateDataDrivenSubscriptionAsync(ByVal request As RSBulkMove.rs.CreateDataDrivenSubscriptionRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateDataDrivenSubscriptionResponse) Implements RSBulkMove.rs.ReportingService2010Soap.CreateDataDrivenSubscriptionAsync
        Return MyBase.Channel.CreateDataDrivenSubscriptionAsync(request)
    End Function
    
    ''' <summary>
    ''' This flattened asynchronous form fills eight request fields. The new SubscriptionID has to
    ''' be read from the awaited response, since there is no ByRef output.
    ''' </summary>
    Public Function CreateDataDrivenSubscriptionAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPath As String, ByVal ExtensionSettings As RSBulkMove.rs.ExtensionSettings, ByVal DataRetrievalPlan As RSBulkMove.rs.DataRetrievalPlan, ByVal Description As String, ByVal EventType As String, ByVal MatchData As String, ByVal Parameters() As RSBulkMove.rs.ParameterValueOrFieldReference) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateDataDrivenSubscriptionResponse)
        Dim inValue As RSBulkMove.rs.CreateDataDrivenSubscriptionRequest = New RSBulkMove.rs.CreateDataDrivenSubscriptionRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPath = ItemPath
        inValue.ExtensionSettings = ExtensionSettings
        inValue.DataRetrievalPlan = DataRetrievalPlan
        inValue.Description = Description
        inValue.EventType = EventType
        inValue.MatchData = MatchData
        inValue.Parameters = Parameters
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateDataDrivenSubscriptionAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the contract member for fetching the settings of one extension. It returns the full
    ''' typed response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetExtensionSettings(ByVal request As RSBulkMove.rs.GetExtensionSettingsRequest) As RSBulkMove.rs.GetExtensionSettingsResponse Implements RSBulkMove.rs.ReportingService2010Soap.GetExtensionSettings
        Return MyBase.Channel.GetExtensionSettings(request)
    End Function
    
    ''' <summary>
    ''' The extension is chosen by the Extension string. The response's ExtensionParameters array
    ''' comes back through the ByRef argument of the same name, and the header is the return value.
    ''' </summary>
    Public Function GetExtensionSettings(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Extension As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ExtensionParameters() As RSBulkMove.rs.ExtensionParameter) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.GetExtensionSettingsRequest = New RSBulkMove.rs.GetExtensionSettingsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Extension = Extension
        Dim retVal As RSBulkMove.rs.GetExtensionSettingsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetExtensionSettings(inValue)
        ' The array reference from the response is handed over as it is. If the response carries
        ' none, the caller receives Nothing, so callers iterating it should check for that first.
        ExtensionParameters = retVal.ExtensionParameters
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous contract member returns the channel's task without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetExtensionSettingsAsync(ByVal request As RSBulkMove.rs.GetExtensionSettingsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetExtensionSettingsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.GetExtensionSettingsAsync
        Return MyBase.Channel.GetExtensionSettingsAsync(request)
    End Function
    
    ''' <summary>
    ''' This flattened asynchronous form needs only the header and the extension name. It returns
    ''' the task of the full response, and ExtensionParameters is read from that response.
    ''' </summary>
    Public Function GetExtensionSettingsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Extension As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetExtensionSettingsResponse)
        Dim inValue As RSBulkMove.rs.GetExtensionSettingsRequest = New RSBulkMove.rs.GetExtensionSettingsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Extension = Extension
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).GetExtensionSettingsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the contract member for validating extension settings. The flattened overload below
    ''' reaches it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ValidateExtensionSettings(ByVal request As RSBulkMove.rs.ValidateExtensionSettingsRequest) As RSBulkMove.rs.ValidateExtensionSettingsResponse Implements RSBulkMove.rs.ReportingService2010Soap.ValidateExtensionSettings
        Return MyBase.Channel.ValidateExtensionSettings(request)
    End Function
    
    ''' <summary>
    ''' This overload sends ParameterValues for the named extension along with SiteUrl. It hands
    ''' back the response's ParameterErrors, an ExtensionParameter array, through the final ByRef
    ''' argument.
    ''' </summary>
    Public Function ValidateExtensionSettings(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Extension As String, ByVal ParameterValues() As RSBulkMove.rs.ParameterValueOrFieldReference, ByVal SiteUrl As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ParameterErrors() As RSBulkMove.rs.ExtensionParameter) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ValidateExtensionSettingsRequest = New RSBulkMove.rs.ValidateExtensionSettingsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Extension = Extension
        inValue.ParameterValues = ParameterValues
        ' SiteUrl is forwarded as a plain string with no parsing or checking here.
        inValue.SiteUrl = SiteUrl
        Dim retVal As RSBulkMove.rs.ValidateExtensionSettingsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ValidateExtensionSettings(inValue)
        ' ParameterErrors is assigned only after the call returns successfully. Its value is
        ' whatever array reference the response holds, including Nothing.
        ParameterErrors = retVal.ParameterErrors
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous validation returns the channel's task directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ValidateExtensionSettingsAsync(ByVal request As RSBulkMove.rs.ValidateExtensionSettingsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ValidateExtensionSettingsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ValidateExtensionSettingsAsync
        Return MyBase.Channel.ValidateExtensionSettingsAsync(request)
    End Function
    
    ''' <summary>
    ''' This flattened asynchronous validation fills the same four request fields as the synchronous
    ''' form. ParameterErrors is read from the awaited response.
    ''' </summary>
    Public Function ValidateExtensionSettingsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal Extension As String, ByVal ParameterValues() As RSBulkMove.rs.ParameterValueOrFieldReference, ByVal SiteUrl As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ValidateExtensionSettingsResponse)
        Dim inValue As RSBulkMove.rs.ValidateExtensionSettingsRequest = New RSBulkMove.rs.ValidateExtensionSettingsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.Extension = Extension
        inValue.ParameterValues = ParameterValues
        inValue.SiteUrl = SiteUrl
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ValidateExtensionSettingsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the contract member for listing subscriptions. It returns the typed response
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSubscriptions(ByVal request As RSBulkMove.rs.ListSubscriptionsRequest) As RSBulkMove.rs.ListSubscriptionsResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListSubscriptions
        Return MyBase.Channel.ListSubscriptions(request)
    End Function
    
    ''' <summary>
    ''' ItemPathOrSiteURL is forwarded as one string, and this code never tells a path from a URL.
    ''' The resulting Subscription array comes back through the ByRef SubscriptionItems.
    ''' </summary>
    Public Function ListSubscriptions(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPathOrSiteURL As String, <System.Runtime.InteropServices.OutAttribute()> ByRef SubscriptionItems() As RSBulkMove.rs.Subscription) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListSubscriptionsRequest = New RSBulkMove.rs.ListSubscriptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPathOrSiteURL = ItemPathOrSiteURL
        Dim retVal As RSBulkMove.rs.ListSubscriptionsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListSubscriptions(inValue)
        ' SubscriptionItems takes the response's array reference. An empty result and a missing
        ' one reach the caller as different values: an array of length zero versus Nothing.
        SubscriptionItems = retVal.SubscriptionItems
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous list returns the channel's task without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSubscriptionsAsync(ByVal request As RSBulkMove.rs.ListSubscriptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListSubscriptionsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListSubscriptionsAsync
        Return MyBase.Channel.ListSubscriptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' This flattened asynchronous list returns the task of the whole response. SubscriptionItems
    ''' is read from the awaited result.
    ''' </summary>
    Public Function ListSubscriptionsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPathOrSiteURL As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListSubscriptionsResponse)
        Dim inValue As RSBulkMove.rs.ListSubscriptionsRequest = New RSBulkMove.rs.ListSubscriptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPathOrSiteURL = ItemPathOrSiteURL
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListSubscriptionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the contract member for ListMySubscriptions, which has its own request and response
    ''' types even though its inputs match ListSubscriptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListMySubscriptions(ByVal request As RSBulkMove.rs.ListMySubscriptionsRequest) As RSBulkMove.rs.ListMySubscriptionsResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListMySubscriptions
        Return MyBase.Channel.ListMySubscriptions(request)
    End Function
    
    ''' <summary>
    ''' This overload has the same shape as ListSubscriptions: a header and an ItemPathOrSiteURL go
    ''' in, and a Subscription array comes out through SubscriptionItems. Only the request type, and
    ''' so the remote operation called, differs.
    ''' </summary>
    Public Function ListMySubscriptions(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPathOrSiteURL As String, <System.Runtime.InteropServices.OutAttribute()> ByRef SubscriptionItems() As RSBulkMove.rs.Subscription) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListMySubscriptionsRequest = New RSBulkMove.rs.ListMySubscriptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPathOrSiteURL = ItemPathOrSiteURL
        Dim retVal As RSBulkMove.rs.ListMySubscriptionsResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListMySubscriptions(inValue)
        ' As in ListSubscriptions, the caller gets the response's array reference, or Nothing if
        ' the response carries none.
        SubscriptionItems = retVal.SubscriptionItems
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous member hands the caller-built request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListMySubscriptionsAsync(ByVal request As RSBulkMove.rs.ListMySubscriptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListMySubscriptionsResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListMySubscriptionsAsync
        Return MyBase.Channel.ListMySubscriptionsAsync(request)
    End Function
    
    ''' <summary>
    ''' This flattened asynchronous form returns the task of the whole ListMySubscriptions response.
    ''' </summary>
    Public Function ListMySubscriptionsAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal ItemPathOrSiteURL As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListMySubscriptionsResponse)
        Dim inValue As RSBulkMove.rs.ListMySubscriptionsRequest = New RSBulkMove.rs.ListMySubscriptionsRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.ItemPathOrSiteURL = ItemPathOrSiteURL
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListMySubscriptionsAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the contract member for listing subscriptions by data source.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSubscriptionsUsingDataSource(ByVal request As RSBulkMove.rs.ListSubscriptionsUsingDataSourceRequest) As RSBulkMove.rs.ListSubscriptionsUsingDataSourceResponse Implements RSBulkMove.rs.ReportingService2010Soap.ListSubscriptionsUsingDataSource
        Return MyBase.Channel.ListSubscriptionsUsingDataSource(request)
    End Function
    
    ''' <summary>
    ''' Here DataSource is a String that is forwarded as is. PrepareQuery further down takes a
    ''' DataSource object instead. The matching Subscription array comes back through
    ''' SubscriptionItems.
    ''' </summary>
    Public Function ListSubscriptionsUsingDataSource(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSource As String, <System.Runtime.InteropServices.OutAttribute()> ByRef SubscriptionItems() As RSBulkMove.rs.Subscription) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ListSubscriptionsUsingDataSourceRequest = New RSBulkMove.rs.ListSubscriptionsUsingDataSourceRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSource = DataSource
        Dim retVal As RSBulkMove.rs.ListSubscriptionsUsingDataSourceResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListSubscriptionsUsingDataSource(inValue)
        ' The same rule holds as for the other list overloads: an empty array and Nothing are
        ' passed on unchanged and must be told apart by the caller.
        SubscriptionItems = retVal.SubscriptionItems
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous member returns the channel's task unawaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ListSubscriptionsUsingDataSourceAsync(ByVal request As RSBulkMove.rs.ListSubscriptionsUsingDataSourceRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListSubscriptionsUsingDataSourceResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ListSubscriptionsUsingDataSourceAsync
        Return MyBase.Channel.ListSubscriptionsUsingDataSourceAsync(request)
    End Function
    
    ''' <summary>
    ''' This flattened asynchronous form builds the two-field request and returns the task of the
    ''' full response.
    ''' </summary>
    Public Function ListSubscriptionsUsingDataSourceAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSource As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListSubscriptionsUsingDataSourceResponse)
        Dim inValue As RSBulkMove.rs.ListSubscriptionsUsingDataSourceRequest = New RSBulkMove.rs.ListSubscriptionsUsingDataSourceRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSource = DataSource
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ListSubscriptionsUsingDataSourceAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the contract member for changing a subscription's owner. It returns the typed
    ''' response as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ChangeSubscriptionOwner(ByVal request As RSBulkMove.rs.ChangeSubscriptionOwnerRequest) As RSBulkMove.rs.ChangeSubscriptionOwnerResponse Implements RSBulkMove.rs.ReportingService2010Soap.ChangeSubscriptionOwner
        Return MyBase.Channel.ChangeSubscriptionOwner(request)
    End Function
    
    ''' <summary>
    ''' Both SubscriptionID and NewOwner are plain strings, passed through with no checks. The only
    ''' thing returned is ServerInfoHeader.
    ''' </summary>
    Public Function ChangeSubscriptionOwner(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal SubscriptionID As String, ByVal NewOwner As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.ChangeSubscriptionOwnerRequest = New RSBulkMove.rs.ChangeSubscriptionOwnerRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.SubscriptionID = SubscriptionID
        ' NewOwner is stored after SubscriptionID. The order of the field assignments has no
        ' effect on the request, since each field is set on its own.
        inValue.NewOwner = NewOwner
        Dim retVal As RSBulkMove.rs.ChangeSubscriptionOwnerResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).ChangeSubscriptionOwner(inValue)
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous owner change returns the channel's task directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function ChangeSubscriptionOwnerAsync(ByVal request As RSBulkMove.rs.ChangeSubscriptionOwnerRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ChangeSubscriptionOwnerResponse) Implements RSBulkMove.rs.ReportingService2010Soap.ChangeSubscriptionOwnerAsync
        Return MyBase.Channel.ChangeSubscriptionOwnerAsync(request)
    End Function
    
    ''' <summary>
    ''' This flattened asynchronous form fills the same three fields and returns the task of the
    ''' whole response.
    ''' </summary>
    Public Function ChangeSubscriptionOwnerAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal SubscriptionID As String, ByVal NewOwner As String) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ChangeSubscriptionOwnerResponse)
        Dim inValue As RSBulkMove.rs.ChangeSubscriptionOwnerRequest = New RSBulkMove.rs.ChangeSubscriptionOwnerRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.SubscriptionID = SubscriptionID
        inValue.NewOwner = NewOwner
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).ChangeSubscriptionOwnerAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the contract member for creating a data source item. The flattened overload below
    ''' reaches it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateDataSource(ByVal request As RSBulkMove.rs.CreateDataSourceRequest) As RSBulkMove.rs.CreateDataSourceResponse Implements RSBulkMove.rs.ReportingService2010Soap.CreateDataSource
        Return MyBase.Channel.CreateDataSource(request)
    End Function
    
    ''' <summary>
    ''' This overload sends the data source name, its Parent, an Overwrite flag, a
    ''' DataSourceDefinition and a Property array. The CatalogItem the response holds comes back
    ''' through the ByRef ItemInfo, which is never read on input.
    ''' </summary>
    Public Function CreateDataSource(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition As RSBulkMove.rs.DataSourceDefinition, ByVal Properties() As RSBulkMove.rs.Property, <System.Runtime.InteropServices.OutAttribute()> ByRef ItemInfo As RSBulkMove.rs.CatalogItem) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.CreateDataSourceRequest = New RSBulkMove.rs.CreateDataSourceRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSource = DataSource
        inValue.Parent = Parent
        ' Overwrite is a Boolean value type, so unlike the reference fields it always carries True
        ' or False and never Nothing. For example, a caller that passes False sends False.
        inValue.Overwrite = Overwrite
        inValue.Definition = Definition
        inValue.Properties = Properties
        Dim retVal As RSBulkMove.rs.CreateDataSourceResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateDataSource(inValue)
        ' ItemInfo is set only when the call succeeds. If the call fails, the caller's variable
        ' keeps its earlier CatalogItem or Nothing.
        ItemInfo = retVal.ItemInfo
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous create returns the channel's task unawaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateDataSourceAsync(ByVal request As RSBulkMove.rs.CreateDataSourceRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateDataSourceResponse) Implements RSBulkMove.rs.ReportingService2010Soap.CreateDataSourceAsync
        Return MyBase.Channel.CreateDataSourceAsync(request)
    End Function
    
    ''' <summary>
    ''' This flattened asynchronous form fills the same six request fields. The caller reads
    ''' ItemInfo from the awaited response.
    ''' </summary>
    Public Function CreateDataSourceAsync(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSource As String, ByVal Parent As String, ByVal Overwrite As Boolean, ByVal Definition As RSBulkMove.rs.DataSourceDefinition, ByVal Properties() As RSBulkMove.rs.Property) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateDataSourceResponse)
        Dim inValue As RSBulkMove.rs.CreateDataSourceRequest = New RSBulkMove.rs.CreateDataSourceRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSource = DataSource
        inValue.Parent = Parent
        inValue.Overwrite = Overwrite
        inValue.Definition = Definition
        inValue.Properties = Properties
        Return CType(Me,RSBulkMove.rs.ReportingService2010Soap).CreateDataSourceAsync(inValue)
    End Function
    
    ''' <summary>
    ''' This is the contract member for PrepareQuery. It forwards the request and returns the full
    ''' typed response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function PrepareQuery(ByVal request As RSBulkMove.rs.PrepareQueryRequest) As RSBulkMove.rs.PrepareQueryResponse Implements RSBulkMove.rs.ReportingService2010Soap.PrepareQuery
        Return MyBase.Channel.PrepareQuery(request)
    End Function
    
    ''' <summary>
    ''' This overload takes a DataSource object and a DataSetDefinition. It returns three outputs
    ''' through ByRef arguments: DataSettings, Changed and ParameterNames. The DataSet argument is
    ''' ByVal, so the caller's variable is never reassigned, and the result arrives as a separate
    ''' DataSetDefinition in DataSettings.
    ''' </summary>
    Public Function PrepareQuery(ByVal TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader, ByVal DataSource As RSBulkMove.rs.DataSource, ByVal DataSet As RSBulkMove.rs.DataSetDefinition, <System.Runtime.InteropServices.OutAttribute()> ByRef DataSettings As RSBulkMove.rs.DataSetDefinition, <System.Runtime.InteropServices.OutAttribute()> ByRef Changed As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef ParameterNames() As String) As RSBulkMove.rs.ServerInfoHeader
        Dim inValue As RSBulkMove.rs.PrepareQueryRequest = New RSBulkMove.rs.PrepareQueryRequest()
        inValue.TrustedUserHeader = TrustedUserHeader
        inValue.DataSource = DataSource
        inValue.DataSet = DataSet
        Dim retVal As RSBulkMove.rs.PrepareQueryResponse = CType(Me,RSBulkMove.rs.ReportingService2010Soap).PrepareQuery(inValue)
        ' The three outputs are assigned one after another, only after a successful call. Changed
        ' takes the response's Boolean as is, so a caller that passed True gets False back
        ' whenever the response says False.
        DataSettings = retVal.DataSettings
        Changed = retVal.Changed
        ParameterNames = retVal.ParameterNames
        Return retVal.ServerInfoHeader
    End Function
    
    ''' <summary>
    ''' This asynchronous PrepareQuery takes a caller-built request and is not marked Advanced.
    ''' DataSettings, Changed and ParameterNames all have to be read from the awaited response.
    ''' </summary>
    Public Function PrepareQueryAsync(ByVal request As RSBulkMove.rs.PrepareQueryRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.PrepareQueryResponse) Implements RSBulkMove.rs.ReportingService2010Soap.PrepareQueryAsync
        Return MyBase.Channel.PrepareQueryAsync(request)
    End Function
End Class
