''' <summary>
''' Declares the SOAP message shapes for talking to the report server: one request class and one
''' response class per operation, each made only of public fields. Every class is a wrapped message
''' contract, so WCF writes its body fields inside one element named by WrapperName, in the sequence
''' set by their Order values. Changing a wrapper name, namespace or Order value therefore changes
''' the XML the server receives. Requests put a TrustedUserHeader into the SOAP header, and
''' responses return a ServerInfoHeader there. A Boolean or Integer field left unset is still sent,
''' as False or 0.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CancelJob", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CancelJobRequest

    ''' <summary>
    ''' MessageHeaderAttribute rather than MessageBodyMemberAttribute puts this object in the SOAP
    ''' Header block, outside the CancelJob wrapper element. Every request class below declares the
    ''' same header field with the same namespace.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    ''' <summary>
    ''' Order 0 with no other body member makes JobID the first and only element inside the
    ''' CancelJob wrapper. The element name comes from the field name because the attribute sets no
    ''' Name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public JobID As String
End Class

''' <summary>
''' Reply to CancelJob. WCF matches the incoming wrapper element by the name CancelJobResponse in
''' the shared namespace, then fills the header field and the one Boolean body field from it.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CancelJobResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CancelJobResponse

    ''' <summary>
    ''' Read from the SOAP header of the reply, not from the body. Every response class in this file
    ''' declares this field the same way, so code that inspects server information can take it from
    ''' any reply.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    ''' <summary>
    ''' Boolean is a value type, so this field holds False until deserialization assigns it and can
    ''' never be Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public CancelJobResult As Boolean
End Class

''' <summary>
''' Request for ChangeSubscriptionOwner with two string body elements in a fixed sequence:
''' SubscriptionID at Order 0, then NewOwner at Order 1. Swapping the two Order values would swap
''' the elements on the wire, and the server would read the identifier as the owner.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ChangeSubscriptionOwner", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ChangeSubscriptionOwnerRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    ''' <summary>
    ''' First body element; its String type and name match SubscriptionID in
    ''' CreateSubscriptionResponse and CreateDataDrivenSubscriptionResponse, so a value from either
    ''' reply can be assigned here directly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public SubscriptionID As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public NewOwner As String
End Class

''' <summary>
''' Reply to ChangeSubscriptionOwner with no body member. The wrapper element arrives empty, and
''' only the ServerInfoHeader carries data back.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ChangeSubscriptionOwnerResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ChangeSubscriptionOwnerResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for CreateCacheRefreshPlan with five body elements at Order 0 through 4: ItemPath,
''' Description, EventType, MatchData and the Parameters array. The same four trailing names appear
''' in SetCacheRefreshPlanPropertiesRequest at Orders 1 to 4, so a plan's settings can be copied
''' between the two by field name.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateCacheRefreshPlan", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateCacheRefreshPlanRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Description As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public EventType As String

    ''' <summary>
    ''' Plain string at Order 3, sent as its own element right after EventType; this contract does
    ''' not parse or check its content.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public MatchData As String

    ''' <summary>
    ''' Array of rs.ParameterValue at the last position. As an array field it starts as Nothing
    ''' until the caller assigns it, and the contract sets no length limit.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=4)>  _
    Public Parameters() As RSBulkMove.rs.ParameterValue
End Class

''' <summary>
''' Reply to CreateCacheRefreshPlan with one string body element. Its name and type match the
''' identifier field of DeleteCacheRefreshPlanRequest, GetCacheRefreshPlanPropertiesRequest and
''' SetCacheRefreshPlanPropertiesRequest, so the returned value can be passed to those requests
''' unchanged.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateCacheRefreshPlanResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateCacheRefreshPlanResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public CacheRefreshPlanID As String
End Class

''' <summary>
''' Request for CreateCatalogItem with six body elements in this sequence: ItemType (0), Name (1),
''' Parent (2), Overwrite (3), Definition (4) and Properties (5). Unlike CreateDataSourceRequest,
''' the content travels as raw bytes here, not as a typed definition object.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateCatalogItem", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateCatalogItemRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemType As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Name As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Parent As String

    ''' <summary>
    ''' Value-type flag. A request built without setting it still sends the element, carrying False,
    ''' at position 3 of the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public Overwrite As Boolean

    ''' <summary>
    ''' Raw content bytes. A Byte array is written into XML as base64 text, so a three-byte array 1,
    ''' 2, 3 goes out as the four characters AQID. It has the same type as Definition in
    ''' GetItemDefinitionResponse, so fetched bytes can be passed here without conversion.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=4)>  _
    Public Definition() As Byte

    ''' <summary>
    ''' Property is a VB keyword, so the type name is bracketed; the bracket affects only the source
    ''' and not the serialized element or type name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=5)>  _
    Public Properties() As RSBulkMove.rs.[Property]
End Class

''' <summary>
''' Reply to CreateCatalogItem: a CatalogItem at Order 0 followed by an array of rs.Warning at Order
''' 1. GenerateModelResponse has the same two body fields in the same order.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateCatalogItemResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateCatalogItemResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemInfo As RSBulkMove.rs.CatalogItem

    ''' <summary>
    ''' Array of warnings at Order 1. The contract does not say whether an empty reply yields
    ''' Nothing or a zero-length array, so callers that loop over it must handle both.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Warnings() As RSBulkMove.rs.Warning
End Class

''' <summary>
''' Request for CreateDataDrivenSubscription with seven body elements, Order 0 to 6. Compared with
''' CreateSubscriptionRequest it inserts DataRetrievalPlan at Order 2, which shifts Description,
''' EventType and MatchData one place later, and it types Parameters as a base class whose items may
''' be either of two subtypes.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateDataDrivenSubscription", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateDataDrivenSubscriptionRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ExtensionSettings As RSBulkMove.rs.ExtensionSettings

    ''' <summary>
    ''' Order 2, present only in the data-driven variants; CreateSubscriptionRequest has no
    ''' counterpart, so its Description sits at Order 2 instead.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public DataRetrievalPlan As RSBulkMove.rs.DataRetrievalPlan

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public Description As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=4)>  _
    Public EventType As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=5)>  _
    Public MatchData As String

    ''' <summary>
    ''' The array is declared with the base type ParameterValueOrFieldReference. The two
    ''' XmlArrayItemAttribute entries, which the XmlSerializer honours, list ParameterFieldReference
    ''' and ParameterValue as the concrete types an item may have, so one array can mix both kinds.
    ''' Each item is written under an element name derived from its runtime type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=6),  _
     System.Xml.Serialization.XmlArrayItemAttribute(GetType(RSBulkMove.rs.ParameterFieldReference)),  _
     System.Xml.Serialization.XmlArrayItemAttribute(GetType(RSBulkMove.rs.ParameterValue))>  _
    Public Parameters() As RSBulkMove.rs.ParameterValueOrFieldReference
End Class

''' <summary>
''' Reply to CreateDataDrivenSubscription. It has the same single String body field, SubscriptionID,
''' as CreateSubscriptionResponse, so both kinds of identifier can feed the same later requests.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateDataDrivenSubscriptionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateDataDrivenSubscriptionResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public SubscriptionID As String
End Class

''' <summary>
''' Request for CreateDataSource with five body elements: the DataSource name (0), Parent (1),
''' Overwrite (2), a typed Definition object (3) and Properties (4). Here Overwrite comes before
''' Definition at Order 2; in CreateCatalogItemRequest it sits at Order 3.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateDataSource", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateDataSourceRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    ''' <summary>
    ''' A String naming the data source. This differs from PrepareQueryRequest, where a field with
    ''' the same name holds an rs.DataSource object.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public DataSource As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Parent As String

    ''' <summary>
    ''' Sent as False when left unset, because Boolean fields always have a value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Overwrite As Boolean

    ''' <summary>
    ''' Typed as rs.DataSourceDefinition, the same type GetDataSourceContentsResponse returns and
    ''' SetDataSourceContentsRequest accepts, so a definition read from one place can be reused here
    ''' without conversion.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public Definition As RSBulkMove.rs.DataSourceDefinition

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=4)>  _
    Public Properties() As RSBulkMove.rs.[Property]
End Class

''' <summary>
''' Reply to CreateDataSource with a single CatalogItem body field. Unlike CreateCatalogItemResponse
''' it declares no Warnings array.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateDataSourceResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateDataSourceResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemInfo As RSBulkMove.rs.CatalogItem
End Class

''' <summary>
''' Request for CreateFolder with three body elements: Folder (0), Parent (1) and the Properties
''' array (2). The folder's name and its parent path are sent as separate strings, not joined into
''' one path.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateFolder", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateFolderRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Folder As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Parent As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Properties() As RSBulkMove.rs.[Property]
End Class

''' <summary>
''' Reply to CreateFolder: the same shape as CreateDataSourceResponse, one CatalogItem at Order 0
''' and nothing else in the body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateFolderResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateFolderResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemInfo As RSBulkMove.rs.CatalogItem
End Class

''' <summary>
''' Request for CreateItemHistorySnapshot whose body is just the ItemPath string at Order 0.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateItemHistorySnapshot", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateItemHistorySnapshotRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to CreateItemHistorySnapshot: HistoryID at Order 0 and a Warnings array at Order 1. The
''' HistoryID string has the same name and type as the field DeleteItemHistorySnapshotRequest and
''' GetItemParametersRequest take.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateItemHistorySnapshotResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateItemHistorySnapshotResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public HistoryID As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Warnings() As RSBulkMove.rs.Warning
End Class

''' <summary>
''' Request for CreateLinkedItem with four body elements: ItemPath (0), Parent (1), Link (2) and
''' Properties (3). Link is a String, the same type GetItemLinkResponse returns and
''' SetItemLinkRequest accepts.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateLinkedItem", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateLinkedItemRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Parent As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Link As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public Properties() As RSBulkMove.rs.[Property]
End Class

''' <summary>
''' Reply to CreateLinkedItem with an empty body. Unlike CreateCatalogItemResponse it returns no
''' CatalogItem, so a caller that needs the new item's details must fetch them with another request.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateLinkedItemResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateLinkedItemResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for CreateReportEditSession: Report (0), Parent (1) and a Definition byte array (2),
''' which is serialized as base64 text like the other Byte-array definitions in this file.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateReportEditSession", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateReportEditSessionRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Report As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Parent As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Definition() As Byte
End Class

''' <summary>
''' Reply to CreateReportEditSession: an EditSessionID string at Order 0 and a Warnings array at
''' Order 1.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateReportEditSessionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateReportEditSessionResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public EditSessionID As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Warnings() As RSBulkMove.rs.Warning
End Class

''' <summary>
''' Request for CreateRole: Name (0), Description (1) and a TaskIDs string array (2).
''' SetRolePropertiesRequest uses the same three names in the same order.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateRole", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateRoleRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Name As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Description As String

    ''' <summary>
    ''' Array of task identifier strings. ListTasksResponse returns rs.Task objects rather than
    ''' strings, so a caller building this list must take the identifiers out of those objects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public TaskIDs() As String
End Class

''' <summary>
''' Reply to CreateRole with no body member; only the header returns.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateRoleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateRoleResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for CreateSchedule: Name (0), a typed ScheduleDefinition (1) and SiteUrl (2).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateSchedule", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateScheduleRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Name As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ScheduleDefinition As RSBulkMove.rs.ScheduleDefinition

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public SiteUrl As String
End Class

''' <summary>
''' Reply to CreateSchedule with one ScheduleID string. It has the name and type of the identifier
''' that DeleteScheduleRequest, PauseScheduleRequest, ResumeScheduleRequest,
''' GetSchedulePropertiesRequest and ListScheduledItemsRequest accept.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateScheduleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateScheduleResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ScheduleID As String
End Class

''' <summary>
''' Request for CreateSubscription with six body elements: ItemPath (0), ExtensionSettings (1),
''' Description (2), EventType (3), MatchData (4) and Parameters (5). Its Parameters array holds
''' only rs.ParameterValue, unlike the data-driven variant.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateSubscription", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateSubscriptionRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    ''' <summary>
    ''' Order 1 directly after ItemPath. In the data-driven request the same type also sits at Order
    ''' 1 but is followed by DataRetrievalPlan, so the positions of later fields differ between the
    ''' two.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ExtensionSettings As RSBulkMove.rs.ExtensionSettings

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Description As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public EventType As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=4)>  _
    Public MatchData As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=5)>  _
    Public Parameters() As RSBulkMove.rs.ParameterValue
End Class

''' <summary>
''' Reply to CreateSubscription with a single SubscriptionID string body field.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="CreateSubscriptionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class CreateSubscriptionResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public SubscriptionID As String
End Class

''' <summary>
''' Request for DeleteCacheRefreshPlan whose only body element is the CacheRefreshPlanID string that
''' CreateCacheRefreshPlanResponse hands back.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCacheRefreshPlan", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class DeleteCacheRefreshPlanRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public CacheRefreshPlanID As String
End Class

''' <summary>
''' Reply to DeleteCacheRefreshPlan with an empty wrapper; no result value is declared.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCacheRefreshPlanResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class DeleteCacheRefreshPlanResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for DeleteItem whose body is a single ItemPath string at Order 0.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteItem", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class DeleteItemRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to DeleteItem. No body member is declared, so the caller gets only ServerInfoHeader back.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteItemResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class DeleteItemResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for DeleteItemHistorySnapshot with ItemPath at Order 0 and HistoryID at Order 1, both
''' plain strings. HistoryID matches the field returned by CreateItemHistorySnapshotResponse.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteItemHistorySnapshot", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class DeleteItemHistorySnapshotRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public HistoryID As String
End Class

''' <summary>
''' Reply to DeleteItemHistorySnapshot with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteItemHistorySnapshotResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class DeleteItemHistorySnapshotResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for DeleteRole naming the role by a single Name string at Order 0. The same field leads
''' CreateRoleRequest, GetRolePropertiesRequest and SetRolePropertiesRequest.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteRole", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class DeleteRoleRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Name As String
End Class

''' <summary>
''' Reply to DeleteRole; the wrapper element carries no children.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteRoleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class DeleteRoleResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for DeleteSchedule with one ScheduleID string at Order 0.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSchedule", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class DeleteScheduleRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ScheduleID As String
End Class

''' <summary>
''' Reply to DeleteSchedule with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteScheduleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class DeleteScheduleResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for DeleteSubscription; its single SubscriptionID string is the same field used by
''' ChangeSubscriptionOwnerRequest and GetSubscriptionPropertiesRequest.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSubscription", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class DeleteSubscriptionRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public SubscriptionID As String
End Class

''' <summary>
''' Reply to DeleteSubscription; only the server information header is returned.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSubscriptionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class DeleteSubscriptionResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for DisableDataSource whose body is one DataSource string. EnableDataSourceRequest has
''' an identical shape, so only the wrapper name tells the server which operation is meant.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DisableDataSource", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class DisableDataSourceRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public DataSource As String
End Class

''' <summary>
''' Reply to DisableDataSource with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DisableDataSourceResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class DisableDataSourceResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for EnableDataSource, field for field the same as DisableDataSourceRequest. Copying one
''' class into the other without changing WrapperName would silently call the wrong operation.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="EnableDataSource", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class EnableDataSourceRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public DataSource As String
End Class

''' <summary>
''' Reply to EnableDataSource with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="EnableDataSourceResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class EnableDataSourceResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for FindItems with four body elements: the Folder to search (0), a BooleanOperator enum
''' (1), SearchOptions as rs.Property entries (2) and SearchConditions (3).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="FindItems", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class FindItemsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Folder As String

    ''' <summary>
    ''' An enum field is a value type. Left unset, it holds the enum's zero value, and that value is
    ''' serialized.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public BooleanOperator As RSBulkMove.rs.BooleanOperatorEnum

    ''' <summary>
    ''' Reuses the rs.Property type for search options rather than a dedicated options type. Its
    ''' element name, SearchOptions, is what tells the two Property arrays in this file apart on the
    ''' wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public SearchOptions() As RSBulkMove.rs.[Property]

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public SearchConditions() As RSBulkMove.rs.SearchCondition
End Class

''' <summary>
''' Reply to FindItems with an Items array of CatalogItem. ListScheduledItemsResponse also uses the
''' name Items for the same type.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="FindItemsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class FindItemsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Items() As RSBulkMove.rs.CatalogItem
End Class

''' <summary>
''' Request for FireEvent: EventType (0), EventData (1) and SiteUrl (2), all strings.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="FireEvent", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class FireEventRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public EventType As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public EventData As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public SiteUrl As String
End Class

''' <summary>
''' Reply to FireEvent with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="FireEventResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class FireEventResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for FlushCache whose body is one ItemPath string.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="FlushCache", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class FlushCacheRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to FlushCache; the wrapper element is empty.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="FlushCacheResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class FlushCacheResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for GenerateModel: DataSource (0), Model (1), Parent (2) and Properties (3). DataSource
''' is a String here, as in most requests, not the object type PrepareQueryRequest uses.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateModel", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GenerateModelRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public DataSource As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Model As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Parent As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public Properties() As RSBulkMove.rs.[Property]
End Class

''' <summary>
''' Reply to GenerateModel: an ItemInfo CatalogItem (0) and Warnings (1), the same layout as
''' CreateCatalogItemResponse.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateModelResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GenerateModelResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemInfo As RSBulkMove.rs.CatalogItem

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Warnings() As RSBulkMove.rs.Warning
End Class

''' <summary>
''' Request for GetCacheOptions whose body is a single ItemPath string.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetCacheOptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetCacheOptionsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to GetCacheOptions: a CacheItem Boolean (0) and an ExpirationDefinition named Item (1).
''' SetCacheOptionsRequest takes the same two fields one position later, after its ItemPath, so they
''' can be copied across by name.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetCacheOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetCacheOptionsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public CacheItem As Boolean

    ''' <summary>
    ''' Typed as the rs.ExpirationDefinition class, so it can arrive as Nothing, unlike the Boolean
    ''' before it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Item As RSBulkMove.rs.ExpirationDefinition
End Class

''' <summary>
''' Request for GetCacheRefreshPlanProperties with one CacheRefreshPlanID string at Order 0.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetCacheRefreshPlanProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetCacheRefreshPlanPropertiesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public CacheRefreshPlanID As String
End Class

''' <summary>
''' Reply to GetCacheRefreshPlanProperties with six body elements: Description (0), LastRunStatus
''' (1), State (2), EventType (3), MatchData (4) and Parameters (5).
''' SetCacheRefreshPlanPropertiesRequest accepts only Description, EventType, MatchData and
''' Parameters, so LastRunStatus and State are read-only from the point of view of these contracts.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetCacheRefreshPlanPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetCacheRefreshPlanPropertiesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Description As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public LastRunStatus As String

    ''' <summary>
    ''' Enum value type; an unset value defaults to the enum's zero member.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public State As RSBulkMove.rs.CacheRefreshPlanState

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public EventType As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=4)>  _
    Public MatchData As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=5)>  _
    Public Parameters() As RSBulkMove.rs.ParameterValue
End Class

''' <summary>
''' Request for GetDataDrivenSubscriptionProperties with a DataDrivenSubscriptionID string at Order
''' 0. It uses a different element name from SubscriptionID, so the two cannot be swapped between
''' requests by position alone.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataDrivenSubscriptionProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetDataDrivenSubscriptionPropertiesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public DataDrivenSubscriptionID As String
End Class

''' <summary>
''' Reply to GetDataDrivenSubscriptionProperties with nine body elements, Order 0 to 8: Owner,
''' ExtensionSettings, DataRetrievalPlan, Description, Active, Status, EventType, MatchData and
''' Parameters. SetDataDrivenSubscriptionPropertiesRequest takes no Owner, Active or Status, so
''' those three come back here but cannot be sent through that request.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataDrivenSubscriptionPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetDataDrivenSubscriptionPropertiesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Owner As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ExtensionSettings As RSBulkMove.rs.ExtensionSettings

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public DataRetrievalPlan As RSBulkMove.rs.DataRetrievalPlan

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public Description As String

    ''' <summary>
    ''' Typed as rs.ActiveState; the same type appears in GetSubscriptionPropertiesResponse at Order
    ''' 3 rather than 4, because that reply has no DataRetrievalPlan.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=4)>  _
    Public Active As RSBulkMove.rs.ActiveState

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=5)>  _
    Public Status As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=6)>  _
    Public EventType As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=7)>  _
    Public MatchData As String

    ''' <summary>
    ''' Same mixed array declaration as in the create and set data-driven requests, here at Order 8.
    ''' The two XmlArrayItemAttribute entries let each item deserialize as either
    ''' ParameterFieldReference or ParameterValue, so code reading it must check each item's runtime
    ''' type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=8),  _
     System.Xml.Serialization.XmlArrayItemAttribute(GetType(RSBulkMove.rs.ParameterFieldReference)),  _
     System.Xml.Serialization.XmlArrayItemAttribute(GetType(RSBulkMove.rs.ParameterValue))>  _
    Public Parameters() As RSBulkMove.rs.ParameterValueOrFieldReference
End Class

''' <summary>
''' Request for GetDataSourceContents whose body is one DataSource string.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataSourceContents", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetDataSourceContentsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public DataSource As String
End Class

''' <summary>
''' Reply to GetDataSourceContents with a typed DataSourceDefinition body field. It has the same
''' type as Definition in CreateDataSourceRequest and SetDataSourceContentsRequest.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataSourceContentsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetDataSourceContentsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Definition As RSBulkMove.rs.DataSourceDefinition
End Class

''' <summary>
''' Request for GetExecutionOptions with only an ItemPath at Order 0.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetExecutionOptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetExecutionOptionsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to GetExecutionOptions: an ExecutionSetting string (0) and a ScheduleDefinitionOrReference
''' named Item (1). SetExecutionOptionsRequest takes both fields after its ItemPath, at Orders 1 and
''' 2.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetExecutionOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetExecutionOptionsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ExecutionSetting As String

    ''' <summary>
    ''' Declared with the base type ScheduleDefinitionOrReference. Unlike the Parameters arrays, no
    ''' XmlArrayItemAttribute lists subtypes here, so this field is mapped through whatever the
    ''' serializer registers for that type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Item As RSBulkMove.rs.ScheduleDefinitionOrReference
End Class

''' <summary>
''' Request for GetExtensionSettings whose body is a single Extension string.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetExtensionSettings", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetExtensionSettingsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Extension As String
End Class

''' <summary>
''' Reply to GetExtensionSettings with an array of rs.ExtensionParameter.
''' ValidateExtensionSettingsResponse returns the same element type in its ParameterErrors field.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetExtensionSettingsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetExtensionSettingsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ExtensionParameters() As RSBulkMove.rs.ExtensionParameter
End Class

''' <summary>
''' Request for GetItemDataSourcePrompts with a single ItemPath body element.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemDataSourcePrompts", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemDataSourcePromptsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to GetItemDataSourcePrompts returning a DataSourcePrompts array of rs.DataSourcePrompt.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemDataSourcePromptsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemDataSourcePromptsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public DataSourcePrompts() As RSBulkMove.rs.DataSourcePrompt
End Class

''' <summary>
''' Request for GetItemDataSources carrying only ItemPath.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemDataSources", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemDataSourcesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to GetItemDataSources with an array of rs.DataSource. SetItemDataSourcesRequest accepts an
''' array of the same type at Order 1, so a fetched list can be sent back after editing.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemDataSourcesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemDataSourcesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public DataSources() As RSBulkMove.rs.DataSource
End Class

''' <summary>
''' Request for GetItemDefinition with ItemPath as its only body element.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemDefinition", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemDefinitionRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to GetItemDefinition with the item content as a Byte array, decoded from base64 text in
''' the XML. Its type matches Definition in CreateCatalogItemRequest and SetItemDefinitionRequest.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemDefinitionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemDefinitionResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Definition() As Byte
End Class

''' <summary>
''' Request for GetItemHistoryLimit with only an ItemPath.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemHistoryLimit", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemHistoryLimitRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to GetItemHistoryLimit: HistoryLimit Integer (0), IsSystem Boolean (1) and SystemLimit
''' Integer (2). SetItemHistoryLimitRequest sends UseSystem before HistoryLimit, so the order of the
''' flag and the number is reversed between the get and set messages.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemHistoryLimitResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemHistoryLimitResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    ''' <summary>
    ''' A 32-bit Integer ranging from -2,147,483,648 to 2,147,483,647; the contract itself places no
    ''' tighter bounds on it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public HistoryLimit As Integer

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public IsSystem As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public SystemLimit As Integer
End Class

''' <summary>
''' Request for GetItemHistoryOptions whose body is one ItemPath string.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemHistoryOptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemHistoryOptionsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to GetItemHistoryOptions: EnableManualSnapshotCreation (0), KeepExecutionSnapshots (1) and
''' a ScheduleDefinitionOrReference named Item (2). SetItemHistoryOptionsRequest takes the same
''' three at Orders 1 to 3.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemHistoryOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemHistoryOptionsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public EnableManualSnapshotCreation As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public KeepExecutionSnapshots As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Item As RSBulkMove.rs.ScheduleDefinitionOrReference
End Class

''' <summary>
''' Request for GetItemLink with a single ItemPath body element.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemLink", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemLinkRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to GetItemLink with one Link string, the same name and type that CreateLinkedItemRequest
''' and SetItemLinkRequest send.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemLinkResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemLinkResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Link As String
End Class

''' <summary>
''' Request for GetItemParameters with five body elements: ItemPath (0), HistoryID (1), ForRendering
''' (2), Values (3) and Credentials (4).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemParameters", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemParametersRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public HistoryID As String

    ''' <summary>
    ''' Value-type flag; left unset it is sent as False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public ForRendering As Boolean

    ''' <summary>
    ''' Array of rs.ParameterValue supplied as input values. The response returns rs.ItemParameter
    ''' objects instead, which is a different type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public Values() As RSBulkMove.rs.ParameterValue

    ''' <summary>
    ''' Array of rs.DataSourceCredentials at the final position; it stays Nothing unless the caller
    ''' assigns it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=4)>  _
    Public Credentials() As RSBulkMove.rs.DataSourceCredentials
End Class

''' <summary>
''' Reply to GetItemParameters with an array of rs.ItemParameter, the same element type
''' SetItemParametersRequest accepts at Order 1.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemParametersResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemParametersResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Parameters() As RSBulkMove.rs.ItemParameter
End Class

''' <summary>
''' Request for GetItemReferences: ItemPath (0) and a ReferenceItemType string (1).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemReferences", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemReferencesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ReferenceItemType As String
End Class

''' <summary>
''' Reply to GetItemReferences with an array of rs.ItemReferenceData. SetItemReferencesRequest takes
''' rs.ItemReference, a different type, so results cannot be passed back without building new
''' objects.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemReferencesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemReferencesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemReferences() As RSBulkMove.rs.ItemReferenceData
End Class

''' <summary>
''' Request for GetItemType whose only body element is ItemPath.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemType", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemTypeRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to GetItemType with one string field. The brackets around Type only escape the VB keyword;
''' the element name on the wire is Type.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetItemTypeResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetItemTypeResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public [Type] As String
End Class

''' <summary>
''' Request for GetModelItemPermissions: Model (0) and ModelItemID (1). Several model requests in
''' this file share this two-string prefix.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetModelItemPermissions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetModelItemPermissionsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Model As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ModelItemID As String
End Class

''' <summary>
''' Reply to GetModelItemPermissions with a Permissions string array, the same shape as
''' GetPermissionsResponse and GetSystemPermissionsResponse.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetModelItemPermissionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetModelItemPermissionsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Permissions() As String
End Class

''' <summary>
''' Request for GetModelItemPolicies with the Model and ModelItemID strings at Orders 0 and 1.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetModelItemPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetModelItemPoliciesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Model As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ModelItemID As String
End Class

''' <summary>
''' Reply to GetModelItemPolicies: a Policies array of rs.Policy (0) and an InheritParent Boolean
''' (1). SetModelItemPoliciesRequest accepts policies but has no InheritParent field.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetModelItemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetModelItemPoliciesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Policies() As RSBulkMove.rs.Policy

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public InheritParent As Boolean
End Class

''' <summary>
''' Request for GetPermissions with ItemPath as the sole body element.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetPermissions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetPermissionsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to GetPermissions carrying a Permissions array of strings.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetPermissionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetPermissionsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Permissions() As String
End Class

''' <summary>
''' Request for GetPolicies whose body is one ItemPath.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetPoliciesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to GetPolicies: Policies (0) and InheritParent (1). SetPoliciesRequest sends only
''' Policies, so this flag has no counterpart on the set side in these contracts.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetPoliciesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Policies() As RSBulkMove.rs.Policy

    ''' <summary>
    ''' Boolean, so a missing value cannot be represented; it is False unless deserialization sets
    ''' it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public InheritParent As Boolean
End Class

''' <summary>
''' Request for GetProperties: ItemPath (0) and a Properties array (1). It is the only request in
''' this file that carries two SOAP headers.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetPropertiesRequest

    ''' <summary>
    ''' Second header field, written next to TrustedUserHeader in the SOAP Header block. Order
    ''' values apply only to body members, so the sequence of these two header fields carries no
    ''' meaning on the wire.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ItemNamespaceHeader As RSBulkMove.rs.ItemNamespaceHeader

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    ''' <summary>
    ''' Array of rs.Property sent as input. The reply returns values in a differently named element,
    ''' Values, of the same element type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Properties() As RSBulkMove.rs.[Property]
End Class

''' <summary>
''' Reply to GetProperties returning a Values array of rs.Property.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetPropertiesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Values() As RSBulkMove.rs.[Property]
End Class

''' <summary>
''' Request for GetReportServerConfigInfo whose only body element is the ScaleOut Boolean, sent as
''' False when not set.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportServerConfigInfo", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetReportServerConfigInfoRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ScaleOut As Boolean
End Class

''' <summary>
''' Reply to GetReportServerConfigInfo with a single ServerConfigInfo string; the contract treats it
''' as opaque text.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetReportServerConfigInfoResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetReportServerConfigInfoResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ServerConfigInfo As String
End Class

''' <summary>
''' Request for GetRoleProperties: Name (0) and SiteUrl (1).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetRoleProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetRolePropertiesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Name As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public SiteUrl As String
End Class

''' <summary>
''' Reply to GetRoleProperties with TaskIDs at Order 0 and Description at Order 1.
''' SetRolePropertiesRequest puts Description before TaskIDs, so fields must be copied by name, not
''' by position.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetRolePropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetRolePropertiesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public TaskIDs() As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Description As String
End Class

''' <summary>
''' Request for GetScheduleProperties with one ScheduleID body element.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetScheduleProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetSchedulePropertiesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ScheduleID As String
End Class

''' <summary>
''' Reply to GetScheduleProperties with a single rs.Schedule object, the element type also used in
''' ListSchedulesResponse.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetSchedulePropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetSchedulePropertiesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Schedule As RSBulkMove.rs.Schedule
End Class

''' <summary>
''' Request for GetSubscriptionProperties with a single SubscriptionID.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetSubscriptionProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetSubscriptionPropertiesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public SubscriptionID As String
End Class

''' <summary>
''' Reply to GetSubscriptionProperties with eight body elements: Owner (0), ExtensionSettings (1),
''' Description (2), Active (3), Status (4), EventType (5), MatchData (6) and Parameters (7).
''' Parameters is a plain rs.ParameterValue array here, unlike the mixed array in the data-driven
''' reply.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetSubscriptionPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetSubscriptionPropertiesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Owner As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ExtensionSettings As RSBulkMove.rs.ExtensionSettings

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Description As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public Active As RSBulkMove.rs.ActiveState

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=4)>  _
    Public Status As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=5)>  _
    Public EventType As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=6)>  _
    Public MatchData As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=7)>  _
    Public Parameters() As RSBulkMove.rs.ParameterValue
End Class

''' <summary>
''' Request for GetSystemPermissions with no body member. The wrapper element is still written,
''' empty, with only the trusted-user header beside it.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetSystemPermissions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetSystemPermissionsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to GetSystemPermissions returning a Permissions string array.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetSystemPermissionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetSystemPermissionsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Permissions() As String
End Class

''' <summary>
''' Request for GetSystemPolicies that sends nothing beyond the header and an empty wrapper.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetSystemPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetSystemPoliciesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to GetSystemPolicies with only a Policies array. Unlike GetPoliciesResponse it declares no
''' InheritParent flag.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetSystemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetSystemPoliciesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Policies() As RSBulkMove.rs.Policy
End Class

''' <summary>
''' Request for GetSystemProperties with a Properties array of rs.Property at Order 0.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetSystemProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetSystemPropertiesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Properties() As RSBulkMove.rs.[Property]
End Class

''' <summary>
''' Reply to GetSystemProperties returning Values, an rs.Property array, the same shape as
''' GetPropertiesResponse.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetSystemPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetSystemPropertiesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Values() As RSBulkMove.rs.[Property]
End Class

''' <summary>
''' Request for GetUserModel: Model (0) and Perspective (1), both strings.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserModel", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetUserModelRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Model As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Perspective As String
End Class

''' <summary>
''' Reply to GetUserModel with a Definition Byte array, decoded from base64 text like the other
''' definition payloads.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserModelResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class GetUserModelResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Definition() As Byte
End Class

''' <summary>
''' Request for InheritModelItemParentSecurity with Model and ModelItemID at Orders 0 and 1.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="InheritModelItemParentSecurity", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class InheritModelItemParentSecurityRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Model As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ModelItemID As String
End Class

''' <summary>
''' Reply to InheritModelItemParentSecurity with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="InheritModelItemParentSecurityResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class InheritModelItemParentSecurityResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for InheritParentSecurity with a single ItemPath.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="InheritParentSecurity", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class InheritParentSecurityRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to InheritParentSecurity; only the header comes back.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="InheritParentSecurityResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class InheritParentSecurityResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for IsSSLRequired with no body member, so its wrapper element is empty.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="IsSSLRequired", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class IsSSLRequiredRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to IsSSLRequired with one Boolean body field, IsSSLRequiredResult.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="IsSSLRequiredResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class IsSSLRequiredResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public IsSSLRequiredResult As Boolean
End Class

''' <summary>
''' Request for ListCacheRefreshPlans with ItemPath as the only body element.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListCacheRefreshPlans", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListCacheRefreshPlansRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to ListCacheRefreshPlans returning an array of rs.CacheRefreshPlan.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListCacheRefreshPlansResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListCacheRefreshPlansResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public CacheRefreshPlans() As RSBulkMove.rs.CacheRefreshPlan
End Class

''' <summary>
''' Request for ListChildren: ItemPath (0) and Recursive (1).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListChildren", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListChildrenRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    ''' <summary>
    ''' Value-type flag. When not set it is sent as False, so a caller that wants the deeper listing
    ''' must assign True explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Recursive As Boolean
End Class

''' <summary>
''' Reply to ListChildren with a CatalogItems array. ListDependentItemsResponse uses the same field
''' name and element type.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListChildrenResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListChildrenResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public CatalogItems() As RSBulkMove.rs.CatalogItem
End Class

''' <summary>
''' Request for ListDatabaseCredentialRetrievalOptions with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListDatabaseCredentialRetrievalOptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListDatabaseCredentialRetrievalOptionsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to ListDatabaseCredentialRetrievalOptions returning a plain String array named after the
''' operation plus Result.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListDatabaseCredentialRetrievalOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListDatabaseCredentialRetrievalOptionsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ListDatabaseCredentialRetrievalOptionsResult() As String
End Class

''' <summary>
''' Request for ListDependentItems with a single ItemPath.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListDependentItems", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListDependentItemsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to ListDependentItems with a CatalogItems array of rs.CatalogItem.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListDependentItemsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListDependentItemsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public CatalogItems() As RSBulkMove.rs.CatalogItem
End Class

''' <summary>
''' Request for ListEvents that carries only the header and an empty wrapper.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListEvents", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListEventsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to ListEvents with an Events array of rs.Event.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListEventsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListEventsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    ''' <summary>
    ''' Event is a VB keyword, hence the brackets around the type name; the element itself is named
    ''' Events.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Events() As RSBulkMove.rs.[Event]
End Class

''' <summary>
''' Request for ListExecutionSettings with no body content.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListExecutionSettings", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListExecutionSettingsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to ListExecutionSettings returning a String array. Each entry has the same type as the
''' ExecutionSetting field that SetExecutionOptionsRequest takes.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListExecutionSettingsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListExecutionSettingsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ListExecutionSettingsResult() As String
End Class

''' <summary>
''' Request for ListExtensionTypes with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListExtensionTypes", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListExtensionTypesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to ListExtensionTypes returning a String array. Each entry has the same type as the
''' ExtensionType string that ListExtensionsRequest takes.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListExtensionTypesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListExtensionTypesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ListExtensionTypesResult() As String
End Class

''' <summary>
''' Request for ListExtensions with a single ExtensionType string at Order 0.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListExtensions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListExtensionsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ExtensionType As String
End Class

''' <summary>
''' Reply to ListExtensions returning an Extensions array of rs.Extension.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListExtensionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListExtensionsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Extensions() As RSBulkMove.rs.Extension
End Class

''' <summary>
''' Request for ListItemHistory with only an ItemPath.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListItemHistory", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListItemHistoryRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to ListItemHistory with an ItemHistory array of rs.ItemHistorySnapshot.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListItemHistoryResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListItemHistoryResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemHistory() As RSBulkMove.rs.ItemHistorySnapshot
End Class

''' <summary>
''' Request for ListItemTypes that sends an empty wrapper element.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListItemTypes", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListItemTypesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to ListItemTypes returning a String array. Each entry has the same type as the ItemType
''' field that CreateCatalogItemRequest takes at Order 0.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListItemTypesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListItemTypesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ListItemTypesResult() As String
End Class

''' <summary>
''' Request for ListJobActions with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListJobActions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListJobActionsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to ListJobActions returning a String array named ListJobActionsResult.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListJobActionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListJobActionsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ListJobActionsResult() As String
End Class

''' <summary>
''' Request for ListJobStates with only the header and an empty body wrapper.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListJobStates", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListJobStatesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to ListJobStates returning a String array.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListJobStatesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListJobStatesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ListJobStatesResult() As String
End Class

''' <summary>
''' Request for ListJobTypes with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListJobTypes", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListJobTypesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to ListJobTypes with a String array named ListJobTypesResult.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListJobTypesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListJobTypesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ListJobTypesResult() As String
End Class

''' <summary>
''' Request for ListJobs that carries no body fields.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListJobs", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListJobsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to ListJobs returning a Jobs array of rs.Job. CancelJobRequest takes a String JobID, so a
''' caller must take an identifier out of a Job object before cancelling it.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListJobsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListJobsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Jobs() As RSBulkMove.rs.Job
End Class

''' <summary>
''' Request for ListModelDrillthroughReports: Model (0) and ModelItemID (1).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelDrillthroughReports", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListModelDrillthroughReportsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Model As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ModelItemID As String
End Class

''' <summary>
''' Reply to ListModelDrillthroughReports with an array of rs.ModelDrillthroughReport, the same
''' element type SetModelDrillthroughReportsRequest accepts at Order 2.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelDrillthroughReportsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListModelDrillthroughReportsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Reports() As RSBulkMove.rs.ModelDrillthroughReport
End Class

''' <summary>
''' Request for ListModelItemChildren: Model (0), ModelItemID (1) and a Recursive flag (2) that
''' defaults to False.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelItemChildren", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListModelItemChildrenRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Model As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ModelItemID As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Recursive As Boolean
End Class

''' <summary>
''' Reply to ListModelItemChildren with a ModelItems array of rs.ModelItem.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelItemChildrenResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListModelItemChildrenResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ModelItems() As RSBulkMove.rs.ModelItem
End Class

''' <summary>
''' Request for ListModelItemTypes with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelItemTypes", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListModelItemTypesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to ListModelItemTypes returning a String array.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelItemTypesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListModelItemTypesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ListModelItemTypesResult() As String
End Class

''' <summary>
''' Request for ListModelPerspectives with a single Model string.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelPerspectives", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListModelPerspectivesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Model As String
End Class

''' <summary>
''' Reply to ListModelPerspectives with a ModelCatalogItems array of rs.ModelCatalogItem.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListModelPerspectivesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListModelPerspectivesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ModelCatalogItems() As RSBulkMove.rs.ModelCatalogItem
End Class

''' <summary>
''' Request for ListMySubscriptions whose one body element, ItemPathOrSiteURL, is a String that
''' accepts either kind of location. ListSubscriptionsRequest has the identical shape and differs
''' only in wrapper name.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListMySubscriptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListMySubscriptionsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPathOrSiteURL As String
End Class

''' <summary>
''' Reply to ListMySubscriptions returning SubscriptionItems, an array of rs.Subscription.
''' ListSubscriptionsResponse and ListSubscriptionsUsingDataSourceResponse use the same field and
''' type.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListMySubscriptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListMySubscriptionsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public SubscriptionItems() As RSBulkMove.rs.Subscription
End Class

''' <summary>
''' Request for ListParameterStates with an empty body wrapper.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListParameterStates", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListParameterStatesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to ListParameterStates returning a String array.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListParameterStatesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListParameterStatesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ListParameterStatesResult() As String
End Class

''' <summary>
''' Request for ListParameterTypes with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListParameterTypes", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListParameterTypesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to ListParameterTypes with a String array named ListParameterTypesResult.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListParameterTypesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListParameterTypesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ListParameterTypesResult() As String
End Class

''' <summary>
''' Request for ListParents carrying a single ItemPath.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListParents", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListParentsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to ListParents. Its CatalogItem array is named ListParentsResult rather than CatalogItems,
''' so code handling other listing replies cannot read it through the same field name.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListParentsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListParentsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ListParentsResult() As RSBulkMove.rs.CatalogItem
End Class

''' <summary>
''' Request for ListRoles: SecurityScope (0) and SiteUrl (1).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListRoles", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListRolesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public SecurityScope As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public SiteUrl As String
End Class

''' <summary>
''' Reply to ListRoles with a Roles array of rs.Role.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListRolesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListRolesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Roles() As RSBulkMove.rs.Role
End Class

''' <summary>
''' Request for ListScheduleStates with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListScheduleStates", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListScheduleStatesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to ListScheduleStates returning a String array.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListScheduleStatesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListScheduleStatesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ListScheduleStatesResult() As String
End Class

''' <summary>
''' Request for ListScheduledItems with one ScheduleID string, the identifier CreateScheduleResponse
''' returns.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListScheduledItems", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListScheduledItemsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ScheduleID As String
End Class

''' <summary>
''' Reply to ListScheduledItems with an Items array of rs.CatalogItem, the same field name and type
''' as FindItemsResponse.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListScheduledItemsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListScheduledItemsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Items() As RSBulkMove.rs.CatalogItem
End Class

''' <summary>
''' Request for ListSchedules whose single body element is SiteUrl.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListSchedules", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListSchedulesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public SiteUrl As String
End Class

''' <summary>
''' Reply to ListSchedules returning a Schedules array of rs.Schedule.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListSchedulesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListSchedulesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Schedules() As RSBulkMove.rs.Schedule
End Class

''' <summary>
''' Request for ListSecurityScopes with an empty wrapper.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListSecurityScopes", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListSecurityScopesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to ListSecurityScopes returning a String array. Each entry has the same type as the
''' SecurityScope field that ListRolesRequest and ListTasksRequest take.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListSecurityScopesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListSecurityScopesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ListSecurityScopesResult() As String
End Class

''' <summary>
''' Request for ListSubscriptions with a single ItemPathOrSiteURL string; only the wrapper name
''' separates it from ListMySubscriptionsRequest.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListSubscriptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListSubscriptionsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPathOrSiteURL As String
End Class

''' <summary>
''' Reply to ListSubscriptions returning a SubscriptionItems array of rs.Subscription.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListSubscriptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListSubscriptionsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public SubscriptionItems() As RSBulkMove.rs.Subscription
End Class

''' <summary>
''' Request for ListSubscriptionsUsingDataSource with one DataSource string at Order 0.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListSubscriptionsUsingDataSource", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListSubscriptionsUsingDataSourceRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public DataSource As String
End Class

''' <summary>
''' Reply to ListSubscriptionsUsingDataSource, the same shape as the other subscription listings.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListSubscriptionsUsingDataSourceResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListSubscriptionsUsingDataSourceResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public SubscriptionItems() As RSBulkMove.rs.Subscription
End Class

''' <summary>
''' Request for ListTasks with a single SecurityScope string.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListTasks", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListTasksRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public SecurityScope As String
End Class

''' <summary>
''' Reply to ListTasks with a Tasks array of rs.Task.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ListTasksResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ListTasksResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Tasks() As RSBulkMove.rs.Task
End Class

''' <summary>
''' Request for Logoff with no body member; only the header and an empty wrapper are sent.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="Logoff", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class LogoffRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader
End Class

''' <summary>
''' Reply to Logoff with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="LogoffResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class LogoffResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for LogonUser with three strings: userName (0), password (1) and authority (2). Because
''' the attributes set no Name, the element names come from these lowercase field names. Renaming
''' them to PascalCase would change the XML the server receives.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="LogonUser", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class LogonUserRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public userName As String

    ''' <summary>
    ''' Sent as a plain String body element at Order 1, between userName and authority.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public password As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public authority As String
End Class

''' <summary>
''' Reply to LogonUser with no body member; only the header returns.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="LogonUserResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class LogonUserResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for MoveItem: ItemPath (0), the item's current location, and Target (1).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="MoveItem", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class MoveItemRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    ''' <summary>
    ''' Second body element. Swapping its Order with ItemPath would send the two paths in the
    ''' opposite roles.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Target As String
End Class

''' <summary>
''' Reply to MoveItem with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="MoveItemResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class MoveItemResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for PauseSchedule carrying one ScheduleID.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="PauseSchedule", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class PauseScheduleRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ScheduleID As String
End Class

''' <summary>
''' Reply to PauseSchedule with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="PauseScheduleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class PauseScheduleResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for PrepareQuery with two typed body elements: an rs.DataSource object (0) and an
''' rs.DataSetDefinition (1).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="PrepareQuery", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class PrepareQueryRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    ''' <summary>
    ''' Unlike the DataSource strings in other requests, this field holds an rs.DataSource object,
    ''' the element type that GetItemDataSourcesResponse returns.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public DataSource As RSBulkMove.rs.DataSource

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public DataSet As RSBulkMove.rs.DataSetDefinition
End Class

''' <summary>
''' Reply to PrepareQuery: DataSettings as an rs.DataSetDefinition (0), a Changed Boolean (1) and a
''' ParameterNames string array (2). DataSettings has the same type as the DataSet field sent in the
''' request.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="PrepareQueryResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class PrepareQueryResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public DataSettings As RSBulkMove.rs.DataSetDefinition

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Changed As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public ParameterNames() As String
End Class

''' <summary>
''' Request for RegenerateModel with a single Model string.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="RegenerateModel", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class RegenerateModelRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Model As String
End Class

''' <summary>
''' Reply to RegenerateModel with only a Warnings array in its body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="RegenerateModelResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class RegenerateModelResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Warnings() As RSBulkMove.rs.Warning
End Class

''' <summary>
''' Request for RemoveAllModelItemPolicies with only a Model string. Unlike the per-item policy
''' requests it has no ModelItemID.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveAllModelItemPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class RemoveAllModelItemPoliciesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Model As String
End Class

''' <summary>
''' Reply to RemoveAllModelItemPolicies with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="RemoveAllModelItemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class RemoveAllModelItemPoliciesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for ResumeSchedule, the same one-field shape as PauseScheduleRequest; only the wrapper
''' name differs.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ResumeSchedule", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ResumeScheduleRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ScheduleID As String
End Class

''' <summary>
''' Reply to ResumeSchedule with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ResumeScheduleResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ResumeScheduleResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetCacheOptions: ItemPath (0), CacheItem (1) and an ExpirationDefinition named Item
''' (2).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetCacheOptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetCacheOptionsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    ''' <summary>
    ''' Sent as False if unset, so a request built without touching this field always sends that
    ''' value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public CacheItem As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Item As RSBulkMove.rs.ExpirationDefinition
End Class

''' <summary>
''' Reply to SetCacheOptions with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetCacheOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetCacheOptionsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetCacheRefreshPlanProperties: CacheRefreshPlanID (0), Description (1), EventType
''' (2), MatchData (3) and Parameters (4). These are the same fields CreateCacheRefreshPlanRequest
''' sends, with the plan identifier in place of ItemPath.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetCacheRefreshPlanProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetCacheRefreshPlanPropertiesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public CacheRefreshPlanID As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Description As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public EventType As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public MatchData As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=4)>  _
    Public Parameters() As RSBulkMove.rs.ParameterValue
End Class

''' <summary>
''' Reply to SetCacheRefreshPlanProperties with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetCacheRefreshPlanPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetCacheRefreshPlanPropertiesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetDataDrivenSubscriptionProperties with seven body elements:
''' DataDrivenSubscriptionID (0), ExtensionSettings (1), DataRetrievalPlan (2), Description (3),
''' EventType (4), MatchData (5) and the mixed Parameters array (6).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetDataDrivenSubscriptionProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetDataDrivenSubscriptionPropertiesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public DataDrivenSubscriptionID As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ExtensionSettings As RSBulkMove.rs.ExtensionSettings

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public DataRetrievalPlan As RSBulkMove.rs.DataRetrievalPlan

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public Description As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=4)>  _
    Public EventType As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=5)>  _
    Public MatchData As String

    ''' <summary>
    ''' Mixed ParameterFieldReference or ParameterValue array at Order 6. It matches the array
    ''' GetDataDrivenSubscriptionPropertiesResponse returns at Order 8, so the fetched array can be
    ''' sent back without converting items.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=6),  _
     System.Xml.Serialization.XmlArrayItemAttribute(GetType(RSBulkMove.rs.ParameterFieldReference)),  _
     System.Xml.Serialization.XmlArrayItemAttribute(GetType(RSBulkMove.rs.ParameterValue))>  _
    Public Parameters() As RSBulkMove.rs.ParameterValueOrFieldReference
End Class

''' <summary>
''' Reply to SetDataDrivenSubscriptionProperties with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetDataDrivenSubscriptionPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetDataDrivenSubscriptionPropertiesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetDataSourceContents: a DataSource string (0) and a typed DataSourceDefinition (1).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetDataSourceContents", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetDataSourceContentsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public DataSource As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Definition As RSBulkMove.rs.DataSourceDefinition
End Class

''' <summary>
''' Reply to SetDataSourceContents with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetDataSourceContentsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetDataSourceContentsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetExecutionOptions: ItemPath (0), ExecutionSetting (1) and a
''' ScheduleDefinitionOrReference named Item (2), matching the fields of GetExecutionOptionsResponse
''' shifted one position later.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetExecutionOptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetExecutionOptionsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ExecutionSetting As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Item As RSBulkMove.rs.ScheduleDefinitionOrReference
End Class

''' <summary>
''' Reply to SetExecutionOptions with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetExecutionOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetExecutionOptionsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetItemDataSources: ItemPath (0) and an array of rs.DataSource (1).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemDataSources", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetItemDataSourcesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public DataSources() As RSBulkMove.rs.DataSource
End Class

''' <summary>
''' Reply to SetItemDataSources with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemDataSourcesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetItemDataSourcesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetItemDefinition: ItemPath (0), a Definition byte array (1) and Properties (2).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemDefinition", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetItemDefinitionRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    ''' <summary>
    ''' Serialized as base64 text. Leaving it as Nothing sends no bytes, and the contract does not
    ''' say what the server does with that.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Definition() As Byte

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Properties() As RSBulkMove.rs.[Property]
End Class

''' <summary>
''' Reply to SetItemDefinition with only a Warnings array in its body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemDefinitionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetItemDefinitionResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Warnings() As RSBulkMove.rs.Warning
End Class

''' <summary>
''' Request for SetItemHistoryLimit: ItemPath (0), UseSystem (1) and HistoryLimit (2).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemHistoryLimit", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetItemHistoryLimitRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    ''' <summary>
    ''' Value-type flag sent as False unless set. HistoryLimit is sent in every case as well,
    ''' whatever this flag holds.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public UseSystem As Boolean

    ''' <summary>
    ''' Integer that defaults to 0, so a request that never assigns it sends 0 at Order 2.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public HistoryLimit As Integer
End Class

''' <summary>
''' Reply to SetItemHistoryLimit with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemHistoryLimitResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetItemHistoryLimitResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetItemHistoryOptions: ItemPath (0), EnableManualSnapshotCreation (1),
''' KeepExecutionSnapshots (2) and Item (3). Both flags default to False when not assigned.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemHistoryOptions", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetItemHistoryOptionsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public EnableManualSnapshotCreation As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public KeepExecutionSnapshots As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public Item As RSBulkMove.rs.ScheduleDefinitionOrReference
End Class

''' <summary>
''' Reply to SetItemHistoryOptions with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemHistoryOptionsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetItemHistoryOptionsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetItemLink: ItemPath (0) and Link (1).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemLink", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetItemLinkRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Link As String
End Class

''' <summary>
''' Reply to SetItemLink with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemLinkResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetItemLinkResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetItemParameters: ItemPath (0) and an array of rs.ItemParameter (1), the type
''' GetItemParametersResponse returns.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemParameters", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetItemParametersRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Parameters() As RSBulkMove.rs.ItemParameter
End Class

''' <summary>
''' Reply to SetItemParameters with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemParametersResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetItemParametersResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetItemReferences: ItemPath (0) and an array of rs.ItemReference (1), which is not
''' the rs.ItemReferenceData type that GetItemReferencesResponse returns.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemReferences", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetItemReferencesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ItemReferences() As RSBulkMove.rs.ItemReference
End Class

''' <summary>
''' Reply to SetItemReferences with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetItemReferencesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetItemReferencesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetModelDrillthroughReports: Model (0), ModelItemID (1) and a Reports array of
''' rs.ModelDrillthroughReport (2).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelDrillthroughReports", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetModelDrillthroughReportsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Model As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ModelItemID As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Reports() As RSBulkMove.rs.ModelDrillthroughReport
End Class

''' <summary>
''' Reply to SetModelDrillthroughReports with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelDrillthroughReportsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetModelDrillthroughReportsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetModelItemPolicies: Model (0), ModelItemID (1) and a Policies array (2).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelItemPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetModelItemPoliciesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Model As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ModelItemID As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Policies() As RSBulkMove.rs.Policy
End Class

''' <summary>
''' Reply to SetModelItemPolicies with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetModelItemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetModelItemPoliciesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetPolicies: ItemPath (0) and a Policies array (1). The InheritParent flag that
''' GetPoliciesResponse returns has no field here.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetPoliciesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Policies() As RSBulkMove.rs.Policy
End Class

''' <summary>
''' Reply to SetPolicies with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetPoliciesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetProperties: ItemPath (0) and a Properties array of rs.Property (1).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetPropertiesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Properties() As RSBulkMove.rs.[Property]
End Class

''' <summary>
''' Reply to SetProperties with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetPropertiesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetRoleProperties: Name (0), Description (1) and TaskIDs (2), the same three fields
''' in the same order as CreateRoleRequest.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetRoleProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetRolePropertiesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Name As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public Description As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public TaskIDs() As String
End Class

''' <summary>
''' Reply to SetRoleProperties with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetRolePropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetRolePropertiesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetScheduleProperties: Name (0), ScheduleID (1) and ScheduleDefinition (2). Here the
''' name precedes the identifier, so filling the fields by position rather than by name would swap
''' the two strings.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetScheduleProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetSchedulePropertiesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Name As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ScheduleID As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public ScheduleDefinition As RSBulkMove.rs.ScheduleDefinition
End Class

''' <summary>
''' Reply to SetScheduleProperties with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetSchedulePropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetSchedulePropertiesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetSubscriptionProperties: SubscriptionID (0), ExtensionSettings (1), Description
''' (2), EventType (3), MatchData (4) and Parameters (5). Owner, Active and Status from
''' GetSubscriptionPropertiesResponse have no field here.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetSubscriptionProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetSubscriptionPropertiesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public SubscriptionID As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ExtensionSettings As RSBulkMove.rs.ExtensionSettings

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Description As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public EventType As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=4)>  _
    Public MatchData As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=5)>  _
    Public Parameters() As RSBulkMove.rs.ParameterValue
End Class

''' <summary>
''' Reply to SetSubscriptionProperties with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetSubscriptionPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetSubscriptionPropertiesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetSystemPolicies with a single Policies array at Order 0.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetSystemPolicies", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetSystemPoliciesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Policies() As RSBulkMove.rs.Policy
End Class

''' <summary>
''' Reply to SetSystemPolicies with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetSystemPoliciesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetSystemPoliciesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for SetSystemProperties carrying one Properties array of rs.Property.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetSystemProperties", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetSystemPropertiesRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Properties() As RSBulkMove.rs.[Property]
End Class

''' <summary>
''' Reply to SetSystemProperties with an empty body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="SetSystemPropertiesResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class SetSystemPropertiesResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for TestConnectForDataSourceDefinition: a typed DataSourceDefinition (0), then UserName
''' (1) and Password (2) as plain strings. These names are PascalCase, unlike the lowercase fields
''' in LogonUserRequest, and the element names follow that casing.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="TestConnectForDataSourceDefinition", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class TestConnectForDataSourceDefinitionRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public DataSourceDefinition As RSBulkMove.rs.DataSourceDefinition

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public UserName As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public Password As String
End Class

''' <summary>
''' Reply to TestConnectForDataSourceDefinition: a Boolean result (0) and a ConnectError string (1).
''' The Boolean defaults to False, and the string stays Nothing if the reply has no such element.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="TestConnectForDataSourceDefinitionResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class TestConnectForDataSourceDefinitionResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public TestConnectForDataSourceDefinitionResult As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ConnectError As String
End Class

''' <summary>
''' Request for TestConnectForItemDataSource: ItemPath (0), DataSourceName (1), UserName (2) and
''' Password (3). It names a data source inside an item rather than sending a full definition.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="TestConnectForItemDataSource", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class TestConnectForItemDataSourceRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public DataSourceName As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public UserName As String

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=3)>  _
    Public Password As String
End Class

''' <summary>
''' Reply to TestConnectForItemDataSource, the same two-field shape as the definition-based test
''' reply: a Boolean result and a ConnectError string.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="TestConnectForItemDataSourceResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class TestConnectForItemDataSourceResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public TestConnectForItemDataSourceResult As Boolean

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1)>  _
    Public ConnectError As String
End Class

''' <summary>
''' Request for UpdateItemExecutionSnapshot whose only body element is ItemPath.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateItemExecutionSnapshot", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class UpdateItemExecutionSnapshotRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ItemPath As String
End Class

''' <summary>
''' Reply to UpdateItemExecutionSnapshot with no body member.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateItemExecutionSnapshotResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class UpdateItemExecutionSnapshotResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader
End Class

''' <summary>
''' Request for ValidateExtensionSettings: Extension (0), a mixed ParameterValues array (1) and
''' SiteUrl (2).
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateExtensionSettings", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ValidateExtensionSettingsRequest

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public TrustedUserHeader As RSBulkMove.rs.TrustedUserHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public Extension As String

    ''' <summary>
    ''' The mixed-type array sits in the middle here at Order 1, not last. The two
    ''' XmlArrayItemAttribute entries again let each item be a ParameterFieldReference or a
    ''' ParameterValue. The field is named ParameterValues, unlike the Parameters arrays elsewhere.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute(GetType(RSBulkMove.rs.ParameterFieldReference)),  _
     System.Xml.Serialization.XmlArrayItemAttribute(GetType(RSBulkMove.rs.ParameterValue))>  _
    Public ParameterValues() As RSBulkMove.rs.ParameterValueOrFieldReference

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=2)>  _
    Public SiteUrl As String
End Class

''' <summary>
''' Reply to ValidateExtensionSettings with a ParameterErrors array of rs.ExtensionParameter, the
''' same element type that GetExtensionSettingsResponse returns as ExtensionParameters.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateExtensionSettingsResponse", WrapperNamespace:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", IsWrapped:=true)>  _
Public Class ValidateExtensionSettingsResponse

    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
    Public ServerInfoHeader As RSBulkMove.rs.ServerInfoHeader

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", Order:=0)>  _
    Public ParameterErrors() As RSBulkMove.rs.ExtensionParameter
End Class
