''' <summary>
''' Defines the data shapes exchanged with a report server's SOAP interface. Each class carries
''' System.Xml.Serialization attributes that bind it to the ReportServer XML namespace, so
''' XmlSerializer can convert it to and from message XML. Public fields become child elements named
''' exactly as declared and are written in declaration order, so renaming or reordering a field
''' changes the wire format. Polymorphic slots use an empty base class with XmlInclude for its
''' subclasses, or a member-level XmlElement list that gives each concrete type its own element
''' name. Value-type fields are always written, while null strings and arrays are left out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class CatalogItem

    Public CreatedBy As String

    ''' <summary>
    ''' Date is a value type with no matching Specified flag, so this element is always written; a
    ''' field never assigned goes out as Date.MinValue.
    ''' </summary>
    Public CreationDate As Date

    Public Description As String

    Public Hidden As Boolean

    Public ID As String

    ''' <summary>
    ''' Written as an ItemMetadata wrapper holding one Property element per entry. Nothing omits the
    ''' wrapper entirely, while an empty array writes the wrapper with no children.
    ''' </summary>
    Public ItemMetadata() As RSBulkMove.rs.[Property]

    Public ModifiedBy As String

    Public ModifiedDate As Date

    Public Name As String

    Public Path As String

    ''' <summary>
    ''' Always written as an integer; a new instance sends 0.
    ''' </summary>
    Public Size As Integer

    Public TypeName As String

    Public VirtualPath As String
End Class

''' <summary>
''' The brackets only escape the VB keyword Property; the XML type name stays plain Property, which
''' is also the element name used for ItemMetadata entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class [Property]

    Public Name As String

    Public Value As String
End Class

''' <summary>
''' Values is a String array with no item attribute, so each entry is written as a default-named
''' string element inside a Values wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class SearchCondition

    ''' <summary>
    ''' Enums are serialized by member name, so the numeric position of a ConditionEnum member never
    ''' reaches the XML.
    ''' </summary>
    Public Condition As RSBulkMove.rs.ConditionEnum

    Public Name As String

    Public Values() As String
End Class

''' <summary>
''' Used as a SOAP header shape. A field left as Nothing is simply absent from the header.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class TrustedUserHeader

    Public UserName As String

    ''' <summary>
    ''' XmlSerializer writes a Byte array as one element containing base64 text, not as one element
    ''' per byte.
    ''' </summary>
    Public UserToken() As Byte
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ItemNamespaceHeader

    ''' <summary>
    ''' The only field of this header; as an enum it is always written, using the member name.
    ''' </summary>
    Public ItemNamespace As RSBulkMove.rs.ItemNamespaceEnum
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ServerInfoHeader

    ''' <summary>
    ''' Held as a String rather than a Date, so the server's text passes through without any parsing
    ''' or time-zone conversion on this side.
    ''' </summary>
    Public ReportServerDateTime As String

    Public ReportServerEdition As String

    ''' <summary>
    ''' Nests a TimeZoneInformation, which in turn nests two SYSTEMTIME values, so this header
    ''' deserializes as a three-level tree.
    ''' </summary>
    Public ReportServerTimeZoneInfo As RSBulkMove.rs.TimeZoneInformation

    Public ReportServerVersion As String

    Public ReportServerVersionNumber As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class TimeZoneInformation

    ''' <summary>
    ''' Bias values are plain integers copied as sent; nothing in this class combines or checks
    ''' them.
    ''' </summary>
    Public Bias As Integer

    Public DaylightBias As Integer

    ''' <summary>
    ''' DaylightDate and StandardDate are reference-typed SYSTEMTIME objects, so either may be
    ''' Nothing after reading if its element is missing.
    ''' </summary>
    Public DaylightDate As RSBulkMove.rs.SYSTEMTIME

    Public StandardBias As Integer

    Public StandardDate As RSBulkMove.rs.SYSTEMTIME
End Class

''' <summary>
''' Eight Short fields, each serialized under its lowercase field name. XML names are
''' case-sensitive, so renaming day to Day would produce an element the other side does not expect.
''' Each value must fit the Short range of -32768 to 32767.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class SYSTEMTIME

    Public day As Short

    Public dayOfWeek As Short

    Public hour As Short

    Public milliseconds As Short

    Public minute As Short

    Public month As Short

    Public second As Short

    Public year As Short
End Class

''' <summary>
''' Every member is a String, so Severity and Code accept any text; nothing here restricts them to a
''' fixed set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class Warning

    Public Code As String

    Public Message As String

    Public ObjectName As String

    Public ObjectType As String

    Public Severity As String
End Class

''' <summary>
''' Pairs one group or user name with the roles granted to it. Each Role entry is written as a Role
''' element inside a Roles wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class Policy

    Public GroupUserName As String

    ''' <summary>
    ''' Nothing omits the Roles element, while an empty array sends an empty wrapper. Callers that
    ''' read policies should check for both cases.
    ''' </summary>
    Public Roles() As RSBulkMove.rs.Role
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class Role

    Public Description As String

    Public Name As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class Task

    Public Description As String

    Public Name As String

    Public TaskID As String
End Class

''' <summary>
''' Holds only Name and Reference. ItemReferenceData repeats these and adds ReferenceType, but the
''' two classes do not inherit from each other, so neither can stand in for the other during
''' serialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ItemReference

    Public Name As String

    Public Reference As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ItemReferenceData

    Public Name As String

    Public Reference As String

    ''' <summary>
    ''' A free String, not an enum, so any value is carried unchanged.
    ''' </summary>
    Public ReferenceType As String
End Class

''' <summary>
''' CreationDate and Size are value types and are therefore always written, even on a freshly
''' created instance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ItemHistorySnapshot

    Public CreationDate As Date

    Public HistoryID As String

    Public Size As Integer
End Class

''' <summary>
''' Brackets on the class and on its Type field escape VB keywords; the XML names remain Event and
''' Type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class [Event]

    Public [Type] As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class Job

    Public Description As String

    Public JobActionName As String

    Public JobID As String

    Public JobStatusName As String

    Public JobTypeName As String

    Public Machine As String

    Public Name As String

    Public Path As String

    ''' <summary>
    ''' Always written because Date has no Specified companion here.
    ''' </summary>
    Public StartDateTime As Date

    Public User As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class Extension

    ''' <summary>
    ''' The two Boolean fields below are always written; a new instance sends both as false.
    ''' </summary>
    Public ExtensionTypeName As String

    Public IsModelGenerationSupported As Boolean

    Public LocalizedName As String

    Public Name As String

    Public Visible As Boolean
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ExtensionParameter

    Public DisplayName As String

    Public Encrypted As Boolean

    ''' <summary>
    ''' Error and ReadOnly are bracketed because they are VB keywords; their element names are the
    ''' unbracketed words.
    ''' </summary>
    Public [Error] As String

    Public IsPassword As Boolean

    Public Name As String

    Public [ReadOnly] As Boolean

    Public Required As Boolean

    ''' <summary>
    ''' Each entry is written as a ValidValue element inside a ValidValues wrapper.
    ''' </summary>
    Public ValidValues() As RSBulkMove.rs.ValidValue

    Public Value As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ValidValue

    Public Label As String

    Public Value As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ModelCatalogItem

    Public Description As String

    Public Model As String

    ''' <summary>
    ''' One ModelPerspective element per entry; Nothing leaves the whole list out.
    ''' </summary>
    Public Perspectives() As RSBulkMove.rs.ModelPerspective
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ModelPerspective

    Public Description As String

    Public ID As String

    Public Name As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ModelDrillthroughReport

    Public Path As String

    ''' <summary>
    ''' The bracketed name escapes the keyword Type, and the DrillthroughType value is written by
    ''' member name.
    ''' </summary>
    Public [Type] As RSBulkMove.rs.DrillthroughType
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ModelItem

    Public Description As String

    Public ID As String

    ''' <summary>
    ''' Self-referencing array, so a ModelItem forms a tree of any depth. Code that walks it must
    ''' handle Nothing at each level, which marks a node with no child list.
    ''' </summary>
    Public ModelItems() As RSBulkMove.rs.ModelItem

    Public ModelItemTypeName As String

    Public Name As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class Schedule

    Public Creator As String

    ''' <summary>
    ''' Typed as the concrete ScheduleDefinition rather than the shared base, so this field can hold
    ''' neither a ScheduleReference nor a NoSchedule.
    ''' </summary>
    Public Definition As RSBulkMove.rs.ScheduleDefinition

    Public Description As String

    ''' <summary>
    ''' LastRunTime and NextRunTime have no Specified flags, so both are always serialized, as
    ''' Date.MinValue when unset.
    ''' </summary>
    Public LastRunTime As Date

    Public Name As String

    Public NextRunTime As Date

    Public ReferencesPresent As Boolean

    Public ScheduleID As String

    Public ScheduleStateName As String
End Class

''' <summary>
''' An empty base that exists only for polymorphism. XmlInclude registers the three subclasses, so a
''' field typed as this base can hold any of them, and the serializer records the concrete type with
''' xsi:type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.NoSchedule)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.ScheduleDefinition)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.ScheduleReference)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ScheduleDefinitionOrReference
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ScheduleDefinition
    Inherits RSBulkMove.rs.ScheduleDefinitionOrReference

    Public EndDate As Date

    ''' <summary>
    ''' Follows the XmlSerializer Specified convention: EndDate is written only when this flag is
    ''' True, and after reading the flag is True only if an EndDate element was present. Setting
    ''' EndDate while leaving this False sends no end date. XmlIgnore keeps the flag itself out of
    ''' the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public EndDateSpecified As Boolean

    ''' <summary>
    ''' The element name carries the type. For example, a WeeklyRecurrence object is written as a
    ''' WeeklyRecurrence element, and a MinuteRecurrence element read back yields a MinuteRecurrence
    ''' instance. Only one pattern fits in this single field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DailyRecurrence", GetType(RSBulkMove.rs.DailyRecurrence)),  _
     System.Xml.Serialization.XmlElementAttribute("MonthlyDOWRecurrence", GetType(RSBulkMove.rs.MonthlyDOWRecurrence)),  _
     System.Xml.Serialization.XmlElementAttribute("MonthlyRecurrence", GetType(RSBulkMove.rs.MonthlyRecurrence)),  _
     System.Xml.Serialization.XmlElementAttribute("MinuteRecurrence", GetType(RSBulkMove.rs.MinuteRecurrence)),  _
     System.Xml.Serialization.XmlElementAttribute("WeeklyRecurrence", GetType(RSBulkMove.rs.WeeklyRecurrence))>  _
    Public Item As RSBulkMove.rs.RecurrencePattern

    ''' <summary>
    ''' Unlike EndDate this has no Specified flag, so it is always sent.
    ''' </summary>
    Public StartDateTime As Date
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ScheduleReference
    Inherits RSBulkMove.rs.ScheduleDefinitionOrReference

    ''' <summary>
    ''' A reference carries both an ID and an optional full Definition. Either may be Nothing, in
    ''' which case it is omitted.
    ''' </summary>
    Public Definition As RSBulkMove.rs.ScheduleDefinition

    Public ScheduleID As String
End Class

''' <summary>
''' Has no fields; its meaning lies entirely in the type, which the serializer records as the
''' xsi:type of the element that holds it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class NoSchedule
    Inherits RSBulkMove.rs.ScheduleDefinitionOrReference
End Class

''' <summary>
''' An empty base for the five recurrence kinds listed in XmlInclude. ScheduleDefinition.Item
''' selects the subclass by element name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.DailyRecurrence)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.MinuteRecurrence)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.MonthlyDOWRecurrence)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.MonthlyRecurrence)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.WeeklyRecurrence)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class RecurrencePattern
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class MinuteRecurrence
    Inherits RSBulkMove.rs.RecurrencePattern

    ''' <summary>
    ''' Always written; 0 when never assigned. No range is enforced here.
    ''' </summary>
    Public MinutesInterval As Integer
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class DailyRecurrence
    Inherits RSBulkMove.rs.RecurrencePattern

    ''' <summary>
    ''' Always written; a new instance sends 0.
    ''' </summary>
    Public DaysInterval As Integer
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class WeeklyRecurrence
    Inherits RSBulkMove.rs.RecurrencePattern

    ''' <summary>
    ''' Weekly and monthly-by-weekday patterns share the DaysOfWeekSelector type. Because it is a
    ''' reference type, Nothing here omits the element.
    ''' </summary>
    Public DaysOfWeek As RSBulkMove.rs.DaysOfWeekSelector

    Public WeeksInterval As Integer
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class MonthlyRecurrence
    Inherits RSBulkMove.rs.RecurrencePattern

    ''' <summary>
    ''' Kept as free text; nothing in this class parses or validates it, so the string is sent
    ''' exactly as set.
    ''' </summary>
    Public Days As String

    Public MonthsOfYear As RSBulkMove.rs.MonthsOfYearSelector
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class MonthlyDOWRecurrence
    Inherits RSBulkMove.rs.RecurrencePattern

    Public DaysOfWeek As RSBulkMove.rs.DaysOfWeekSelector

    Public MonthsOfYear As RSBulkMove.rs.MonthsOfYearSelector

    ''' <summary>
    ''' As WeekNumberEnum members start at 0, a new instance has WhichWeek set to FirstWeek unless
    ''' changed.
    ''' </summary>
    Public WhichWeek As RSBulkMove.rs.WeekNumberEnum
End Class

''' <summary>
''' Seven Boolean flags, each always written. A new selector therefore sends all seven as false, and
''' the caller must set each wanted day explicitly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class DaysOfWeekSelector

    Public Friday As Boolean

    Public Monday As Boolean

    Public Saturday As Boolean

    Public Sunday As Boolean

    Public Thursday As Boolean

    Public Tuesday As Boolean

    Public Wednesday As Boolean
End Class

''' <summary>
''' Twelve Boolean flags declared in alphabetical order, and the XML elements follow that same order
''' rather than calendar order. A new instance sends every month as false.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class MonthsOfYearSelector

    Public April As Boolean

    Public August As Boolean

    Public December As Boolean

    Public February As Boolean

    Public January As Boolean

    Public July As Boolean

    Public June As Boolean

    Public March As Boolean

    Public May As Boolean

    Public November As Boolean

    Public October As Boolean

    Public September As Boolean
End Class

''' <summary>
''' An empty base whose XmlInclude list registers TimeExpiration and ScheduleExpiration for fields
''' typed as this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.ScheduleExpiration)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.TimeExpiration)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ExpirationDefinition
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class TimeExpiration
    Inherits RSBulkMove.rs.ExpirationDefinition

    ''' <summary>
    ''' Always written; 0 on a new instance.
    ''' </summary>
    Public Minutes As Integer
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ScheduleExpiration
    Inherits RSBulkMove.rs.ExpirationDefinition

    ''' <summary>
    ''' Only ScheduleDefinition and ScheduleReference have element names here. NoSchedule derives
    ''' from the same base but is not in this list.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ScheduleDefinition", GetType(RSBulkMove.rs.ScheduleDefinition)),  _
     System.Xml.Serialization.XmlElementAttribute("ScheduleReference", GetType(RSBulkMove.rs.ScheduleReference))>  _
    Public Item As RSBulkMove.rs.ScheduleDefinitionOrReference
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class Subscription

    ''' <summary>
    ''' A nested set of Boolean flags, written as a child element when not Nothing.
    ''' </summary>
    Public Active As RSBulkMove.rs.ActiveState

    ''' <summary>
    ''' Holds the extension name and its parameter list; see ExtensionSettings for how mixed entries
    ''' are named.
    ''' </summary>
    Public DeliverySettings As RSBulkMove.rs.ExtensionSettings

    Public Description As String

    Public EventType As String

    ''' <summary>
    ''' Always written, so a new Subscription reports false.
    ''' </summary>
    Public IsDataDriven As Boolean

    ''' <summary>
    ''' Always written, using Date.MinValue when no value is set.
    ''' </summary>
    Public LastExecuted As Date

    Public ModifiedBy As String

    Public ModifiedDate As Date

    Public Owner As String

    Public Path As String

    Public Report As String

    Public Status As String

    Public SubscriptionID As String

    Public VirtualPath As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ActiveState

    Public DeliveryExtensionRemoved As Boolean

    Public InvalidParameterValue As Boolean

    Public MissingParameterValue As Boolean

    Public SharedDataSourceRemoved As Boolean

    Public UnknownReportParameter As Boolean
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ExtensionSettings

    Public Extension As String

    ''' <summary>
    ''' Each entry's element name comes from its runtime type, ParameterValue or
    ''' ParameterFieldReference, inside a ParameterValues wrapper. This lets one array mix literal
    ''' values and field references, and reading restores the right subclass from each name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute(GetType(RSBulkMove.rs.ParameterFieldReference)),  _
     System.Xml.Serialization.XmlArrayItemAttribute(GetType(RSBulkMove.rs.ParameterValue))>  _
    Public ParameterValues() As RSBulkMove.rs.ParameterValueOrFieldReference
End Class

''' <summary>
''' An empty base with XmlInclude for its two subclasses, so either one can be stored where this
''' type is expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.ParameterFieldReference)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.ParameterValue)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ParameterValueOrFieldReference
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ParameterValue
    Inherits RSBulkMove.rs.ParameterValueOrFieldReference

    Public Label As String

    Public Name As String

    Public Value As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ParameterFieldReference
    Inherits RSBulkMove.rs.ParameterValueOrFieldReference

    ''' <summary>
    ''' Both fields are strings; nothing here ties FieldAlias to a Field or ParameterName to an
    ''' ItemParameter.
    ''' </summary>
    Public FieldAlias As String

    Public ParameterName As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class CacheRefreshPlan

    Public CacheRefreshPlanID As String

    Public Description As String

    Public ItemPath As String

    ''' <summary>
    ''' LastExecuted and ModifiedDate are always serialized, with Date.MinValue standing for never
    ''' assigned.
    ''' </summary>
    Public LastExecuted As Date

    Public LastRunStatus As String

    Public ModifiedBy As String

    Public ModifiedDate As Date

    ''' <summary>
    ''' Nested flags object; Nothing omits it entirely.
    ''' </summary>
    Public State As RSBulkMove.rs.CacheRefreshPlanState
End Class

''' <summary>
''' Four independent Boolean flags, each always written when the object is present; a new instance
''' has all of them false.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class CacheRefreshPlanState

    Public CachingNotEnabledOnItem As Boolean

    Public InvalidParameterValue As Boolean

    Public MissingParameterValue As Boolean

    Public UnknownItemParameter As Boolean
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class DataSource

    ''' <summary>
    ''' A three-way choice made by element name. InvalidDataSourceReference has no fields, so its
    ''' element name alone marks that case, and reading it yields an instance with nothing inside.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DataSourceDefinition", GetType(RSBulkMove.rs.DataSourceDefinition)),  _
     System.Xml.Serialization.XmlElementAttribute("DataSourceReference", GetType(RSBulkMove.rs.DataSourceReference)),  _
     System.Xml.Serialization.XmlElementAttribute("InvalidDataSourceReference", GetType(RSBulkMove.rs.InvalidDataSourceReference))>  _
    Public Item As RSBulkMove.rs.DataSourceDefinitionOrReference

    Public Name As String
End Class

''' <summary>
''' Base type for the three data-source variants chosen by DataSource.Item and
''' DataRetrievalPlan.Item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.DataSourceDefinition)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.DataSourceReference)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RSBulkMove.rs.InvalidDataSourceReference)),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class DataSourceDefinitionOrReference
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class DataSourceDefinition
    Inherits RSBulkMove.rs.DataSourceDefinitionOrReference

    Public ConnectString As String

    ''' <summary>
    ''' Written by enum member name; always present because enums are value types.
    ''' </summary>
    Public CredentialRetrieval As RSBulkMove.rs.CredentialRetrievalEnum

    ''' <summary>
    ''' The Boolean fields in this class are always written, so a new definition sends every one of
    ''' them as false.
    ''' </summary>
    Public Enabled As Boolean

    Public Extension As String

    Public ImpersonateUser As Boolean

    Public OriginalConnectStringExpressionBased As Boolean

    ''' <summary>
    ''' Password, Prompt, UserName and ConnectString are plain strings, left out of the XML only
    ''' when they are Nothing.
    ''' </summary>
    Public Password As String

    Public Prompt As String

    Public UseOriginalConnectString As Boolean

    Public UserName As String

    Public WindowsCredentials As Boolean
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class DataSourceReference
    Inherits RSBulkMove.rs.DataSourceDefinitionOrReference

    ''' <summary>
    ''' The only field; when it is Nothing, the reference is written as an empty element.
    ''' </summary>
    Public Reference As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class InvalidDataSourceReference
    Inherits RSBulkMove.rs.DataSourceDefinitionOrReference
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class DataSourceCredentials

    ''' <summary>
    ''' Three strings, each omitted when Nothing.
    ''' </summary>
    Public DataSourceName As String

    Public Password As String

    Public UserName As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class DataSourcePrompt

    Public DataSourceID As String

    Public Name As String

    Public Prompt As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class DataRetrievalPlan

    ''' <summary>
    ''' Nested DataSetDefinition; Nothing omits the element.
    ''' </summary>
    Public DataSet As RSBulkMove.rs.DataSetDefinition

    ''' <summary>
    ''' Uses the same element-name-to-type mapping as DataSource.Item, so the same three element
    ''' names are accepted here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DataSourceDefinition", GetType(RSBulkMove.rs.DataSourceDefinition)),  _
     System.Xml.Serialization.XmlElementAttribute("DataSourceReference", GetType(RSBulkMove.rs.DataSourceReference)),  _
     System.Xml.Serialization.XmlElementAttribute("InvalidDataSourceReference", GetType(RSBulkMove.rs.InvalidDataSourceReference))>  _
    Public Item As RSBulkMove.rs.DataSourceDefinitionOrReference
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class DataSetDefinition

    ''' <summary>
    ''' Four SensitivityEnum fields. Because [True] is the first member and therefore 0, each of
    ''' them reads [True] on a new DataSetDefinition until it is assigned.
    ''' </summary>
    Public AccentSensitivity As RSBulkMove.rs.SensitivityEnum

    Public CaseSensitivity As RSBulkMove.rs.SensitivityEnum

    Public Collation As String

    ''' <summary>
    ''' Each entry is written as a Field element inside a Fields wrapper.
    ''' </summary>
    Public Fields() As RSBulkMove.rs.Field

    Public KanatypeSensitivity As RSBulkMove.rs.SensitivityEnum

    Public Name As String

    Public Query As RSBulkMove.rs.QueryDefinition

    Public WidthSensitivity As RSBulkMove.rs.SensitivityEnum
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class Field

    ''' <summary>
    ''' Alias is a VB keyword, hence the brackets; the element is named Alias.
    ''' </summary>
    Public [Alias] As String

    Public Name As String
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class QueryDefinition

    Public CommandText As String

    Public CommandType As String

    ''' <summary>
    ''' Always written; a new QueryDefinition sends 0.
    ''' </summary>
    Public Timeout As Integer
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Class ItemParameter

    Public AllowBlank As Boolean

    ''' <summary>
    ''' XmlArrayItem renames the entries, so the array is written as a DefaultValues wrapper holding
    ''' one Value element per string.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Value")>  _
    Public DefaultValues() As String

    Public DefaultValuesQueryBased As Boolean

    ''' <summary>
    ''' Has no item attribute, so entries use the default string element name, unlike DefaultValues
    ''' just above.
    ''' </summary>
    Public Dependencies() As String

    Public ErrorMessage As String

    Public MultiValue As Boolean

    Public Name As String

    Public Nullable As Boolean

    Public ParameterStateName As String

    Public ParameterTypeName As String

    Public Prompt As String

    Public PromptUser As Boolean

    ''' <summary>
    ''' The Specified convention again: PromptUser is sent only when this is True, and after reading
    ''' it is True only if the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public PromptUserSpecified As Boolean

    Public QueryParameter As Boolean

    ''' <summary>
    ''' Each entry is written as a ValidValue element; Nothing omits the list.
    ''' </summary>
    Public ValidValues() As RSBulkMove.rs.ValidValue

    Public ValidValuesQueryBased As Boolean
End Class

''' <summary>
''' True and False are VB keywords and are bracketed. They are serialized as the names True, False
''' and Auto, with underlying values 0, 1 and 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Enum SensitivityEnum

    [True]

    [False]

    Auto
End Enum

''' <summary>
''' Members are numbered 0 through 4 in declared order, so LastWeek is 4. Serialization uses the
''' names, so these numbers matter only inside the program.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18053"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer")>  _
Public Enum WeekNumberEnum

    FirstWeek

    SecondWeek

    ThirdWeek

    FourthWeek

    LastWeek
End Enum
