' Holds three record types (a case, a case team template and a template member) as plain data
' objects that the .NET XmlSerializer turns into and out of XML elements in the namespace named on
' each class. Each class keeps its values in private fields and exposes them through properties.
' Each setter stores the value and then calls the inherited RaisePropertyChanged with the
' property's own name. Element order comes from the Order number on each property, counted from
' zero within each class. Date and Boolean values are nullable and paired with an ignored
' Specified flag that the serializer reads to decide whether the element is written at all, and no
' setter keeps that flag in step with its value.
Option Strict On
Option Explicit On


''' <summary>
''' Serializable lets the runtime serialize the private fields directly, apart from the XML path.
''' XmlType places the type in the given namespace and, since it names no type, leaves the XML type
''' name equal to the class name, Case. The square brackets only escape the VB keyword Case and are
''' not part of that name. DebuggerStepThrough makes the debugger step over these property bodies
''' instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class [Case]
    Inherits sObject
    
    ''' <summary>
    ''' The nested Account record and the string id in the next field are stored independently.
    ''' Setting one leaves the other untouched, so the two can disagree unless the caller fills them
    ''' consistently.
    ''' </summary>
    Private accountField As Account
    
    Private accountIdField As String
    
    ''' <summary>
    ''' Each QueryResult field holds a set of related records. When a received element is absent,
    ''' the field keeps its default of Nothing, because the serializer only assigns members it
    ''' finds.
    ''' </summary>
    Private activityHistoriesField As QueryResult
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private caseCommentsField As QueryResult
    
    Private caseContactRolesField As QueryResult
    
    ''' <summary>
    ''' A plain string with no check in its setter. Nothing, an empty string or a value of any
    ''' length is stored exactly as given.
    ''' </summary>
    Private caseNumberField As String
    
    Private caseSolutionsField As QueryResult
    
    Private casesField As QueryResult
    
    ''' <summary>
    ''' Works as a pair with the flag in the next field. XmlSerializer writes the ClosedDate element
    ''' only while that flag is True, and when reading it sets the flag True if the element appears.
    ''' </summary>
    Private closedDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Never serialized itself: its property carries XmlIgnore, so only the serializer's Specified
    ''' naming convention reads it.
    ''' </summary>
    Private closedDateFieldSpecified As Boolean
    
    Private combinedAttachmentsField As QueryResult
    
    Private contactField As Contact
    
    Private contactIdField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Example: with CreatedDate set to a date and CreatedDateSpecified still False, no CreatedDate
    ''' element is written. With the flag True and the value Nothing, an element marked
    ''' xsi:nil="true" is written instead.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private eventsField As QueryResult
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private feedsField As QueryResult
    
    ''' <summary>
    ''' Three values are possible here (True, False or Nothing). The paired flag adds a fourth
    ''' outcome on output, in which the element is left out entirely.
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
    ''' Typed as Name rather than User, unlike CreatedBy and LastModifiedBy. OwnerId, two fields
    ''' below, is its separately stored string counterpart.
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
    
    ''' <summary>
    ''' Like the other dates, this needs its Specified flag set as well before the value appears in
    ''' written XML.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private tasksField As QueryResult
    
    Private teamMembersField As QueryResult
    
    Private teamTemplateRecordsField As QueryResult
    
    Private typeField As String
    
    ''' <summary>
    ''' A single nested object rather than a QueryResult set. Its property is the last element of
    ''' this class's sequence, at Order 52.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Account() As Account
        Get
            ' Returns whatever the field holds, including Nothing, with no lazy loading or lookup.
            ' The value comes only from a setter or from deserialization.
            Return Me.accountField
        End Get
        Set
            ' The value is stored first and the notification sent second, so anything reacting to
            ' the call already reads the new value through the getter.
            Me.accountField = value
            ' The name is a string literal. Renaming the property without editing this literal
            ' makes the two disagree, and the compiler cannot catch it.
            Me.RaisePropertyChanged("Account")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property AccountId() As String
        Get
            ' AccountId is written second (Order 1), between Account and ActivityHistories. Once
            ' any member of a class uses Order, XmlSerializer requires every serialized member to
            ' carry one. The Specified properties are exempt because XmlIgnore removes them from
            ' the sequence.
            Return Me.accountIdField
        End Get
        Set
            ' No comparison with the current value is made, so assigning the same id again still
            ' raises the notification.
            Me.accountIdField = value
            Me.RaisePropertyChanged("AccountId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property ActivityHistories() As QueryResult
        Get
            Return Me.activityHistoriesField
        End Get
        Set
            Me.activityHistoriesField = value
            ' XmlSerializer assigns deserialized elements through these public setters, so reading
            ' a record also triggers this call once for each element present.
            Me.RaisePropertyChanged("ActivityHistories")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' No paging or fetching happens here; the getter only hands back the set already held
            ' in the field.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CaseComments() As QueryResult
        Get
            ' A Nothing result means either that the element was absent or that it arrived as nil;
            ' the getter cannot tell these cases apart.
            Return Me.caseCommentsField
        End Get
        Set
            Me.caseCommentsField = value
            Me.RaisePropertyChanged("CaseComments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property CaseContactRoles() As QueryResult
        Get
            ' Returns the stored set without copying the field into anything new on the way out.
            Return Me.caseContactRolesField
        End Get
        Set
            Me.caseContactRolesField = value
            Me.RaisePropertyChanged("CaseContactRoles")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CaseNumber() As String
        Get
            Return Me.caseNumberField
        End Get
        Set
            ' The setter accepts any string without trimming or checking its format, so the value
            ' is written back out exactly as assigned.
            Me.caseNumberField = value
            Me.RaisePropertyChanged("CaseNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property CaseSolutions() As QueryResult
        Get
            Return Me.caseSolutionsField
        End Get
        Set
            Me.caseSolutionsField = value
            Me.RaisePropertyChanged("CaseSolutions")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Cases() As QueryResult
        Get
            ' A Cases set on a Case record, filled only when the received XML includes that
            ' element.
            Return Me.casesField
        End Get
        Set
            Me.casesField = value
            Me.RaisePropertyChanged("Cases")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property ClosedDate() As System.Nullable(Of Date)
        Get
            ' Returns the nullable as stored. Callers should test HasValue before reading Value,
            ' because an absent or nil element leaves it Nothing.
            Return Me.closedDateField
        End Get
        Set
            ' Assigning a date here does not set ClosedDateSpecified. Unless that flag is also set
            ' True, the date is not written out.
            Me.closedDateField = value
            Me.RaisePropertyChanged("ClosedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ClosedDateSpecified() As Boolean
        Get
            ' Reports only whether the element will be or was present. It says nothing about
            ' whether ClosedDate holds a value.
            Return Me.closedDateFieldSpecified
        End Get
        Set
            Me.closedDateFieldSpecified = value
            ' The flag raises its own name, ClosedDateSpecified, separately from the ClosedDate
            ' call, so a caller setting both causes two notifications.
            Me.RaisePropertyChanged("ClosedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Contact() As Contact
        Get
            ' Holds the nested Contact record; ContactId beside it is stored independently and is
            ' not derived from this object.
            Return Me.contactField
        End Get
        Set
            Me.contactField = value
            Me.RaisePropertyChanged("Contact")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property ContactId() As String
        Get
            Return Me.contactIdField
        End Get
        Set
            ' Storing an id here does not clear or replace the Contact object above it.
            Me.contactIdField = value
            Me.RaisePropertyChanged("ContactId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property CreatedBy() As User
        Get
            ' CreatedBy and CreatedById form another object and id pair with no link maintained
            ' between them.
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            ' A Nothing value is possible even after reading, because the element may be absent or
            ' nil.
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Setting this False suppresses the CreatedDate element on output, even when
            ' CreatedDate holds a date.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property Description() As String
        Get
            ' Free text stored unchanged. IsNullable means a Nothing value is written as a nil
            ' element rather than skipped.
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property Events() As QueryResult
        Get
            ' Like the other QueryResult properties, this is only a holder; nothing in this class
            ' fills it.
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
            Me.RaisePropertyChanged("Events")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property Feeds() As QueryResult
        Get
            ' Returns the stored set unchanged.
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
            Me.RaisePropertyChanged("Feeds")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property HasCommentsUnreadByOwner() As System.Nullable(Of Boolean)
        Get
            ' Reads as Nothing, True or False. Code treating Nothing as False must do so itself.
            Return Me.hasCommentsUnreadByOwnerField
        End Get
        Set
            ' Changing this value leaves HasCommentsUnreadByOwnerSpecified as it was.
            Me.hasCommentsUnreadByOwnerField = value
            Me.RaisePropertyChanged("HasCommentsUnreadByOwner")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasCommentsUnreadByOwnerSpecified() As Boolean
        Get
            Return Me.hasCommentsUnreadByOwnerFieldSpecified
        End Get
        Set
            ' Raises its own notification name, distinct from the value property's.
            Me.hasCommentsUnreadByOwnerFieldSpecified = value
            Me.RaisePropertyChanged("HasCommentsUnreadByOwnerSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property HasSelfServiceComments() As System.Nullable(Of Boolean)
        Get
            Return Me.hasSelfServiceCommentsField
        End Get
        Set
            ' Same value and flag pairing as the other Boolean fields. Both halves must be set for
            ' the element to be written.
            Me.hasSelfServiceCommentsField = value
            Me.RaisePropertyChanged("HasSelfServiceComments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasSelfServiceCommentsSpecified() As Boolean
        Get
            Return Me.hasSelfServiceCommentsFieldSpecified
        End Get
        Set
            Me.hasSelfServiceCommentsFieldSpecified = value
            Me.RaisePropertyChanged("HasSelfServiceCommentsSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property Histories() As QueryResult
        Get
            ' A QueryResult set with Order 23, written after HasSelfServiceComments and before
            ' IsClosed.
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
            Me.RaisePropertyChanged("Histories")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property IsClosed() As System.Nullable(Of Boolean)
        Get
            ' IsClosed is stored separately from ClosedDate and Status. No setter here derives one
            ' from another, so they can disagree.
            Return Me.isClosedField
        End Get
        Set
            ' A value set here reaches XML only if IsClosedSpecified is True at write time.
            Me.isClosedField = value
            Me.RaisePropertyChanged("IsClosed")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsClosedSpecified() As Boolean
        Get
            Return Me.isClosedFieldSpecified
        End Get
        Set
            ' On reading, this flag is set through this setter, so it raises the notification as
            ' well.
            Me.isClosedFieldSpecified = value
            Me.RaisePropertyChanged("IsClosedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            ' Nothing here acts on IsDeleted; the value is only stored and passed through.
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            ' Leaving this False keeps IsDeleted out of written XML whatever its value.
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            ' Object counterpart of LastModifiedById; the two are kept independently.
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            ' Last in the group of modification fields, with Order 28.
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            ' The flag must be set alongside the date for it to be written.
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            ' Same nullable pattern. Nothing here updates it when the record is read or viewed.
            Return Me.lastReferencedDateField
        End Get
        Set
            Me.lastReferencedDateField = value
            Me.RaisePropertyChanged("LastReferencedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastReferencedDateSpecified() As Boolean
        Get
            Return Me.lastReferencedDateFieldSpecified
        End Get
        Set
            ' Controls only whether LastReferencedDate is written out.
            Me.lastReferencedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastReferencedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            ' Held and returned as received; no setter in this class assigns it as a side effect.
            Return Me.lastViewedDateField
        End Get
        Set
            Me.lastViewedDateField = value
            Me.RaisePropertyChanged("LastViewedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastViewedDateSpecified() As Boolean
        Get
            Return Me.lastViewedDateFieldSpecified
        End Get
        Set
            ' Same Specified convention, with its own notification name.
            Me.lastViewedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastViewedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property OpenActivities() As QueryResult
        Get
            Return Me.openActivitiesField
        End Get
        Set
            Me.openActivitiesField = value
            Me.RaisePropertyChanged("OpenActivities")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property Origin() As String
        Get
            ' Any string is accepted; nothing here restricts it to a fixed set of values.
            Return Me.originField
        End Get
        Set
            Me.originField = value
            Me.RaisePropertyChanged("Origin")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property Owner() As Name
        Get
            ' Returns a Name object, not a User. Code expecting User members must convert it or go
            ' through OwnerId.
            Return Me.ownerField
        End Get
        Set
            ' Replacing Owner leaves OwnerId unchanged.
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            ' The id string is stored as given with no format check.
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property Priority() As String
        Get
            ' Stored as free text; this class does not constrain it to particular values.
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
            Me.RaisePropertyChanged("Priority")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            ' ProcessInstances and ProcessSteps sit at Orders 36 and 37 respectively.
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property Reason() As String
        Get
            Return Me.reasonField
        End Get
        Set
            ' No validation, and no link to Status or IsClosed.
            Me.reasonField = value
            Me.RaisePropertyChanged("Reason")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property Shares() As QueryResult
        Get
            ' Returns the stored set; Nothing when the element was not received.
            Return Me.sharesField
        End Get
        Set
            Me.sharesField = value
            Me.RaisePropertyChanged("Shares")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property Solutions() As QueryResult
        Get
            Return Me.solutionsField
        End Get
        Set
            Me.solutionsField = value
            Me.RaisePropertyChanged("Solutions")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property Status() As String
        Get
            ' Status text is independent of IsClosed here; changing it does not update the
            ' Boolean.
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
    Public Property Subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            ' Stored and returned unchanged; the setter does not trim or shorten the text.
            Me.subjectField = value
            Me.RaisePropertyChanged("Subject")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property SuppliedCompany() As String
        Get
            ' The four Supplied string properties run at Orders 43 to 46 and are stored as plain
            ' text.
            Return Me.suppliedCompanyField
        End Get
        Set
            Me.suppliedCompanyField = value
            Me.RaisePropertyChanged("SuppliedCompany")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
    Public Property SuppliedEmail() As String
        Get
            Return Me.suppliedEmailField
        End Get
        Set
            ' No address format check is made; the string is stored as given.
            Me.suppliedEmailField = value
            Me.RaisePropertyChanged("SuppliedEmail")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property SuppliedName() As String
        Get
            Return Me.suppliedNameField
        End Get
        Set
            Me.suppliedNameField = value
            Me.RaisePropertyChanged("SuppliedName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property SuppliedPhone() As String
        Get
            Return Me.suppliedPhoneField
        End Get
        Set
            ' Stored as free text with no normalization of digits or separators.
            Me.suppliedPhoneField = value
            Me.RaisePropertyChanged("SuppliedPhone")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Holds the timestamp as received; nothing in the class sets it.
            Return Me.systemModstampField
        End Get
        Set
            ' Assigning it does not flip SystemModstampSpecified, so it is not written back out
            ' unless the caller also sets that flag.
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' This flag and the value each raise a separate notification with their own name.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
    Public Property Tasks() As QueryResult
        Get
            ' Tasks, TeamMembers and TeamTemplateRecords are the last three QueryResult sets, at
            ' Orders 48 to 50.
            Return Me.tasksField
        End Get
        Set
            Me.tasksField = value
            Me.RaisePropertyChanged("Tasks")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
    Public Property TeamMembers() As QueryResult
        Get
            Return Me.teamMembersField
        End Get
        Set
            Me.teamMembersField = value
            Me.RaisePropertyChanged("TeamMembers")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
    Public Property TeamTemplateRecords() As QueryResult
        Get
            ' Returns the stored set of records; nothing here ties it to a CaseTeamTemplate
            ' object.
            Return Me.teamTemplateRecordsField
        End Get
        Set
            Me.teamTemplateRecordsField = value
            Me.RaisePropertyChanged("TeamTemplateRecords")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
    Public Property [Type]() As String
        Get
            ' The brackets only escape the VB keyword Type. The property's name, and so its XML
            ' element name, is Type.
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            ' The literal is "Type" without brackets, matching the property name as the framework
            ' sees it.
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            ' Returns Nothing until a value is assigned or read from XML.
            Return Me.userRecordAccessField
        End Get
        Set
            ' As the final setter of Case, it follows the same store-then-notify order as the
            ' rest.
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
End Class

''' <summary>
''' Carries the same attribute set as Case. Its Order numbering restarts at 0 because each class
''' defines its own element sequence.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class CaseTeamTemplate
    Inherits sObject
    
    ''' <summary>
    ''' Holds audit fields only. The template's links to its members live in the member records'
    ''' TeamTemplateId strings, not here.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Free text written as a nil element when Nothing, because of IsNullable.
    ''' </summary>
    Private descriptionField As String
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Here Name is a plain String property, unrelated to the Name type used by Case.Owner.
    ''' </summary>
    Private nameField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedById() As String
        Get
            ' CreatedById (Order 1) follows CreatedBy (Order 0), the same pairing as in Case.
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Assigning a date does not set CreatedDateSpecified; both are needed for output.
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Raises CreatedDateSpecified, separate from the value's own notification.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            ' The object and the LastModifiedById string in the next property are not
            ' synchronized.
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            ' Nothing after reading if the element was absent or nil.
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            ' A False flag keeps LastModifiedDate out of written XML.
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            ' Any string is stored unchanged, with no uniqueness or emptiness check.
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            ' Like every setter here, this one notifies even when the value is unchanged.
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
            ' The final member of CaseTeamTemplate. It is ignored by the serializer except as the
            ' Specified flag for SystemModstamp.
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class

''' <summary>
''' Same attributes and base class as the two classes above, with its own sequence from Order 0 to
''' 9.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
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
    ''' The member, role and template are each referenced only by an id string. This class has no
    ''' object-typed counterparts for them.
    ''' </summary>
    Private memberIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private teamRoleIdField As String
    
    ''' <summary>
    ''' A member is tied to its template only through this string, and nothing here checks that the
    ''' id matches an existing template.
    ''' </summary>
    Private teamTemplateIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            ' Returns the nullable as held, Nothing until assigned or read.
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Must be True for CreatedDate to appear in written XML.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property MemberId() As String
        Get
            ' MemberId is written at Order 6, between LastModifiedDate and SystemModstamp.
            Return Me.memberIdField
        End Get
        Set
            Me.memberIdField = value
            Me.RaisePropertyChanged("MemberId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' Setting the timestamp leaves SystemModstampSpecified untouched.
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' Flag changes raise their own notification name.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property TeamRoleId() As String
        Get
            Return Me.teamRoleIdField
        End Get
        Set
            ' Stored as given with no lookup against any role records.
            Me.teamRoleIdField = value
            Me.RaisePropertyChanged("TeamRoleId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property TeamTemplateId() As String
        Get
            ' The last element of the member's sequence (Order 9), written after TeamRoleId.
            Return Me.teamTemplateIdField
        End Get
        Set
            Me.teamTemplateIdField = value
            ' Final notification in this class, using the same literal-name convention as every
            ' other setter here.
            Me.RaisePropertyChanged("TeamTemplateId")
        End Set
    End Property
End Class
