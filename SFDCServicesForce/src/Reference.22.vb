' Two XML-serializable record classes, both deriving from sObject, map records of the sobject
' enterprise SOAP namespace onto .NET properties so that XmlSerializer can read them from
' responses and write them into requests. Each property stores into a private backing field and,
' when set, passes its own name to the inherited RaisePropertyChanged, so every assignment goes
' through that notification, including those the serializer makes while reading. The Order values
' fix the element sequence on the wire. Each nullable value-type property is paired with an
' XmlIgnore'd Specified flag that decides whether its element is written at all. basePerDay__c
' points to a WorkPlanbaseMaster__c and to a workplan__c, each through an id string and an object
' property.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' XmlType gives the serializer this type's namespace for writing and recognizing it, which must
''' stay the sobject enterprise namespace. Serializable and DesignerCategory("code") only affect
''' binary serialization and designer handling. DebuggerStepThrough makes the debugger step over
''' these accessors instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class basePerDay__c
    Inherits sObject
    
    ''' <summary>
    ''' The QueryResult-typed fields hold nested result sets as the serializer built them; nothing
    ''' in this class fills or pages them.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Date values are kept as Nullable so that a missing value and an explicit nil can be told
    ''' apart from a default Date.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts as False, so CreatedDate is left out of any serialized request until this flag is set
    ''' to True, whatever CreatedDate holds.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    Private workbaseID__cField As String
    
    ''' <summary>
    ''' Typed as the WorkPlanbaseMaster__c class declared further down, so a deserialized
    ''' basePerDay__c can carry the full related master record and not just its id.
    ''' </summary>
    Private workbaseID__rField As WorkPlanbaseMaster__c
    
    Private workcnt__cField As System.Nullable(Of Double)
    
    Private workcnt__cFieldSpecified As Boolean
    
    Private workday__cField As System.Nullable(Of Date)
    
    Private workday__cFieldSpecified As Boolean
    
    Private workplanID__cField As String
    
    Private workplanID__rField As workplan__c
    
    ''' <summary>
    ''' Order 0 makes this the first element this class writes; because these members use Order, any
    ''' new serialized member also needs an Order value, or XmlSerializer rejects the type.
    ''' IsNullable:=True means a Nothing value is written as an element marked xsi:nil rather than
    ''' being omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            ' The name passed here is a literal string matching the property, so renaming the
            ' property means changing this string too, or listeners will get the old name.
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    ''' <summary>
    ''' CreatedBy carries the related User object, while CreatedById at Order 4 carries only its id
    ''' string; a response may fill either one, or both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag off the wire. By XmlSerializer's Specified naming rule, it is read
    ''' on write to decide whether CreatedDate is emitted, and it is set to True on read when the
    ''' element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    ''' <summary>
    ''' IsDeleted is a Nullable Boolean: with IsDeletedSpecified True and the value Nothing, an
    ''' xsi:nil element is written; with the flag False, no element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
    ''' <summary>
    ''' Same Specified rule as CreatedDateSpecified, applied to IsDeleted; setting IsDeleted alone
    ''' does not raise this flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    ''' <summary>
    ''' LastModifiedDate is only emitted when LastModifiedDateSpecified is True, as with the other
    ''' nullable dates here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Name sits at Order 11 in this class; the serializer expects elements in that position when
    ''' reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp follows the same Nullable-plus-Specified pattern as CreatedDate and
    ''' LastModifiedDate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    ''' <summary>
    ''' Left False by default, so SystemModstamp is not written on outgoing objects unless a caller
    ''' sets this flag explicitly.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    ''' <summary>
    ''' Following the API's __c/__r naming, workbaseID__c holds the related record's id as a string
    ''' and workbaseID__r at Order 19 holds the related WorkPlanbaseMaster__c object; the two are
    ''' stored independently and never synchronized here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property workbaseID__c() As String
        Get
            Return Me.workbaseID__cField
        End Get
        Set
            Me.workbaseID__cField = value
            Me.RaisePropertyChanged("workbaseID__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this object does not update workbaseID__c, so code that writes a request must set
    ''' the id string itself if the id is what is to be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property workbaseID__r() As WorkPlanbaseMaster__c
        Get
            Return Me.workbaseID__rField
        End Get
        Set
            Me.workbaseID__rField = value
            Me.RaisePropertyChanged("workbaseID__r")
        End Set
    End Property
    
    ''' <summary>
    ''' workcnt__c needs its Specified flag to reach the wire. Example: after setting it to 5 with
    ''' workcnt__cSpecified False, no element is written; with the flag True, the element carries 5;
    ''' with the flag True and the value Nothing, it is written as xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property workcnt__c() As System.Nullable(Of Double)
        Get
            Return Me.workcnt__cField
        End Get
        Set
            Me.workcnt__cField = value
            Me.RaisePropertyChanged("workcnt__c")
        End Set
    End Property
    
    ''' <summary>
    ''' The Specified flag for workcnt__c; the setter for workcnt__c does not touch it, so callers
    ''' must set both.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property workcnt__cSpecified() As Boolean
        Get
            Return Me.workcnt__cFieldSpecified
        End Get
        Set
            Me.workcnt__cFieldSpecified = value
            Me.RaisePropertyChanged("workcnt__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" makes the serializer write only the calendar date in xsd:date form, so any
    ''' time-of-day in the stored value is dropped on write, and values read back have no time part.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=21)>  _
    Public Property workday__c() As System.Nullable(Of Date)
        Get
            Return Me.workday__cField
        End Get
        Set
            Me.workday__cField = value
            Me.RaisePropertyChanged("workday__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Controls whether workday__c is emitted; because of the date-only DataType, comparing this
    ''' value with a full timestamp from another field can mismatch on time.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property workday__cSpecified() As Boolean
        Get
            Return Me.workday__cFieldSpecified
        End Get
        Set
            Me.workday__cFieldSpecified = value
            Me.RaisePropertyChanged("workday__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' workplanID__c holds the id string of the related workplan__c; its object counterpart follows
    ''' at Order 23.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property workplanID__c() As String
        Get
            Return Me.workplanID__cField
        End Get
        Set
            Me.workplanID__cField = value
            Me.RaisePropertyChanged("workplanID__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 23 is the last element of basePerDay__c; a new element added after it would take 24.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property workplanID__r() As workplan__c
        Get
            Return Me.workplanID__rField
        End Get
        Set
            Me.workplanID__rField = value
            Me.RaisePropertyChanged("workplanID__r")
        End Set
    End Property
End Class

''' <summary>
''' Same attribute set as basePerDay__c, placing this type in the same sobject namespace so that it
''' can appear both as a top-level record and as the workbaseID__r element of basePerDay__c.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class WorkPlanbaseMaster__c
    Inherits sObject
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backing field for LineCnt__c, a Nullable Double with its own Specified flag on the next
    ''' field.
    ''' </summary>
    Private lineCnt__cField As System.Nullable(Of Double)
    
    Private lineCnt__cFieldSpecified As Boolean
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Holds the owner as the Name type, while ownerIdField keeps the id string; the two are set
    ''' separately.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' defaultworkcnt__c follows the same Nullable-plus-Specified pattern as workcnt__c in
    ''' basePerDay__c.
    ''' </summary>
    Private defaultworkcnt__cField As System.Nullable(Of Double)
    
    Private defaultworkcnt__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' A QueryResult-typed relationship element, unlike workbaseID__r in basePerDay__c, which holds
    ''' a single object.
    ''' </summary>
    Private workbaseRK2__rField As QueryResult
    
    ''' <summary>
    ''' The Order numbers in this class are its own: LineCnt__c takes 11 here, so Name is 12 and not
    ''' 11 as in basePerDay__c, and values must not be copied across the two classes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore'd flag that gates CreatedDate on write and is set True by the serializer when the
    ''' element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Gates LastModifiedDate on write; it stays False unless set by the serializer on read or by
    ''' the caller.
    ''' </summary>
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
    
    ''' <summary>
    ''' LineCnt__c is a Double, so a whole count round-trips as a floating value, and callers
    ''' converting to an integer must handle fractions and Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property LineCnt__c() As System.Nullable(Of Double)
        Get
            Return Me.lineCnt__cField
        End Get
        Set
            Me.lineCnt__cField = value
            Me.RaisePropertyChanged("LineCnt__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Unless this is True, LineCnt__c is not written even when it holds a value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LineCnt__cSpecified() As Boolean
        Get
            Return Me.lineCnt__cFieldSpecified
        End Get
        Set
            Me.lineCnt__cFieldSpecified = value
            Me.RaisePropertyChanged("LineCnt__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    ''' <summary>
    ''' Owner at Order 15 and OwnerId at Order 16 together take the slots after NotesAndAttachments,
    ''' shifting the later elements of this class one position further than in basePerDay__c.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    ''' <summary>
    ''' OwnerId is the plain id string for Owner; setting one does not update the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp is at Order 19 here, three places later than in basePerDay__c because of
    ''' LineCnt__c, Owner and OwnerId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    ''' <summary>
    ''' defaultworkcnt__c is emitted only with defaultworkcnt__cSpecified True; with the flag True
    ''' and the value Nothing, an xsi:nil element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property defaultworkcnt__c() As System.Nullable(Of Double)
        Get
            Return Me.defaultworkcnt__cField
        End Get
        Set
            Me.defaultworkcnt__cField = value
            Me.RaisePropertyChanged("defaultworkcnt__c")
        End Set
    End Property
    
    ''' <summary>
    ''' The Specified flag for defaultworkcnt__c; assigning defaultworkcnt__c alone leaves this
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property defaultworkcnt__cSpecified() As Boolean
        Get
            Return Me.defaultworkcnt__cFieldSpecified
        End Get
        Set
            Me.defaultworkcnt__cFieldSpecified = value
            Me.RaisePropertyChanged("defaultworkcnt__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 22 is the last element of WorkPlanbaseMaster__c. A Nothing value is written as xsi:nil
    ''' because IsNullable is True, and the QueryResult is only filled when the serializer reads one
    ''' from a response or a caller sets it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property workbaseRK2__r() As QueryResult
        Get
            Return Me.workbaseRK2__rField
        End Get
        Set
            Me.workbaseRK2__rField = value
            Me.RaisePropertyChanged("workbaseRK2__r")
        End Set
    End Property
End Class
