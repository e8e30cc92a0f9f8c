''' <summary>
''' Declares the WCF client contract for the Reporting Services 2010 SOAP endpoint. Each server
''' operation appears twice: once as a blocking call and once as a Task-returning call, and both
''' carry the same Action, so they map to one wire operation. Every member takes a single request
''' object and returns a single response object from the RSBulkMove.rs namespace, so all inputs and
''' outputs travel through those types. Messages use XmlSerializer with SupportFaults on and
''' ReplyAction "*". An App.config endpoint must name ConfigurationName as its contract. Program.vb
''' reaches GetItemType, CreateFolder, CreateCatalogItem, ListChildren and MoveItem through
''' ReportingService2010SoapClient.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer", ConfigurationName:="rs.ReportingService2010Soap")>  _
Public Interface ReportingService2010Soap

    ''' <summary>
    ''' Blocks the caller for the whole round trip; ListJobs, ListJobActions, ListJobStates and
    ''' ListJobTypes are the other job-named operations in this contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CancelJob", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CancelJob(ByVal request As RSBulkMove.rs.CancelJobRequest) As RSBulkMove.rs.CancelJobResponse

    ''' <summary>
    ''' Shares CancelJob's Action, so the server sees the same operation either way; the Task
    ''' completes once the reply has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CancelJob", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CancelJobAsync(ByVal request As RSBulkMove.rs.CancelJobRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CancelJobResponse)

    ''' <summary>
    ''' One of the subscription operations beside CreateSubscription, DeleteSubscription,
    ''' ListSubscriptions and ListMySubscriptions; a server fault surfaces here as a FaultException
    ''' instead of a return value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ChangeSubscriptionOwner", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ChangeSubscriptionOwner(ByVal request As RSBulkMove.rs.ChangeSubscriptionOwnerRequest) As RSBulkMove.rs.ChangeSubscriptionOwnerResponse

    ''' <summary>
    ''' A fault is not thrown from this call; it is stored in the returned Task and rethrown when
    ''' the Task is awaited or its Result is read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ChangeSubscriptionOwner", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ChangeSubscriptionOwnerAsync(ByVal request As RSBulkMove.rs.ChangeSubscriptionOwnerRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ChangeSubscriptionOwnerResponse)

    ''' <summary>
    ''' Named counterparts here are DeleteCacheRefreshPlan, GetCacheRefreshPlanProperties,
    ''' SetCacheRefreshPlanProperties and ListCacheRefreshPlans; every input must go in the request
    ''' object, the only parameter.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateCacheRefreshPlan", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateCacheRefreshPlan(ByVal request As RSBulkMove.rs.CreateCacheRefreshPlanRequest) As RSBulkMove.rs.CreateCacheRefreshPlanResponse

    ''' <summary>
    ''' There is no CancellationToken parameter, so once sent the call ends only with a reply, a
    ''' fault or the binding's send timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateCacheRefreshPlan", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateCacheRefreshPlanAsync(ByVal request As RSBulkMove.rs.CreateCacheRefreshPlanRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateCacheRefreshPlanResponse)

    ''' <summary>
    ''' Program.vb reaches this once per file argument, passing "Report", the extensionless name,
    ''' the source folder, True and the file bytes; XmlSerializer needs the request type public with
    ''' a parameterless constructor.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateCatalogItem", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateCatalogItem(ByVal request As RSBulkMove.rs.CreateCatalogItemRequest) As RSBulkMove.rs.CreateCatalogItemResponse

    ''' <summary>
    ''' Must stay named CreateCatalogItem plus Async; WCF derives the operation name by dropping the
    ''' suffix, and two operation names sharing one Action make the contract invalid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateCatalogItem", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateCatalogItemAsync(ByVal request As RSBulkMove.rs.CreateCatalogItemRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateCatalogItemResponse)

    ''' <summary>
    ''' Paired here with GetDataDrivenSubscriptionProperties and
    ''' SetDataDrivenSubscriptionProperties, apart from the plain CreateSubscription set;
    ''' ReplyAction "*" means the reply's action header is not checked.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateDataDrivenSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateDataDrivenSubscription(ByVal request As RSBulkMove.rs.CreateDataDrivenSubscriptionRequest) As RSBulkMove.rs.CreateDataDrivenSubscriptionResponse

    ''' <summary>
    ''' Its result type matches CreateDataDrivenSubscription's, so a caller can switch forms without
    ''' changing how the response is read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateDataDrivenSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateDataDrivenSubscriptionAsync(ByVal request As RSBulkMove.rs.CreateDataDrivenSubscriptionRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateDataDrivenSubscriptionResponse)

    ''' <summary>
    ''' Related operations here are GetDataSourceContents, SetDataSourceContents, EnableDataSource,
    ''' DisableDataSource and TestConnectForDataSourceDefinition.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateDataSource(ByVal request As RSBulkMove.rs.CreateDataSourceRequest) As RSBulkMove.rs.CreateDataSourceResponse

    ''' <summary>
    ''' Awaiting this frees the caller's thread during the round trip, whereas CreateDataSource
    ''' holds it until the reply arrives.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateDataSourceAsync(ByVal request As RSBulkMove.rs.CreateDataSourceRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateDataSourceResponse)

    ''' <summary>
    ''' Program.vb calls this only after GetItemType reported "Unknown", passing the last path
    ''' segment as the name and ParentOf's result as the parent, and it does so before uploading
    ''' into or moving into that folder.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateFolder", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateFolder(ByVal request As RSBulkMove.rs.CreateFolderRequest) As RSBulkMove.rs.CreateFolderResponse

    ''' <summary>
    ''' Uses the same XmlSerializer formatting and Action as CreateFolder; only the way the caller
    ''' waits differs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateFolder", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateFolderAsync(ByVal request As RSBulkMove.rs.CreateFolderRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateFolderResponse)

    ''' <summary>
    ''' Named counterparts are DeleteItemHistorySnapshot, ListItemHistory, GetItemHistoryLimit,
    ''' SetItemHistoryLimit, GetItemHistoryOptions and SetItemHistoryOptions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateItemHistorySnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateItemHistorySnapshot(ByVal request As RSBulkMove.rs.CreateItemHistorySnapshotRequest) As RSBulkMove.rs.CreateItemHistorySnapshotResponse

    ''' <summary>
    ''' Shares CreateItemHistorySnapshot's Action; the Task completes with the response once the
    ''' reply is read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateItemHistorySnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateItemHistorySnapshotAsync(ByVal request As RSBulkMove.rs.CreateItemHistorySnapshotRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateItemHistorySnapshotResponse)

    ''' <summary>
    ''' GetItemLink and SetItemLink are the other link-named operations in this contract; a server
    ''' fault surfaces as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateLinkedItem", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateLinkedItem(ByVal request As RSBulkMove.rs.CreateLinkedItemRequest) As RSBulkMove.rs.CreateLinkedItemResponse

    ''' <summary>
    ''' A fault is stored in this Task rather than thrown at the call, and surfaces when the Task is
    ''' awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateLinkedItem", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateLinkedItemAsync(ByVal request As RSBulkMove.rs.CreateLinkedItemRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateLinkedItemResponse)

    ''' <summary>
    ''' No other operation here carries a ReportEditSession name; like every member it takes one
    ''' request object and returns one response object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateReportEditSession", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateReportEditSession(ByVal request As RSBulkMove.rs.CreateReportEditSessionRequest) As RSBulkMove.rs.CreateReportEditSessionResponse

    ''' <summary>
    ''' Takes no CancellationToken, so an outstanding call ends only with a reply, a fault or the
    ''' binding's timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateReportEditSession", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateReportEditSessionAsync(ByVal request As RSBulkMove.rs.CreateReportEditSessionRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateReportEditSessionResponse)

    ''' <summary>
    ''' Named counterparts are DeleteRole, GetRoleProperties, SetRoleProperties and ListRoles; the
    ''' calling thread waits for the whole round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateRole", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateRole(ByVal request As RSBulkMove.rs.CreateRoleRequest) As RSBulkMove.rs.CreateRoleResponse

    ''' <summary>
    ''' The name must stay CreateRole plus Async so that WCF pairs it with CreateRole under the one
    ''' shared Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateRole", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateRoleAsync(ByVal request As RSBulkMove.rs.CreateRoleRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateRoleResponse)

    ''' <summary>
    ''' Schedule-named counterparts are DeleteSchedule, GetScheduleProperties,
    ''' SetScheduleProperties, PauseSchedule, ResumeSchedule, ListSchedules, ListScheduledItems and
    ''' ListScheduleStates.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateSchedule(ByVal request As RSBulkMove.rs.CreateScheduleRequest) As RSBulkMove.rs.CreateScheduleResponse

    ''' <summary>
    ''' Returns the same response type as CreateSchedule inside a Task, so callers can move between
    ''' forms freely.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateScheduleAsync(ByVal request As RSBulkMove.rs.CreateScheduleRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateScheduleResponse)

    ''' <summary>
    ''' Named counterparts are DeleteSubscription, GetSubscriptionProperties,
    ''' SetSubscriptionProperties and ListSubscriptions; the server routes by this Action string, so
    ''' it must match the server's exactly.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateSubscription(ByVal request As RSBulkMove.rs.CreateSubscriptionRequest) As RSBulkMove.rs.CreateSubscriptionResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas CreateSubscription holds it until the reply
    ''' arrives.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/CreateSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CreateSubscriptionAsync(ByVal request As RSBulkMove.rs.CreateSubscriptionRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.CreateSubscriptionResponse)

    ''' <summary>
    ''' Named counterpart of CreateCacheRefreshPlan; a server fault surfaces as a FaultException
    ''' rather than a return value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/DeleteCacheRefreshPlan", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteCacheRefreshPlan(ByVal request As RSBulkMove.rs.DeleteCacheRefreshPlanRequest) As RSBulkMove.rs.DeleteCacheRefreshPlanResponse

    ''' <summary>
    ''' Shares DeleteCacheRefreshPlan's Action and XmlSerializer formatting; only the waiting style
    ''' differs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/DeleteCacheRefreshPlan", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteCacheRefreshPlanAsync(ByVal request As RSBulkMove.rs.DeleteCacheRefreshPlanRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteCacheRefreshPlanResponse)

    ''' <summary>
    ''' Program.vb never calls this; it relocates items with MoveItem instead of deleting them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/DeleteItem", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteItem(ByVal request As RSBulkMove.rs.DeleteItemRequest) As RSBulkMove.rs.DeleteItemResponse

    ''' <summary>
    ''' The Task completes once the reply has been read; a fault is kept in the Task until it is
    ''' awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/DeleteItem", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteItemAsync(ByVal request As RSBulkMove.rs.DeleteItemRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteItemResponse)

    ''' <summary>
    ''' Named counterpart of CreateItemHistorySnapshot; all of its inputs travel in the single
    ''' request object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/DeleteItemHistorySnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteItemHistorySnapshot(ByVal request As RSBulkMove.rs.DeleteItemHistorySnapshotRequest) As RSBulkMove.rs.DeleteItemHistorySnapshotResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or the binding's
    ''' timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/DeleteItemHistorySnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteItemHistorySnapshotAsync(ByVal request As RSBulkMove.rs.DeleteItemHistorySnapshotRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteItemHistorySnapshotResponse)

    ''' <summary>
    ''' Named counterpart of CreateRole; the calling thread waits for the round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/DeleteRole", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteRole(ByVal request As RSBulkMove.rs.DeleteRoleRequest) As RSBulkMove.rs.DeleteRoleResponse

    ''' <summary>
    ''' Must keep the DeleteRole plus Async name to stay paired under one Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/DeleteRole", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteRoleAsync(ByVal request As RSBulkMove.rs.DeleteRoleRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteRoleResponse)

    ''' <summary>
    ''' Named counterpart of CreateSchedule, beside PauseSchedule and ResumeSchedule.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/DeleteSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteSchedule(ByVal request As RSBulkMove.rs.DeleteScheduleRequest) As RSBulkMove.rs.DeleteScheduleResponse

    ''' <summary>
    ''' Result type matches DeleteSchedule's, so switching forms changes only how the result is
    ''' awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/DeleteSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteScheduleAsync(ByVal request As RSBulkMove.rs.DeleteScheduleRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteScheduleResponse)

    ''' <summary>
    ''' Named counterpart of CreateSubscription; ReplyAction "*" accepts the reply whatever action
    ''' it carries.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/DeleteSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteSubscription(ByVal request As RSBulkMove.rs.DeleteSubscriptionRequest) As RSBulkMove.rs.DeleteSubscriptionResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas DeleteSubscription blocks it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/DeleteSubscription", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DeleteSubscriptionAsync(ByVal request As RSBulkMove.rs.DeleteSubscriptionRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DeleteSubscriptionResponse)

    ''' <summary>
    ''' Paired by name with EnableDataSource; a server fault surfaces as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/DisableDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DisableDataSource(ByVal request As RSBulkMove.rs.DisableDataSourceRequest) As RSBulkMove.rs.DisableDataSourceResponse

    ''' <summary>
    ''' Same Action and formatting as DisableDataSource; only how the caller waits differs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/DisableDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DisableDataSourceAsync(ByVal request As RSBulkMove.rs.DisableDataSourceRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.DisableDataSourceResponse)

    ''' <summary>
    ''' Paired by name with DisableDataSource; the calling thread waits for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/EnableDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function EnableDataSource(ByVal request As RSBulkMove.rs.EnableDataSourceRequest) As RSBulkMove.rs.EnableDataSourceResponse

    ''' <summary>
    ''' Shares EnableDataSource's Action; the Task completes once the reply has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/EnableDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function EnableDataSourceAsync(ByVal request As RSBulkMove.rs.EnableDataSourceRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.EnableDataSourceResponse)

    ''' <summary>
    ''' No other member is named like FindItems; Program.vb lists folder contents with ListChildren
    ''' instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/FindItems", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function FindItems(ByVal request As RSBulkMove.rs.FindItemsRequest) As RSBulkMove.rs.FindItemsResponse

    ''' <summary>
    ''' A fault is stored in this Task and rethrown when it is awaited or its Result is read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/FindItems", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function FindItemsAsync(ByVal request As RSBulkMove.rs.FindItemsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.FindItemsResponse)

    ''' <summary>
    ''' ListEvents is the other event-named operation here; all inputs go through the one request
    ''' object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/FireEvent", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function FireEvent(ByVal request As RSBulkMove.rs.FireEventRequest) As RSBulkMove.rs.FireEventResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/FireEvent", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function FireEventAsync(ByVal request As RSBulkMove.rs.FireEventRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.FireEventResponse)

    ''' <summary>
    ''' GetCacheOptions and SetCacheOptions are the other cache-option operations named here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/FlushCache", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function FlushCache(ByVal request As RSBulkMove.rs.FlushCacheRequest) As RSBulkMove.rs.FlushCacheResponse

    ''' <summary>
    ''' Must stay FlushCache plus Async so that WCF keeps it paired under one Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/FlushCache", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function FlushCacheAsync(ByVal request As RSBulkMove.rs.FlushCacheRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.FlushCacheResponse)

    ''' <summary>
    ''' Related by name to RegenerateModel, GetUserModel and the ListModel operations; it blocks for
    ''' the round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GenerateModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GenerateModel(ByVal request As RSBulkMove.rs.GenerateModelRequest) As RSBulkMove.rs.GenerateModelResponse

    ''' <summary>
    ''' Result type matches GenerateModel's, so callers can move between the two forms.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GenerateModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GenerateModelAsync(ByVal request As RSBulkMove.rs.GenerateModelRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GenerateModelResponse)

    ''' <summary>
    ''' Named counterpart of SetCacheOptions, with FlushCache alongside it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetCacheOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetCacheOptions(ByVal request As RSBulkMove.rs.GetCacheOptionsRequest) As RSBulkMove.rs.GetCacheOptionsResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas GetCacheOptions holds it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetCacheOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetCacheOptionsAsync(ByVal request As RSBulkMove.rs.GetCacheOptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetCacheOptionsResponse)

    ''' <summary>
    ''' Reads what SetCacheRefreshPlanProperties is named to write; a server fault arrives as a
    ''' FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetCacheRefreshPlanProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetCacheRefreshPlanProperties(ByVal request As RSBulkMove.rs.GetCacheRefreshPlanPropertiesRequest) As RSBulkMove.rs.GetCacheRefreshPlanPropertiesResponse

    ''' <summary>
    ''' Uses the same Action and XmlSerializer formatting as the sync form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetCacheRefreshPlanProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetCacheRefreshPlanPropertiesAsync(ByVal request As RSBulkMove.rs.GetCacheRefreshPlanPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetCacheRefreshPlanPropertiesResponse)

    ''' <summary>
    ''' Named counterpart of SetDataDrivenSubscriptionProperties; all inputs travel in the request
    ''' object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetDataDrivenSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetDataDrivenSubscriptionProperties(ByVal request As RSBulkMove.rs.GetDataDrivenSubscriptionPropertiesRequest) As RSBulkMove.rs.GetDataDrivenSubscriptionPropertiesResponse

    ''' <summary>
    ''' The Task completes once the reply has been read; faults wait inside the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetDataDrivenSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetDataDrivenSubscriptionPropertiesAsync(ByVal request As RSBulkMove.rs.GetDataDrivenSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetDataDrivenSubscriptionPropertiesResponse)

    ''' <summary>
    ''' Named counterpart of SetDataSourceContents; the calling thread waits for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetDataSourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetDataSourceContents(ByVal request As RSBulkMove.rs.GetDataSourceContentsRequest) As RSBulkMove.rs.GetDataSourceContentsResponse

    ''' <summary>
    ''' No CancellationToken is taken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetDataSourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetDataSourceContentsAsync(ByVal request As RSBulkMove.rs.GetDataSourceContentsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetDataSourceContentsResponse)

    ''' <summary>
    ''' Related by name to SetExecutionOptions, ListExecutionSettings and
    ''' UpdateItemExecutionSnapshot.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetExecutionOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetExecutionOptions(ByVal request As RSBulkMove.rs.GetExecutionOptionsRequest) As RSBulkMove.rs.GetExecutionOptionsResponse

    ''' <summary>
    ''' Keep the name GetExecutionOptions plus Async to keep the pair under one Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetExecutionOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetExecutionOptionsAsync(ByVal request As RSBulkMove.rs.GetExecutionOptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetExecutionOptionsResponse)

    ''' <summary>
    ''' Related by name to ListExtensions, ListExtensionTypes and ValidateExtensionSettings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetExtensionSettings", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetExtensionSettings(ByVal request As RSBulkMove.rs.GetExtensionSettingsRequest) As RSBulkMove.rs.GetExtensionSettingsResponse

    ''' <summary>
    ''' Its result type matches GetExtensionSettings', so switching forms changes only the awaiting.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetExtensionSettings", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetExtensionSettingsAsync(ByVal request As RSBulkMove.rs.GetExtensionSettingsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetExtensionSettingsResponse)

    ''' <summary>
    ''' Sits beside GetItemDataSources; the server routes it by this exact Action string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemDataSourcePrompts", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemDataSourcePrompts(ByVal request As RSBulkMove.rs.GetItemDataSourcePromptsRequest) As RSBulkMove.rs.GetItemDataSourcePromptsResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas the sync form blocks it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemDataSourcePrompts", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemDataSourcePromptsAsync(ByVal request As RSBulkMove.rs.GetItemDataSourcePromptsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemDataSourcePromptsResponse)

    ''' <summary>
    ''' Named counterpart of SetItemDataSources, with TestConnectForItemDataSource alongside it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemDataSources", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemDataSources(ByVal request As RSBulkMove.rs.GetItemDataSourcesRequest) As RSBulkMove.rs.GetItemDataSourcesResponse

    ''' <summary>
    ''' Same Action and formatting as GetItemDataSources; only the waiting style differs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemDataSources", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemDataSourcesAsync(ByVal request As RSBulkMove.rs.GetItemDataSourcesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemDataSourcesResponse)

    ''' <summary>
    ''' Named counterpart of SetItemDefinition; a fault surfaces as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemDefinition(ByVal request As RSBulkMove.rs.GetItemDefinitionRequest) As RSBulkMove.rs.GetItemDefinitionResponse

    ''' <summary>
    ''' The Task completes once the reply is read, and a fault is held in it until it is awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemDefinitionAsync(ByVal request As RSBulkMove.rs.GetItemDefinitionRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemDefinitionResponse)

    ''' <summary>
    ''' Named counterpart of SetItemHistoryLimit, one of the item history operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemHistoryLimit", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemHistoryLimit(ByVal request As RSBulkMove.rs.GetItemHistoryLimitRequest) As RSBulkMove.rs.GetItemHistoryLimitResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemHistoryLimit", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemHistoryLimitAsync(ByVal request As RSBulkMove.rs.GetItemHistoryLimitRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemHistoryLimitResponse)

    ''' <summary>
    ''' Named counterpart of SetItemHistoryOptions; the calling thread waits for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemHistoryOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemHistoryOptions(ByVal request As RSBulkMove.rs.GetItemHistoryOptionsRequest) As RSBulkMove.rs.GetItemHistoryOptionsResponse

    ''' <summary>
    ''' Must stay GetItemHistoryOptions plus Async so that WCF pairs it correctly.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemHistoryOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemHistoryOptionsAsync(ByVal request As RSBulkMove.rs.GetItemHistoryOptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemHistoryOptionsResponse)

    ''' <summary>
    ''' Named counterpart of SetItemLink, with CreateLinkedItem alongside them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemLink", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemLink(ByVal request As RSBulkMove.rs.GetItemLinkRequest) As RSBulkMove.rs.GetItemLinkResponse

    ''' <summary>
    ''' Result type matches GetItemLink's, so callers can switch forms freely.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemLink", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemLinkAsync(ByVal request As RSBulkMove.rs.GetItemLinkRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemLinkResponse)

    ''' <summary>
    ''' Related by name to SetItemParameters, ListParameterStates and ListParameterTypes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemParameters", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemParameters(ByVal request As RSBulkMove.rs.GetItemParametersRequest) As RSBulkMove.rs.GetItemParametersResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas GetItemParameters holds it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemParameters", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemParametersAsync(ByVal request As RSBulkMove.rs.GetItemParametersRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemParametersResponse)

    ''' <summary>
    ''' Named counterpart of SetItemReferences, with ListDependentItems alongside them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemReferences", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemReferences(ByVal request As RSBulkMove.rs.GetItemReferencesRequest) As RSBulkMove.rs.GetItemReferencesResponse

    ''' <summary>
    ''' Same Action and XmlSerializer formatting as GetItemReferences.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemReferences", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemReferencesAsync(ByVal request As RSBulkMove.rs.GetItemReferencesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemReferencesResponse)

    ''' <summary>
    ''' Program.vb calls this twice, for source and then target, and compares the returned type
    ''' string only with the literal "Unknown"; ListItemTypes is the operation here named for
    ''' listing type names.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemType", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemType(ByVal request As RSBulkMove.rs.GetItemTypeRequest) As RSBulkMove.rs.GetItemTypeResponse

    ''' <summary>
    ''' The Task completes once the reply has been read; a fault waits in the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetItemType", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetItemTypeAsync(ByVal request As RSBulkMove.rs.GetItemTypeRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetItemTypeResponse)

    ''' <summary>
    ''' Sits beside GetModelItemPolicies among the model-item security operations; a fault arrives
    ''' as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetModelItemPermissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetModelItemPermissions(ByVal request As RSBulkMove.rs.GetModelItemPermissionsRequest) As RSBulkMove.rs.GetModelItemPermissionsResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetModelItemPermissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetModelItemPermissionsAsync(ByVal request As RSBulkMove.rs.GetModelItemPermissionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetModelItemPermissionsResponse)

    ''' <summary>
    ''' Related by name to SetModelItemPolicies, RemoveAllModelItemPolicies and
    ''' InheritModelItemParentSecurity.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetModelItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetModelItemPolicies(ByVal request As RSBulkMove.rs.GetModelItemPoliciesRequest) As RSBulkMove.rs.GetModelItemPoliciesResponse

    ''' <summary>
    ''' Keep the GetModelItemPolicies plus Async name to keep the pair under one Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetModelItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetModelItemPoliciesAsync(ByVal request As RSBulkMove.rs.GetModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetModelItemPoliciesResponse)

    ''' <summary>
    ''' Sits beside GetPolicies, the item-level counterpart of GetSystemPermissions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetPermissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetPermissions(ByVal request As RSBulkMove.rs.GetPermissionsRequest) As RSBulkMove.rs.GetPermissionsResponse

    ''' <summary>
    ''' Result type matches GetPermissions', so switching forms changes only the awaiting.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetPermissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetPermissionsAsync(ByVal request As RSBulkMove.rs.GetPermissionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetPermissionsResponse)

    ''' <summary>
    ''' Named counterpart of SetPolicies, with InheritParentSecurity alongside them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetPolicies(ByVal request As RSBulkMove.rs.GetPoliciesRequest) As RSBulkMove.rs.GetPoliciesResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas GetPolicies blocks it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetPoliciesAsync(ByVal request As RSBulkMove.rs.GetPoliciesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetPoliciesResponse)

    ''' <summary>
    ''' Named counterpart of SetProperties; all inputs travel in the one request object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetProperties(ByVal request As RSBulkMove.rs.GetPropertiesRequest) As RSBulkMove.rs.GetPropertiesResponse

    ''' <summary>
    ''' Same Action and formatting as GetProperties; only how the caller waits differs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetPropertiesAsync(ByVal request As RSBulkMove.rs.GetPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetPropertiesResponse)

    ''' <summary>
    ''' Has no Set counterpart in this contract; the calling thread waits for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetReportServerConfigInfo", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetReportServerConfigInfo(ByVal request As RSBulkMove.rs.GetReportServerConfigInfoRequest) As RSBulkMove.rs.GetReportServerConfigInfoResponse

    ''' <summary>
    ''' The Task completes once the reply has been read, and a fault is rethrown on await.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetReportServerConfigInfo", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetReportServerConfigInfoAsync(ByVal request As RSBulkMove.rs.GetReportServerConfigInfoRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetReportServerConfigInfoResponse)

    ''' <summary>
    ''' Named counterpart of SetRoleProperties, beside CreateRole and DeleteRole.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetRoleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetRoleProperties(ByVal request As RSBulkMove.rs.GetRolePropertiesRequest) As RSBulkMove.rs.GetRolePropertiesResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetRoleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetRolePropertiesAsync(ByVal request As RSBulkMove.rs.GetRolePropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetRolePropertiesResponse)

    ''' <summary>
    ''' Named counterpart of SetScheduleProperties; a fault surfaces as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetScheduleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetScheduleProperties(ByVal request As RSBulkMove.rs.GetSchedulePropertiesRequest) As RSBulkMove.rs.GetSchedulePropertiesResponse

    ''' <summary>
    ''' Must stay GetScheduleProperties plus Async so that WCF keeps the pair valid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetScheduleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSchedulePropertiesAsync(ByVal request As RSBulkMove.rs.GetSchedulePropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetSchedulePropertiesResponse)

    ''' <summary>
    ''' Named counterpart of SetSubscriptionProperties; the server routes it by this Action string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSubscriptionProperties(ByVal request As RSBulkMove.rs.GetSubscriptionPropertiesRequest) As RSBulkMove.rs.GetSubscriptionPropertiesResponse

    ''' <summary>
    ''' Result type matches the sync form's, so callers can move between forms.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSubscriptionPropertiesAsync(ByVal request As RSBulkMove.rs.GetSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetSubscriptionPropertiesResponse)

    ''' <summary>
    ''' System-level sibling of GetPermissions; it blocks for the round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetSystemPermissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSystemPermissions(ByVal request As RSBulkMove.rs.GetSystemPermissionsRequest) As RSBulkMove.rs.GetSystemPermissionsResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas GetSystemPermissions holds it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetSystemPermissions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSystemPermissionsAsync(ByVal request As RSBulkMove.rs.GetSystemPermissionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetSystemPermissionsResponse)

    ''' <summary>
    ''' Named counterpart of SetSystemPolicies, the system-level sibling of GetPolicies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetSystemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSystemPolicies(ByVal request As RSBulkMove.rs.GetSystemPoliciesRequest) As RSBulkMove.rs.GetSystemPoliciesResponse

    ''' <summary>
    ''' Same Action and XmlSerializer formatting as GetSystemPolicies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetSystemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSystemPoliciesAsync(ByVal request As RSBulkMove.rs.GetSystemPoliciesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetSystemPoliciesResponse)

    ''' <summary>
    ''' Named counterpart of SetSystemProperties; a fault arrives as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetSystemProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSystemProperties(ByVal request As RSBulkMove.rs.GetSystemPropertiesRequest) As RSBulkMove.rs.GetSystemPropertiesResponse

    ''' <summary>
    ''' The Task completes once the reply is read, and a fault waits in the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetSystemProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSystemPropertiesAsync(ByVal request As RSBulkMove.rs.GetSystemPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetSystemPropertiesResponse)

    ''' <summary>
    ''' Related by name to GenerateModel and RegenerateModel; all inputs go through the request
    ''' object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetUserModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetUserModel(ByVal request As RSBulkMove.rs.GetUserModelRequest) As RSBulkMove.rs.GetUserModelResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/GetUserModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetUserModelAsync(ByVal request As RSBulkMove.rs.GetUserModelRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.GetUserModelResponse)

    ''' <summary>
    ''' Model-item sibling of InheritParentSecurity, beside SetModelItemPolicies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/InheritModelItemParentSecurity", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function InheritModelItemParentSecurity(ByVal request As RSBulkMove.rs.InheritModelItemParentSecurityRequest) As RSBulkMove.rs.InheritModelItemParentSecurityResponse

    ''' <summary>
    ''' Keep the name InheritModelItemParentSecurity plus Async so that WCF pairs it with the sync
    ''' form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/InheritModelItemParentSecurity", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function InheritModelItemParentSecurityAsync(ByVal request As RSBulkMove.rs.InheritModelItemParentSecurityRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.InheritModelItemParentSecurityResponse)

    ''' <summary>
    ''' Item-level sibling of InheritModelItemParentSecurity, beside SetPolicies; it blocks for the
    ''' reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/InheritParentSecurity", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function InheritParentSecurity(ByVal request As RSBulkMove.rs.InheritParentSecurityRequest) As RSBulkMove.rs.InheritParentSecurityResponse

    ''' <summary>
    ''' Result type matches InheritParentSecurity's, so switching forms changes only the awaiting.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/InheritParentSecurity", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function InheritParentSecurityAsync(ByVal request As RSBulkMove.rs.InheritParentSecurityRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.InheritParentSecurityResponse)

    ''' <summary>
    ''' No other operation here has an SSL name; a server fault surfaces as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/IsSSLRequired", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function IsSSLRequired(ByVal request As RSBulkMove.rs.IsSSLRequiredRequest) As RSBulkMove.rs.IsSSLRequiredResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas IsSSLRequired blocks it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/IsSSLRequired", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function IsSSLRequiredAsync(ByVal request As RSBulkMove.rs.IsSSLRequiredRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.IsSSLRequiredResponse)

    ''' <summary>
    ''' List member of the cache refresh plan set begun by CreateCacheRefreshPlan.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListCacheRefreshPlans", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListCacheRefreshPlans(ByVal request As RSBulkMove.rs.ListCacheRefreshPlansRequest) As RSBulkMove.rs.ListCacheRefreshPlansResponse

    ''' <summary>
    ''' Same Action and formatting as ListCacheRefreshPlans; only the waiting style differs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListCacheRefreshPlans", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListCacheRefreshPlansAsync(ByVal request As RSBulkMove.rs.ListCacheRefreshPlansRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListCacheRefreshPlansResponse)

    ''' <summary>
    ''' Program.vb calls this three times, each with False as its third argument: once on source
    ''' before moving, then on source and target for the printout. It reads Path, Name, TypeName and
    ''' the array length.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListChildren", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListChildren(ByVal request As RSBulkMove.rs.ListChildrenRequest) As RSBulkMove.rs.ListChildrenResponse

    ''' <summary>
    ''' The Task completes once the reply has been read, and a fault is rethrown on await.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListChildren", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListChildrenAsync(ByVal request As RSBulkMove.rs.ListChildrenRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListChildrenResponse)

    ''' <summary>
    ''' No other member shares the DatabaseCredentialRetrieval name; the server routes by this
    ''' Action string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListDatabaseCredentialRetrievalOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListDatabaseCredentialRetrievalOptions(ByVal request As RSBulkMove.rs.ListDatabaseCredentialRetrievalOptionsRequest) As RSBulkMove.rs.ListDatabaseCredentialRetrievalOptionsResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListDatabaseCredentialRetrievalOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListDatabaseCredentialRetrievalOptionsAsync(ByVal request As RSBulkMove.rs.ListDatabaseCredentialRetrievalOptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListDatabaseCredentialRetrievalOptionsResponse)

    ''' <summary>
    ''' Sits beside GetItemReferences and SetItemReferences; all inputs travel in the request
    ''' object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListDependentItems", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListDependentItems(ByVal request As RSBulkMove.rs.ListDependentItemsRequest) As RSBulkMove.rs.ListDependentItemsResponse

    ''' <summary>
    ''' Must stay ListDependentItems plus Async to stay paired under one Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListDependentItems", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListDependentItemsAsync(ByVal request As RSBulkMove.rs.ListDependentItemsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListDependentItemsResponse)

    ''' <summary>
    ''' Listing counterpart of FireEvent; the calling thread waits for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListEvents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListEvents(ByVal request As RSBulkMove.rs.ListEventsRequest) As RSBulkMove.rs.ListEventsResponse

    ''' <summary>
    ''' Result type matches ListEvents', so callers can switch forms freely.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListEvents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListEventsAsync(ByVal request As RSBulkMove.rs.ListEventsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListEventsResponse)

    ''' <summary>
    ''' Sits beside GetExecutionOptions and SetExecutionOptions; a fault arrives as a
    ''' FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListExecutionSettings", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListExecutionSettings(ByVal request As RSBulkMove.rs.ListExecutionSettingsRequest) As RSBulkMove.rs.ListExecutionSettingsResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas ListExecutionSettings holds it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListExecutionSettings", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListExecutionSettingsAsync(ByVal request As RSBulkMove.rs.ListExecutionSettingsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListExecutionSettingsResponse)

    ''' <summary>
    ''' Sits beside ListExtensions and GetExtensionSettings among the extension operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListExtensionTypes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListExtensionTypes(ByVal request As RSBulkMove.rs.ListExtensionTypesRequest) As RSBulkMove.rs.ListExtensionTypesResponse

    ''' <summary>
    ''' Same Action and XmlSerializer formatting as ListExtensionTypes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListExtensionTypes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListExtensionTypesAsync(ByVal request As RSBulkMove.rs.ListExtensionTypesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListExtensionTypesResponse)

    ''' <summary>
    ''' Follows ListExtensionTypes because the members run in ordinal order of their Action names,
    ''' where uppercase sorts before lowercase.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListExtensions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListExtensions(ByVal request As RSBulkMove.rs.ListExtensionsRequest) As RSBulkMove.rs.ListExtensionsResponse

    ''' <summary>
    ''' The Task completes once the reply is read, and a fault waits in the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListExtensions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListExtensionsAsync(ByVal request As RSBulkMove.rs.ListExtensionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListExtensionsResponse)

    ''' <summary>
    ''' Listing member of the item history set with CreateItemHistorySnapshot and
    ''' DeleteItemHistorySnapshot.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListItemHistory", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListItemHistory(ByVal request As RSBulkMove.rs.ListItemHistoryRequest) As RSBulkMove.rs.ListItemHistoryResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListItemHistory", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListItemHistoryAsync(ByVal request As RSBulkMove.rs.ListItemHistoryRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListItemHistoryResponse)

    ''' <summary>
    ''' Sits beside GetItemType, whose result Program.vb compares with "Unknown"; it blocks for the
    ''' reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListItemTypes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListItemTypes(ByVal request As RSBulkMove.rs.ListItemTypesRequest) As RSBulkMove.rs.ListItemTypesResponse

    ''' <summary>
    ''' Keep the name ListItemTypes plus Async so that WCF pairs it with ListItemTypes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListItemTypes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListItemTypesAsync(ByVal request As RSBulkMove.rs.ListItemTypesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListItemTypesResponse)

    ''' <summary>
    ''' Job-named sibling of CancelJob, ListJobStates and ListJobTypes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListJobActions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListJobActions(ByVal request As RSBulkMove.rs.ListJobActionsRequest) As RSBulkMove.rs.ListJobActionsResponse

    ''' <summary>
    ''' Result type matches ListJobActions', so switching forms changes only the awaiting.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListJobActions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListJobActionsAsync(ByVal request As RSBulkMove.rs.ListJobActionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListJobActionsResponse)

    ''' <summary>
    ''' Job-named sibling of ListJobActions; a server fault surfaces as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListJobStates", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListJobStates(ByVal request As RSBulkMove.rs.ListJobStatesRequest) As RSBulkMove.rs.ListJobStatesResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas ListJobStates blocks it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListJobStates", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListJobStatesAsync(ByVal request As RSBulkMove.rs.ListJobStatesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListJobStatesResponse)

    ''' <summary>
    ''' Job-named sibling of ListJobs; all inputs travel in the one request object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListJobTypes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListJobTypes(ByVal request As RSBulkMove.rs.ListJobTypesRequest) As RSBulkMove.rs.ListJobTypesResponse

    ''' <summary>
    ''' Same Action and formatting as ListJobTypes; only how the caller waits differs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListJobTypes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListJobTypesAsync(ByVal request As RSBulkMove.rs.ListJobTypesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListJobTypesResponse)

    ''' <summary>
    ''' Comes after ListJobTypes because ordinal ordering ranks uppercase T before lowercase s; it
    ''' is the job listing beside CancelJob.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListJobs", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListJobs(ByVal request As RSBulkMove.rs.ListJobsRequest) As RSBulkMove.rs.ListJobsResponse

    ''' <summary>
    ''' The Task completes once the reply has been read, and a fault is rethrown on await.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListJobs", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListJobsAsync(ByVal request As RSBulkMove.rs.ListJobsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListJobsResponse)

    ''' <summary>
    ''' Listing counterpart of SetModelDrillthroughReports; the calling thread waits for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListModelDrillthroughReports", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListModelDrillthroughReports(ByVal request As RSBulkMove.rs.ListModelDrillthroughReportsRequest) As RSBulkMove.rs.ListModelDrillthroughReportsResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListModelDrillthroughReports", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListModelDrillthroughReportsAsync(ByVal request As RSBulkMove.rs.ListModelDrillthroughReportsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListModelDrillthroughReportsResponse)

    ''' <summary>
    ''' Sits beside ListModelItemTypes and ListModelPerspectives among the model operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListModelItemChildren", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListModelItemChildren(ByVal request As RSBulkMove.rs.ListModelItemChildrenRequest) As RSBulkMove.rs.ListModelItemChildrenResponse

    ''' <summary>
    ''' Must stay ListModelItemChildren plus Async so that WCF keeps the pair valid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListModelItemChildren", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListModelItemChildrenAsync(ByVal request As RSBulkMove.rs.ListModelItemChildrenRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListModelItemChildrenResponse)

    ''' <summary>
    ''' Model-named sibling of ListModelItemChildren; a fault arrives as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListModelItemTypes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListModelItemTypes(ByVal request As RSBulkMove.rs.ListModelItemTypesRequest) As RSBulkMove.rs.ListModelItemTypesResponse

    ''' <summary>
    ''' Result type matches the sync form's, so callers can move between the two.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListModelItemTypes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListModelItemTypesAsync(ByVal request As RSBulkMove.rs.ListModelItemTypesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListModelItemTypesResponse)

    ''' <summary>
    ''' Model-named sibling of GetUserModel and ListModelItemTypes; it blocks for the round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListModelPerspectives", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListModelPerspectives(ByVal request As RSBulkMove.rs.ListModelPerspectivesRequest) As RSBulkMove.rs.ListModelPerspectivesResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas ListModelPerspectives holds it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListModelPerspectives", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListModelPerspectivesAsync(ByVal request As RSBulkMove.rs.ListModelPerspectivesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListModelPerspectivesResponse)

    ''' <summary>
    ''' Subscription listing sibling of ListSubscriptions and ListSubscriptionsUsingDataSource.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListMySubscriptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListMySubscriptions(ByVal request As RSBulkMove.rs.ListMySubscriptionsRequest) As RSBulkMove.rs.ListMySubscriptionsResponse

    ''' <summary>
    ''' Same Action and XmlSerializer formatting as ListMySubscriptions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListMySubscriptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListMySubscriptionsAsync(ByVal request As RSBulkMove.rs.ListMySubscriptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListMySubscriptionsResponse)

    ''' <summary>
    ''' Sits beside ListParameterTypes and GetItemParameters; the server routes by this Action
    ''' string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListParameterStates", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListParameterStates(ByVal request As RSBulkMove.rs.ListParameterStatesRequest) As RSBulkMove.rs.ListParameterStatesResponse

    ''' <summary>
    ''' The Task completes once the reply is read, and a fault waits in the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListParameterStates", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListParameterStatesAsync(ByVal request As RSBulkMove.rs.ListParameterStatesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListParameterStatesResponse)

    ''' <summary>
    ''' Parameter-named sibling of ListParameterStates and SetItemParameters.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListParameterTypes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListParameterTypes(ByVal request As RSBulkMove.rs.ListParameterTypesRequest) As RSBulkMove.rs.ListParameterTypesResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListParameterTypes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListParameterTypesAsync(ByVal request As RSBulkMove.rs.ListParameterTypesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListParameterTypesResponse)

    ''' <summary>
    ''' No other member carries a Parents name; Program.vb computes parent paths locally with
    ''' ParentOf instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListParents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListParents(ByVal request As RSBulkMove.rs.ListParentsRequest) As RSBulkMove.rs.ListParentsResponse

    ''' <summary>
    ''' Keep the name ListParents plus Async to keep the pair under one Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListParents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListParentsAsync(ByVal request As RSBulkMove.rs.ListParentsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListParentsResponse)

    ''' <summary>
    ''' Listing member of the role set with CreateRole, DeleteRole and the role property operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListRoles", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListRoles(ByVal request As RSBulkMove.rs.ListRolesRequest) As RSBulkMove.rs.ListRolesResponse

    ''' <summary>
    ''' Result type matches ListRoles', so switching forms changes only the awaiting.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListRoles", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListRolesAsync(ByVal request As RSBulkMove.rs.ListRolesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListRolesResponse)

    ''' <summary>
    ''' Comes before ListScheduledItems because uppercase S sorts before lowercase d in ordinal
    ''' order; it is a schedule-named sibling.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListScheduleStates", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListScheduleStates(ByVal request As RSBulkMove.rs.ListScheduleStatesRequest) As RSBulkMove.rs.ListScheduleStatesResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas ListScheduleStates blocks it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListScheduleStates", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListScheduleStatesAsync(ByVal request As RSBulkMove.rs.ListScheduleStatesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListScheduleStatesResponse)

    ''' <summary>
    ''' Schedule-named sibling of ListSchedules; all inputs travel in the request object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListScheduledItems", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListScheduledItems(ByVal request As RSBulkMove.rs.ListScheduledItemsRequest) As RSBulkMove.rs.ListScheduledItemsResponse

    ''' <summary>
    ''' Same Action and formatting as ListScheduledItems; only the waiting style differs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListScheduledItems", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListScheduledItemsAsync(ByVal request As RSBulkMove.rs.ListScheduledItemsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListScheduledItemsResponse)

    ''' <summary>
    ''' Listing member of the schedule set with CreateSchedule, PauseSchedule and ResumeSchedule.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListSchedules", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListSchedules(ByVal request As RSBulkMove.rs.ListSchedulesRequest) As RSBulkMove.rs.ListSchedulesResponse

    ''' <summary>
    ''' The Task completes once the reply has been read, and a fault is rethrown on await.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListSchedules", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListSchedulesAsync(ByVal request As RSBulkMove.rs.ListSchedulesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListSchedulesResponse)

    ''' <summary>
    ''' No other member shares the SecurityScopes name; a server fault surfaces as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListSecurityScopes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListSecurityScopes(ByVal request As RSBulkMove.rs.ListSecurityScopesRequest) As RSBulkMove.rs.ListSecurityScopesResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListSecurityScopes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListSecurityScopesAsync(ByVal request As RSBulkMove.rs.ListSecurityScopesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListSecurityScopesResponse)

    ''' <summary>
    ''' Listing member of the subscription set with CreateSubscription and DeleteSubscription.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListSubscriptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListSubscriptions(ByVal request As RSBulkMove.rs.ListSubscriptionsRequest) As RSBulkMove.rs.ListSubscriptionsResponse

    ''' <summary>
    ''' Must stay ListSubscriptions plus Async so that WCF pairs it correctly.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListSubscriptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListSubscriptionsAsync(ByVal request As RSBulkMove.rs.ListSubscriptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListSubscriptionsResponse)

    ''' <summary>
    ''' Subscription listing sibling of ListMySubscriptions, named for the data-source filter.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListSubscriptionsUsingDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListSubscriptionsUsingDataSource(ByVal request As RSBulkMove.rs.ListSubscriptionsUsingDataSourceRequest) As RSBulkMove.rs.ListSubscriptionsUsingDataSourceResponse

    ''' <summary>
    ''' Result type matches the sync form's, so callers can switch freely.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListSubscriptionsUsingDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListSubscriptionsUsingDataSourceAsync(ByVal request As RSBulkMove.rs.ListSubscriptionsUsingDataSourceRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListSubscriptionsUsingDataSourceResponse)

    ''' <summary>
    ''' Sits beside the role operations; the calling thread waits for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListTasks", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListTasks(ByVal request As RSBulkMove.rs.ListTasksRequest) As RSBulkMove.rs.ListTasksResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas ListTasks holds it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ListTasks", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ListTasksAsync(ByVal request As RSBulkMove.rs.ListTasksRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ListTasksResponse)

    ''' <summary>
    ''' Named counterpart of LogonUser; Program.vb calls neither and ends with client.Close.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/Logoff", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Logoff(ByVal request As RSBulkMove.rs.LogoffRequest) As RSBulkMove.rs.LogoffResponse

    ''' <summary>
    ''' Same Action and XmlSerializer formatting as Logoff.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/Logoff", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogoffAsync(ByVal request As RSBulkMove.rs.LogoffRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.LogoffResponse)

    ''' <summary>
    ''' Named counterpart of Logoff; all inputs travel in the one request object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/LogonUser", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogonUser(ByVal request As RSBulkMove.rs.LogonUserRequest) As RSBulkMove.rs.LogonUserResponse

    ''' <summary>
    ''' The Task completes once the reply is read, and a fault waits in the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/LogonUser", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogonUserAsync(ByVal request As RSBulkMove.rs.LogonUserRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.LogonUserResponse)

    ''' <summary>
    ''' Program.vb calls this for each child of source, with the item's Path and target &amp; "/"
    ''' &amp; item.Name, so /Src/Sales goes to /Dst/Sales. The child array is read before any move.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/MoveItem", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function MoveItem(ByVal request As RSBulkMove.rs.MoveItemRequest) As RSBulkMove.rs.MoveItemResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/MoveItem", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function MoveItemAsync(ByVal request As RSBulkMove.rs.MoveItemRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.MoveItemResponse)

    ''' <summary>
    ''' Named counterpart of ResumeSchedule; a server fault surfaces as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/PauseSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function PauseSchedule(ByVal request As RSBulkMove.rs.PauseScheduleRequest) As RSBulkMove.rs.PauseScheduleResponse

    ''' <summary>
    ''' Keep the name PauseSchedule plus Async to keep the pair under one Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/PauseSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function PauseScheduleAsync(ByVal request As RSBulkMove.rs.PauseScheduleRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.PauseScheduleResponse)

    ''' <summary>
    ''' No other member carries a Query name; the server routes by this Action string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/PrepareQuery", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function PrepareQuery(ByVal request As RSBulkMove.rs.PrepareQueryRequest) As RSBulkMove.rs.PrepareQueryResponse

    ''' <summary>
    ''' Result type matches PrepareQuery's, so switching forms changes only the awaiting.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/PrepareQuery", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function PrepareQueryAsync(ByVal request As RSBulkMove.rs.PrepareQueryRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.PrepareQueryResponse)

    ''' <summary>
    ''' Named sibling of GenerateModel; the calling thread waits for the round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/RegenerateModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function RegenerateModel(ByVal request As RSBulkMove.rs.RegenerateModelRequest) As RSBulkMove.rs.RegenerateModelResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas RegenerateModel blocks it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/RegenerateModel", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function RegenerateModelAsync(ByVal request As RSBulkMove.rs.RegenerateModelRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.RegenerateModelResponse)

    ''' <summary>
    ''' Sits beside SetModelItemPolicies and GetModelItemPolicies; all inputs go in the request
    ''' object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/RemoveAllModelItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function RemoveAllModelItemPolicies(ByVal request As RSBulkMove.rs.RemoveAllModelItemPoliciesRequest) As RSBulkMove.rs.RemoveAllModelItemPoliciesResponse

    ''' <summary>
    ''' Same Action and formatting as RemoveAllModelItemPolicies; only how the caller waits differs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/RemoveAllModelItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function RemoveAllModelItemPoliciesAsync(ByVal request As RSBulkMove.rs.RemoveAllModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.RemoveAllModelItemPoliciesResponse)

    ''' <summary>
    ''' Named counterpart of PauseSchedule; a fault arrives as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ResumeSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ResumeSchedule(ByVal request As RSBulkMove.rs.ResumeScheduleRequest) As RSBulkMove.rs.ResumeScheduleResponse

    ''' <summary>
    ''' The Task completes once the reply has been read, and a fault is rethrown on await.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ResumeSchedule", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ResumeScheduleAsync(ByVal request As RSBulkMove.rs.ResumeScheduleRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ResumeScheduleResponse)

    ''' <summary>
    ''' Write counterpart of GetCacheOptions, beside FlushCache.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetCacheOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetCacheOptions(ByVal request As RSBulkMove.rs.SetCacheOptionsRequest) As RSBulkMove.rs.SetCacheOptionsResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetCacheOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetCacheOptionsAsync(ByVal request As RSBulkMove.rs.SetCacheOptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetCacheOptionsResponse)

    ''' <summary>
    ''' Write counterpart of GetCacheRefreshPlanProperties; it blocks for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetCacheRefreshPlanProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetCacheRefreshPlanProperties(ByVal request As RSBulkMove.rs.SetCacheRefreshPlanPropertiesRequest) As RSBulkMove.rs.SetCacheRefreshPlanPropertiesResponse

    ''' <summary>
    ''' Must stay SetCacheRefreshPlanProperties plus Async so that WCF keeps the pair valid.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetCacheRefreshPlanProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetCacheRefreshPlanPropertiesAsync(ByVal request As RSBulkMove.rs.SetCacheRefreshPlanPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetCacheRefreshPlanPropertiesResponse)

    ''' <summary>
    ''' Write counterpart of GetDataDrivenSubscriptionProperties; the server routes by this exact
    ''' Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetDataDrivenSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetDataDrivenSubscriptionProperties(ByVal request As RSBulkMove.rs.SetDataDrivenSubscriptionPropertiesRequest) As RSBulkMove.rs.SetDataDrivenSubscriptionPropertiesResponse

    ''' <summary>
    ''' Result type matches the sync form's, so callers can move between forms.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetDataDrivenSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetDataDrivenSubscriptionPropertiesAsync(ByVal request As RSBulkMove.rs.SetDataDrivenSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetDataDrivenSubscriptionPropertiesResponse)

    ''' <summary>
    ''' Write counterpart of GetDataSourceContents, beside CreateDataSource.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetDataSourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetDataSourceContents(ByVal request As RSBulkMove.rs.SetDataSourceContentsRequest) As RSBulkMove.rs.SetDataSourceContentsResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas SetDataSourceContents holds it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetDataSourceContents", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetDataSourceContentsAsync(ByVal request As RSBulkMove.rs.SetDataSourceContentsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetDataSourceContentsResponse)

    ''' <summary>
    ''' Write counterpart of GetExecutionOptions; a server fault surfaces as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetExecutionOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetExecutionOptions(ByVal request As RSBulkMove.rs.SetExecutionOptionsRequest) As RSBulkMove.rs.SetExecutionOptionsResponse

    ''' <summary>
    ''' Same Action and XmlSerializer formatting as SetExecutionOptions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetExecutionOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetExecutionOptionsAsync(ByVal request As RSBulkMove.rs.SetExecutionOptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetExecutionOptionsResponse)

    ''' <summary>
    ''' Write counterpart of GetItemDataSources; all inputs travel in the request object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetItemDataSources", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemDataSources(ByVal request As RSBulkMove.rs.SetItemDataSourcesRequest) As RSBulkMove.rs.SetItemDataSourcesResponse

    ''' <summary>
    ''' The Task completes once the reply is read, and a fault waits in the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetItemDataSources", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemDataSourcesAsync(ByVal request As RSBulkMove.rs.SetItemDataSourcesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemDataSourcesResponse)

    ''' <summary>
    ''' Write counterpart of GetItemDefinition; the calling thread waits for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetItemDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemDefinition(ByVal request As RSBulkMove.rs.SetItemDefinitionRequest) As RSBulkMove.rs.SetItemDefinitionResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetItemDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemDefinitionAsync(ByVal request As RSBulkMove.rs.SetItemDefinitionRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemDefinitionResponse)

    ''' <summary>
    ''' Write counterpart of GetItemHistoryLimit among the item history operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetItemHistoryLimit", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemHistoryLimit(ByVal request As RSBulkMove.rs.SetItemHistoryLimitRequest) As RSBulkMove.rs.SetItemHistoryLimitResponse

    ''' <summary>
    ''' Keep the name SetItemHistoryLimit plus Async so that WCF pairs it with the sync form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetItemHistoryLimit", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemHistoryLimitAsync(ByVal request As RSBulkMove.rs.SetItemHistoryLimitRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemHistoryLimitResponse)

    ''' <summary>
    ''' Write counterpart of GetItemHistoryOptions; a fault arrives as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetItemHistoryOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemHistoryOptions(ByVal request As RSBulkMove.rs.SetItemHistoryOptionsRequest) As RSBulkMove.rs.SetItemHistoryOptionsResponse

    ''' <summary>
    ''' Result type matches SetItemHistoryOptions', so switching forms changes only the awaiting.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetItemHistoryOptions", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemHistoryOptionsAsync(ByVal request As RSBulkMove.rs.SetItemHistoryOptionsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemHistoryOptionsResponse)

    ''' <summary>
    ''' Write counterpart of GetItemLink, beside CreateLinkedItem.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetItemLink", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemLink(ByVal request As RSBulkMove.rs.SetItemLinkRequest) As RSBulkMove.rs.SetItemLinkResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas SetItemLink blocks it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetItemLink", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemLinkAsync(ByVal request As RSBulkMove.rs.SetItemLinkRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemLinkResponse)

    ''' <summary>
    ''' Write counterpart of GetItemParameters; the server routes by this Action string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetItemParameters", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemParameters(ByVal request As RSBulkMove.rs.SetItemParametersRequest) As RSBulkMove.rs.SetItemParametersResponse

    ''' <summary>
    ''' Same Action and formatting as SetItemParameters; only the waiting style differs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetItemParameters", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemParametersAsync(ByVal request As RSBulkMove.rs.SetItemParametersRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemParametersResponse)

    ''' <summary>
    ''' Write counterpart of GetItemReferences; all inputs go in the one request object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetItemReferences", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemReferences(ByVal request As RSBulkMove.rs.SetItemReferencesRequest) As RSBulkMove.rs.SetItemReferencesResponse

    ''' <summary>
    ''' The Task completes once the reply has been read, and a fault is rethrown on await.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetItemReferences", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetItemReferencesAsync(ByVal request As RSBulkMove.rs.SetItemReferencesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetItemReferencesResponse)

    ''' <summary>
    ''' Write counterpart of ListModelDrillthroughReports; it blocks for the round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetModelDrillthroughReports", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetModelDrillthroughReports(ByVal request As RSBulkMove.rs.SetModelDrillthroughReportsRequest) As RSBulkMove.rs.SetModelDrillthroughReportsResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetModelDrillthroughReports", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetModelDrillthroughReportsAsync(ByVal request As RSBulkMove.rs.SetModelDrillthroughReportsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetModelDrillthroughReportsResponse)

    ''' <summary>
    ''' Write counterpart of GetModelItemPolicies, beside RemoveAllModelItemPolicies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetModelItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetModelItemPolicies(ByVal request As RSBulkMove.rs.SetModelItemPoliciesRequest) As RSBulkMove.rs.SetModelItemPoliciesResponse

    ''' <summary>
    ''' Must stay SetModelItemPolicies plus Async so that WCF pairs it correctly.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetModelItemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetModelItemPoliciesAsync(ByVal request As RSBulkMove.rs.SetModelItemPoliciesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetModelItemPoliciesResponse)

    ''' <summary>
    ''' Write counterpart of GetPolicies, beside InheritParentSecurity; a fault surfaces as a
    ''' FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetPolicies(ByVal request As RSBulkMove.rs.SetPoliciesRequest) As RSBulkMove.rs.SetPoliciesResponse

    ''' <summary>
    ''' Result type matches SetPolicies', so callers can switch forms freely.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetPoliciesAsync(ByVal request As RSBulkMove.rs.SetPoliciesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetPoliciesResponse)

    ''' <summary>
    ''' Write counterpart of GetProperties; the calling thread waits for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetProperties(ByVal request As RSBulkMove.rs.SetPropertiesRequest) As RSBulkMove.rs.SetPropertiesResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas SetProperties holds it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetPropertiesAsync(ByVal request As RSBulkMove.rs.SetPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetPropertiesResponse)

    ''' <summary>
    ''' Write counterpart of GetRoleProperties among the role operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetRoleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetRoleProperties(ByVal request As RSBulkMove.rs.SetRolePropertiesRequest) As RSBulkMove.rs.SetRolePropertiesResponse

    ''' <summary>
    ''' Same Action and XmlSerializer formatting as SetRoleProperties.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetRoleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetRolePropertiesAsync(ByVal request As RSBulkMove.rs.SetRolePropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetRolePropertiesResponse)

    ''' <summary>
    ''' Write counterpart of GetScheduleProperties; all inputs travel in the request object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetScheduleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetScheduleProperties(ByVal request As RSBulkMove.rs.SetSchedulePropertiesRequest) As RSBulkMove.rs.SetSchedulePropertiesResponse

    ''' <summary>
    ''' The Task completes once the reply is read, and a fault waits in the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetScheduleProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetSchedulePropertiesAsync(ByVal request As RSBulkMove.rs.SetSchedulePropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetSchedulePropertiesResponse)

    ''' <summary>
    ''' Write counterpart of GetSubscriptionProperties; a fault arrives as a FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetSubscriptionProperties(ByVal request As RSBulkMove.rs.SetSubscriptionPropertiesRequest) As RSBulkMove.rs.SetSubscriptionPropertiesResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetSubscriptionProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetSubscriptionPropertiesAsync(ByVal request As RSBulkMove.rs.SetSubscriptionPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetSubscriptionPropertiesResponse)

    ''' <summary>
    ''' Write counterpart of GetSystemPolicies, the system-level sibling of SetPolicies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetSystemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetSystemPolicies(ByVal request As RSBulkMove.rs.SetSystemPoliciesRequest) As RSBulkMove.rs.SetSystemPoliciesResponse

    ''' <summary>
    ''' Keep the name SetSystemPolicies plus Async to keep the pair under one Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetSystemPolicies", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetSystemPoliciesAsync(ByVal request As RSBulkMove.rs.SetSystemPoliciesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetSystemPoliciesResponse)

    ''' <summary>
    ''' Write counterpart of GetSystemProperties; the server routes by this Action string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetSystemProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetSystemProperties(ByVal request As RSBulkMove.rs.SetSystemPropertiesRequest) As RSBulkMove.rs.SetSystemPropertiesResponse

    ''' <summary>
    ''' Result type matches SetSystemProperties', so switching forms changes only the awaiting.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/SetSystemProperties", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetSystemPropertiesAsync(ByVal request As RSBulkMove.rs.SetSystemPropertiesRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.SetSystemPropertiesResponse)

    ''' <summary>
    ''' Sits beside CreateDataSource and TestConnectForItemDataSource; it blocks for the round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/TestConnectForDataSourceDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function TestConnectForDataSourceDefinition(ByVal request As RSBulkMove.rs.TestConnectForDataSourceDefinitionRequest) As RSBulkMove.rs.TestConnectForDataSourceDefinitionResponse

    ''' <summary>
    ''' Awaiting frees the caller's thread, whereas TestConnectForDataSourceDefinition blocks it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/TestConnectForDataSourceDefinition", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function TestConnectForDataSourceDefinitionAsync(ByVal request As RSBulkMove.rs.TestConnectForDataSourceDefinitionRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.TestConnectForDataSourceDefinitionResponse)

    ''' <summary>
    ''' Item-level sibling of TestConnectForDataSourceDefinition, beside GetItemDataSources.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/TestConnectForItemDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function TestConnectForItemDataSource(ByVal request As RSBulkMove.rs.TestConnectForItemDataSourceRequest) As RSBulkMove.rs.TestConnectForItemDataSourceResponse

    ''' <summary>
    ''' Same Action and formatting as TestConnectForItemDataSource; only how the caller waits
    ''' differs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/TestConnectForItemDataSource", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function TestConnectForItemDataSourceAsync(ByVal request As RSBulkMove.rs.TestConnectForItemDataSourceRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.TestConnectForItemDataSourceResponse)

    ''' <summary>
    ''' Sits beside GetExecutionOptions and ListExecutionSettings; a server fault surfaces as a
    ''' FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/UpdateItemExecutionSnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function UpdateItemExecutionSnapshot(ByVal request As RSBulkMove.rs.UpdateItemExecutionSnapshotRequest) As RSBulkMove.rs.UpdateItemExecutionSnapshotResponse

    ''' <summary>
    ''' The Task completes once the reply has been read, and a fault is rethrown on await.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/UpdateItemExecutionSnapshot", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function UpdateItemExecutionSnapshotAsync(ByVal request As RSBulkMove.rs.UpdateItemExecutionSnapshotRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.UpdateItemExecutionSnapshotResponse)

    ''' <summary>
    ''' Last in the ordinal Action order, beside GetExtensionSettings and ListExtensions; all inputs
    ''' travel in the one request object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ValidateExtensionSettings", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ValidateExtensionSettings(ByVal request As RSBulkMove.rs.ValidateExtensionSettingsRequest) As RSBulkMove.rs.ValidateExtensionSettingsResponse

    ''' <summary>
    ''' Takes no CancellationToken, so the call ends only with a reply, a fault or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer/ValidateExtensionSettings", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ValidateExtensionSettingsAsync(ByVal request As RSBulkMove.rs.ValidateExtensionSettingsRequest) As System.Threading.Tasks.Task(Of RSBulkMove.rs.ValidateExtensionSettingsResponse)
End Interface
