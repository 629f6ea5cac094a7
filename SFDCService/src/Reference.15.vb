' Declares serializable data classes for case records and their team structures, each a set of
' private fields exposed through pass-through properties and mapped onto XML elements in the
' namespace given by XmlTypeAttribute. XmlSerializer reads and writes these objects. Every
' reference-typed property is marked IsNullable, so a Nothing value is written as an xsi:nil
' element. Each Nullable date or Boolean is paired with an XmlIgnore'd Specified flag that decides
' whether its element is written at all. The classes point at one another: CaseTeamMember holds a
' [Case] as Parent, a CaseTeamRole as TeamRole and a CaseTeamTemplateMember as TeamTemplateMember,
' each beside a separate id string. No member validates, derives or synchronizes anything, so the
' caller must keep objects and ids consistent and set the Specified flags.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Case is a Visual Basic keyword, so the class name must be bracketed; the brackets only escape
''' the identifier, and XmlSerializer still uses Case as the XML type name. Serializable lets
''' runtime serialization copy every private field, including the Specified flags that the XML form
''' ignores. DebuggerStepThrough makes the debugger step over these one-line accessors.
''' DesignerCategory("code") keeps Visual Studio from opening the file in a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class [Case]
    Inherits sObject

    ''' <summary>
    ''' Holds the related Account object. Nothing ties it to accountIdField, so the two can
    ''' disagree; for example, AccountId can be set to a new id while this field still holds the
    ''' object that was read earlier.
    ''' </summary>
    Private accountField As Account

    Private accountIdField As String

    ''' <summary>
    ''' Child collections like this one are kept as QueryResult instances rather than arrays or
    ''' lists. Each stays Nothing until a deserialized response supplies that element or a caller
    ''' assigns one.
    ''' </summary>
    Private activityHistoriesField As QueryResult

    Private attachedContentDocumentsField As QueryResult

    Private attachmentsField As QueryResult

    Private caseCommentsField As QueryResult

    Private caseContactRolesField As QueryResult

    ''' <summary>
    ''' Stored as a string with no parsing, so any numbering format passes through unchanged.
    ''' </summary>
    Private caseNumberField As String

    Private caseSolutionsField As QueryResult

    Private casesField As QueryResult

    ''' <summary>
    ''' Nullable(Of Date) lets an unknown date be Nothing. On its own it does not decide whether the
    ''' element is written; closedDateFieldSpecified decides that.
    ''' </summary>
    Private closedDateField As System.Nullable(Of Date)

    ''' <summary>
    ''' Starts False, so a newly constructed Case leaves ClosedDate out of the XML until this flag
    ''' is set, either by the caller or by XmlSerializer when it reads the element.
    ''' </summary>
    Private closedDateFieldSpecified As Boolean

    Private combinedAttachmentsField As QueryResult

    Private contactField As Contact

    Private contactIdField As String

    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private descriptionField As String

    Private eventsField As QueryResult

    Private feedSubscriptionsForEntityField As QueryResult

    Private feedsField As QueryResult

    ''' <summary>
    ''' Three-valued: Nothing, True or False. Because of the paired flag below, a stored False is a
    ''' real value that is sent only when the flag is True.
    ''' </summary>
    Private hasCommentsUnreadByOwnerField As System.Nullable(Of Boolean)

    Private hasCommentsUnreadByOwnerFieldSpecified As Boolean

    Private hasSelfServiceCommentsField As System.Nullable(Of Boolean)

    Private hasSelfServiceCommentsFieldSpecified As Boolean

    Private historiesField As QueryResult

    Private isClosedField As System.Nullable(Of Boolean)

    Private isClosedFieldSpecified As Boolean

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    Private lastReferencedDateField As System.Nullable(Of Date)

    Private lastReferencedDateFieldSpecified As Boolean

    Private lastViewedDateField As System.Nullable(Of Date)

    Private lastViewedDateFieldSpecified As Boolean

    Private openActivitiesField As QueryResult

    Private originField As String

    ''' <summary>
    ''' Typed as Name, while createdByField and lastModifiedByField are typed as User. The class
    ''' stores it untouched, like every other member.
    ''' </summary>
    Private ownerField As Name

    Private ownerIdField As String

    Private priorityField As String

    Private processInstancesField As QueryResult

    Private processStepsField As QueryResult

    Private reasonField As String

    Private sharesField As QueryResult

    Private solutionsField As QueryResult

    Private statusField As String

    Private subjectField As String

    Private suppliedCompanyField As String

    Private suppliedEmailField As String

    Private suppliedNameField As String

    Private suppliedPhoneField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    Private tasksField As QueryResult

    Private teamMembersField As QueryResult

    Private teamTemplateRecordsField As QueryResult

    Private typeField As String

    ''' <summary>
    ''' A single UserRecordAccess object, not a QueryResult collection, stored as-is.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess

    ''' <summary>
    ''' IsNullable:=true makes XmlSerializer write an element marked xsi:nil when Account is
    ''' Nothing, instead of leaving the element out. On reading, a nil element leaves the property
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Account() As Account
        Get
            Return Me.accountField
        End Get
        Set
            ' The setter stores the incoming reference directly, with no validation, copying or
            ' change notification, and this holds for every property in these classes.
            Me.accountField = value
        End Set
    End Property

    ''' <summary>
    ''' A string pass-through with no format or length check. An empty string is written as an empty
    ''' element, while Nothing becomes a nil element, so the two stay distinct in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AccountId() As String
        Get
            Return Me.accountIdField
        End Get
        Set
            Me.accountIdField = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the stored QueryResult reference itself, so changes made through the
    ''' returned object are seen by this Case and by any later serialization of it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ActivityHistories() As QueryResult
        Get
            Return Me.activityHistoriesField
        End Get
        Set
            Me.activityHistoriesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CaseComments() As QueryResult
        Get
            Return Me.caseCommentsField
        End Get
        Set
            Me.caseCommentsField = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other QueryResult members, it has no Specified flag. Being a reference type, it is
    ''' always written: with content when set and as a nil element when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CaseContactRoles() As QueryResult
        Get
            Return Me.caseContactRolesField
        End Get
        Set
            Me.caseContactRolesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CaseNumber() As String
        Get
            Return Me.caseNumberField
        End Get
        Set
            Me.caseNumberField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CaseSolutions() As QueryResult
        Get
            Return Me.caseSolutionsField
        End Get
        Set
            Me.caseSolutionsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Cases() As QueryResult
        Get
            Return Me.casesField
        End Get
        Set
            Me.casesField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes ClosedDate only while ClosedDateSpecified is True. With a date assigned
    ''' and the flag left False, nothing is written. With the flag True and ClosedDate Nothing, a
    ''' nil element is written. Assigning this property never changes the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ClosedDate() As System.Nullable(Of Date)
        Get
            Return Me.closedDateField
        End Get
        Set
            Me.closedDateField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML, and the serializer finds it by the Specified
    ''' suffix on the property name. On reading, a ClosedDate element, nil or not, sets the flag to
    ''' True, so an absent date (False) can be told apart from a nil one (True, value Nothing).
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ClosedDateSpecified() As Boolean
        Get
            Return Me.closedDateFieldSpecified
        End Get
        Set
            Me.closedDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
        End Set
    End Property

    ''' <summary>
    ''' The property shares its name with its type Contact; the XML element takes its name from the
    ''' property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Contact() As Contact
        Get
            Return Me.contactField
        End Get
        Set
            Me.contactField = value
        End Set
    End Property

    ''' <summary>
    ''' Kept independent of Contact. Changing one does not clear or update the other, and both are
    ''' written when the object is serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContactId() As String
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property

    ''' <summary>
    ''' CreatedDate follows the same rule as ClosedDate: it reaches the XML only if
    ''' CreatedDateSpecified is True, whatever value is stored here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property

    ''' <summary>
    ''' Set to True by XmlSerializer whenever CreatedDate appears in incoming XML. If the same
    ''' object is later sent back, the date is written again unless the caller clears this flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Events() As QueryResult
        Get
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Feeds() As QueryResult
        Get
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning False alone sends nothing, because the Specified flag stays False. Both this value
    ''' and HasCommentsUnreadByOwnerSpecified must be set for the False to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property HasCommentsUnreadByOwner() As System.Nullable(Of Boolean)
        Get
            Return Me.hasCommentsUnreadByOwnerField
        End Get
        Set
            Me.hasCommentsUnreadByOwnerField = value
        End Set
    End Property

    ''' <summary>
    ''' Controls whether HasCommentsUnreadByOwner is written. It is not derived from that value:
    ''' HasValue can be True while this flag is False, and the reverse.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasCommentsUnreadByOwnerSpecified() As Boolean
        Get
            Return Me.hasCommentsUnreadByOwnerFieldSpecified
        End Get
        Set
            Me.hasCommentsUnreadByOwnerFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same three-valued pattern as HasCommentsUnreadByOwner, with its own independent Specified
    ''' flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property HasSelfServiceComments() As System.Nullable(Of Boolean)
        Get
            Return Me.hasSelfServiceCommentsField
        End Get
        Set
            Me.hasSelfServiceCommentsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasSelfServiceCommentsSpecified() As Boolean
        Get
            Return Me.hasSelfServiceCommentsFieldSpecified
        End Get
        Set
            Me.hasSelfServiceCommentsFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
        End Set
    End Property

    ''' <summary>
    ''' Stored apart from ClosedDate and Status. No code here keeps IsClosed consistent with either
    ''' of them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsClosed() As System.Nullable(Of Boolean)
        Get
            Return Me.isClosedField
        End Get
        Set
            Me.isClosedField = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this flag to True while IsClosed is Nothing produces a nil IsClosed element rather
    ''' than a missing one.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsClosedSpecified() As Boolean
        Get
            Return Me.isClosedFieldSpecified
        End Get
        Set
            Me.isClosedFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nullable like the other Boolean members. The value arrives only when incoming XML carries
    ''' the element, which also sets IsDeletedSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A User object held next to the LastModifiedById string, with the same lack of linkage as the
    ''' other object and id pairs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Written only when LastModifiedDateSpecified is True. A Date value already holds a time of
    ''' day, and the property passes it through unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This and LastViewedDate follow the same Nullable and Specified pattern, each with its own
    ''' flag. Setting one flag has no effect on the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set
            Me.lastReferencedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastReferencedDateSpecified() As Boolean
        Get
            Return Me.lastReferencedDateFieldSpecified
        End Get
        Set
            Me.lastReferencedDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set
            Me.lastViewedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastViewedDateSpecified() As Boolean
        Get
            Return Me.lastViewedDateFieldSpecified
        End Get
        Set
            Me.lastViewedDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OpenActivities() As QueryResult
        Get
            Return Me.openActivitiesField
        End Get
        Set
            Me.openActivitiesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Origin() As String
        Get
            Return Me.originField
        End Get
        Set
            Me.originField = value
        End Set
    End Property

    ''' <summary>
    ''' Typed as Name, so the serializer writes this element using the Name class's own mapping. The
    ''' reference is stored as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
        End Set
    End Property

    ''' <summary>
    ''' Free string, held separately from Owner. Neither is checked against the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Priority, Origin, Reason and Type are plain strings, so no set of allowed values is enforced
    ''' in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Priority() As String
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Reason() As String
        Get
            Return Me.reasonField
        End Get
        Set
            Me.reasonField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Shares() As QueryResult
        Get
            Return Me.sharesField
        End Get
        Set
            Me.sharesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Solutions() As QueryResult
        Get
            Return Me.solutionsField
        End Get
        Set
            Me.solutionsField = value
        End Set
    End Property

    ''' <summary>
    ''' The brackets only escape the identifier; the property and its XML element are still named
    ''' Status.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property [Status]() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
        End Set
    End Property

    ''' <summary>
    ''' The Supplied members (company, email, name, phone) are unvalidated strings. An email or
    ''' phone in any format is stored and serialized as-is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SuppliedCompany() As String
        Get
            Return Me.suppliedCompanyField
        End Get
        Set
            Me.suppliedCompanyField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SuppliedEmail() As String
        Get
            Return Me.suppliedEmailField
        End Get
        Set
            Me.suppliedEmailField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SuppliedName() As String
        Get
            Return Me.suppliedNameField
        End Get
        Set
            Me.suppliedNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SuppliedPhone() As String
        Get
            Return Me.suppliedPhoneField
        End Get
        Set
            Me.suppliedPhoneField = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other dates, it is omitted from output unless SystemModstampSpecified is True. A
    ''' value filled in from a response will be echoed back if the object is reused.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False. XmlSerializer sets it only when it reads a SystemModstamp element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Tasks() As QueryResult
        Get
            Return Me.tasksField
        End Get
        Set
            Me.tasksField = value
        End Set
    End Property

    ''' <summary>
    ''' Held as a QueryResult. CaseTeamMember below refers to a Case through its Parent property,
    ''' but no code in this class links the two.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TeamMembers() As QueryResult
        Get
            Return Me.teamMembersField
        End Get
        Set
            Me.teamMembersField = value
        End Set
    End Property

    ''' <summary>
    ''' Another QueryResult member with no Specified flag. It is written as a nil element whenever
    ''' it is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TeamTemplateRecords() As QueryResult
        Get
            Return Me.teamTemplateRecordsField
        End Get
        Set
            Me.teamTemplateRecordsField = value
        End Set
    End Property

    ''' <summary>
    ''' Type is a reserved word in Visual Basic, so the brackets are required. The XML element is
    ''' still named Type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property [Type]() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property

    ''' <summary>
    ''' Nested object element. When it is Nothing, a nil element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries the same class attributes as Case. Its members are a name, a description and the created
''' and modified values, with the same Nullable and Specified handling for its three dates.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class CaseTeamTemplate
    Inherits sObject

    Private createdByField As User

    Private createdByIdField As String

    ''' <summary>
    ''' Paired with createdDateFieldSpecified below; the two are set and read independently.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private descriptionField As String

    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    ''' <summary>
    ''' A string field. Its property is also called Name, which is unrelated to the Name type used
    ''' by Case.Owner.
    ''' </summary>
    Private nameField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property

    ''' <summary>
    ''' Set to True when the element is read. The caller must set it for a locally assigned
    ''' CreatedDate to be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No length or content check is made on the description string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Inside this class the bare word Name resolves to this String property, so referring to the
    ''' Name type from here would need qualification.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property

    ''' <summary>
    ''' Same Specified rule as the other dates, using this class's own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Records a template membership as three plain id strings (member, team role, template). Unlike
''' CaseTeamMember, it holds no object references for those links.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class CaseTeamTemplateMember
    Inherits sObject

    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    ''' <summary>
    ''' An id string only. Nothing here checks that it refers to any existing record.
    ''' </summary>
    Private memberIdField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' Its value is not tied to any CaseTeamRole instance in code. Matching it to one is up to the
    ''' caller.
    ''' </summary>
    Private teamRoleIdField As String

    ''' <summary>
    ''' Names the template only by id. No property here holds the CaseTeamTemplate object.
    ''' </summary>
    Private teamTemplateIdField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing when unknown, and written only with CreatedDateSpecified True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Written as a nil element when Nothing, since the property is nullable.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MemberId() As String
        Get
            Return Me.memberIdField
        End Get
        Set
            Me.memberIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A free string that is written without any validation.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TeamRoleId() As String
        Get
            Return Me.teamRoleIdField
        End Get
        Set
            Me.teamRoleIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Can be set independently of MemberId and TeamRoleId; the class does not require all three.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TeamTemplateId() As String
        Get
            Return Me.teamTemplateIdField
        End Get
        Set
            Me.teamTemplateIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes a role that CaseTeamMember.TeamRole refers to. It uses the same Nullable and Specified
''' pattern for one Boolean and three dates.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class CaseTeamRole
    Inherits sObject

    ''' <summary>
    ''' AccessLevel is a free string rather than an enum, so this class enforces no set of allowed
    ''' values.
    ''' </summary>
    Private accessLevelField As String

    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    Private nameField As String

    ''' <summary>
    ''' Three-valued Boolean. Whether it is written depends on
    ''' preferencesVisibleInCSPFieldSpecified, not on its value.
    ''' </summary>
    Private preferencesVisibleInCSPField As System.Nullable(Of Boolean)

    Private preferencesVisibleInCSPFieldSpecified As Boolean

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' Passed through unchanged. Nothing becomes a nil element, and an empty string becomes an
    ''' empty one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AccessLevel() As String
        Get
            Return Me.accessLevelField
        End Get
        Set
            Me.accessLevelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A string property, unrelated to the Name type used by Case.Owner and CaseTeamMember.Member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning True or False here does not set PreferencesVisibleInCSPSpecified. Without that
    ''' flag the value is left out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PreferencesVisibleInCSP() As System.Nullable(Of Boolean)
        Get
            Return Me.preferencesVisibleInCSPField
        End Get
        Set
            Me.preferencesVisibleInCSPField = value
        End Set
    End Property

    ''' <summary>
    ''' Kept out of the XML by XmlIgnore. XmlSerializer sets it to True after reading the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PreferencesVisibleInCSPSpecified() As Boolean
        Get
            Return Me.preferencesVisibleInCSPFieldSpecified
        End Get
        Set
            Me.preferencesVisibleInCSPFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The same date pattern as the other classes, with its own independent flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Joins a member to a Case under a role and, optionally, a template member. Each link is held
''' twice, as an object and as an id string, and the class keeps the two sides in sync only if the
''' caller does.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class CaseTeamMember
    Inherits sObject

    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    ''' <summary>
    ''' Typed as Name, like Case.Owner, and stored as given.
    ''' </summary>
    Private memberField As Name

    Private memberIdField As String

    ''' <summary>
    ''' The brackets are needed again because Case is a keyword. The field holds a full Case object,
    ''' so serializing this member also serializes every property of that Case.
    ''' </summary>
    Private parentField As [Case]

    Private parentIdField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' Holds the CaseTeamRole object. teamRoleIdField below is stored separately and not derived
    ''' from it.
    ''' </summary>
    Private teamRoleField As CaseTeamRole

    Private teamRoleIdField As String

    ''' <summary>
    ''' Links to a CaseTeamTemplateMember object, which itself carries only ids. Reaching the
    ''' template therefore still goes through id strings.
    ''' </summary>
    Private teamTemplateMemberField As CaseTeamTemplateMember

    Private teamTemplateMemberIdField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Written only while CreatedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Member and MemberId are independent. Clearing one leaves the other in place, so both still
    ''' appear in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Member() As Name
        Get
            Return Me.memberField
        End Get
        Set
            Me.memberField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MemberId() As String
        Get
            Return Me.memberIdField
        End Get
        Set
            Me.memberIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning a Case here leaves ParentId unchanged. Serializing writes both, so a mismatch
    ''' reaches the XML as it is. A Nothing Parent is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Parent() As [Case]
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
        End Set
    End Property

    ''' <summary>
    ''' An id string only. It is not read from Parent, and Parent is not looked up from it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The nested role carries its own Specified flags. Its Nullable values are written only if
    ''' those flags are set on the CaseTeamRole instance itself.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TeamRole() As CaseTeamRole
        Get
            Return Me.teamRoleField
        End Get
        Set
            Me.teamRoleField = value
        End Set
    End Property

    ''' <summary>
    ''' Must be kept in step with TeamRole by the caller. The setter does not touch TeamRole.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TeamRoleId() As String
        Get
            Return Me.teamRoleIdField
        End Get
        Set
            Me.teamRoleIdField = value
        End Set
    End Property

    ''' <summary>
    ''' When Nothing, it is written as a nil element. When set, the nested object's three id strings
    ''' are written as they stand.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TeamTemplateMember() As CaseTeamTemplateMember
        Get
            Return Me.teamTemplateMemberField
        End Get
        Set
            Me.teamTemplateMemberField = value
        End Set
    End Property

    ''' <summary>
    ''' The last of the id strings. Like the others, it is stored and returned without any check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TeamTemplateMemberId() As String
        Get
            Return Me.teamTemplateMemberIdField
        End Get
        Set
            Me.teamTemplateMemberIdField = value
        End Set
    End Property
End Class
