' Maps two record types of the urn:sobject.enterprise.soap.sforce.com namespace onto .NET objects
' that XmlSerializer can write as XML elements and read back. rentalTask__c holds a task's
' standard audit fields, its custom __c fields and the related objects that can be loaded with it.
' rentalTask__History holds a Field name, an OldValue and a NewValue, and links back to a
' rentalTask__c through Parent and ParentId. Every property wraps a private backing field, and its
' setter stores the value and then calls RaisePropertyChanged, inherited from sObject, with the
' property's own name. Nullable date and boolean values come with a separate Specified flag, and
' the caller must set that flag for the value to be written.
Option Strict On
Option Explicit On


''' <summary>
''' XmlSerializer matches this class through the XmlType namespace, so elements or xsi:type names in
''' another namespace are not read as rentalTask__c. Serializable allows formatters that work on
''' fields to copy the private backing fields. DebuggerStepThrough makes the debugger step over
''' these accessors instead of stopping in each one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class rentalTask__c
    Inherits sObject
    
    ''' <summary>
    ''' Like every QueryResult field here, it stays Nothing until a reader or caller assigns it.
    ''' Because its property is declared IsNullable, a Nothing value is written as an element marked
    ''' xsi:nil rather than being left out.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Here CreatedBy and LastModifiedBy are typed User, but rentalTask__History types its
    ''' CreatedBy as Name, so values cannot be copied directly between the two classes.
    ''' </summary>
    Private createdByField As User
    
    ''' <summary>
    ''' Identifier strings such as CreatedById are stored apart from the matching object field, so
    ''' setting one never updates the other and nothing checks that they agree.
    ''' </summary>
    Private createdByIdField As String
    
    ''' <summary>
    ''' Holds the value half of a pair with createdDateFieldSpecified. Nothing versus a date and
    ''' False versus True are separate states, and neither setter changes the other field.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' XmlSerializer finds this flag by naming convention. When it is False, the CreatedDate
    ''' element is left out on write, and a reader sets it to True when the element is present.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private historiesField As QueryResult
    
    ''' <summary>
    ''' A three-state Boolean: Nothing, True or False. Even False is written only when
    ''' isDeletedFieldSpecified is True.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    ''' <summary>
    ''' Follows the same value-plus-flag pairing as CreatedDate, as do LastReferencedDate,
    ''' LastViewedDate and SystemModstamp below.
    ''' </summary>
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Owner is typed Name, unlike CreatedBy and LastModifiedBy, which are typed User. OwnerId is
    ''' kept separately and is not derived from it.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' The custom fields from here on keep their __c spelling, including the lower-case first
    ''' letter. Their property names and notification strings use exactly the same spelling, so a
    ''' rename must change all three.
    ''' </summary>
    Private classification__cField As String
    
    Private customer__cField As String
    
    ''' <summary>
    ''' customer__r holds the related kokyaku__c object and customer__c its identifier string. The
    ''' class does nothing to keep the two consistent.
    ''' </summary>
    Private customer__rField As kokyaku__c
    
    Private detail__cField As String
    
    ''' <summary>
    ''' Its property is serialized with DataType date, so only the calendar part of this value takes
    ''' part in the XML.
    ''' </summary>
    Private limitDate__cField As System.Nullable(Of Date)
    
    Private limitDate__cFieldSpecified As Boolean
    
    Private mailTitle__cField As String
    
    Private questioner__cField As String
    
    Private remarks__cField As String
    
    Private requestDate__cField As System.Nullable(Of Date)
    
    Private requestDate__cFieldSpecified As Boolean
    
    Private responsible__cField As String
    
    ''' <summary>
    ''' Same pairing as customer__c and customer__r: responsible__r holds a support_workers__c
    ''' object, and responsible__c holds an independent identifier string.
    ''' </summary>
    Private responsible__rField As support_workers__c
    
    Private status__cField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' Every getter in both classes returns its backing field directly. There is no
            ' computation, default value or loading, so an unset member reads as Nothing.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            ' Each setter stores the value before calling RaisePropertyChanged, so code run from
            ' that call reads the new value. No equality check is made, so assigning the same
            ' value again still makes the call.
            Me.attachedContentDocumentsField = value
            ' The literal must match the property name exactly. After a rename, a stale string
            ' here would name a property that no longer exists.
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Attachments() As QueryResult
        Get
            ' Order values run from 0 to 34 in this class and set the element sequence on write
            ' and the sequence expected on read. Once one member uses Order, XmlSerializer
            ' requires it on every serialized member, so a new property needs its own Order value
            ' in the right place.
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Assigning a date here leaves CreatedDateSpecified unchanged. For the date to appear
            ' in the XML, CreatedDateSpecified must also be set to True.
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still links it to
            ' CreatedDate by the name CreatedDate plus Specified, so renaming either property
            ' breaks the pairing.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Setting this to True while CreatedDate is Nothing makes the element get written with
            ' xsi:nil, because CreatedDate is declared IsNullable.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
            Me.RaisePropertyChanged("Histories")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            ' To send an explicit False, IsDeletedSpecified must be True as well; otherwise the
            ' element is omitted, just as it is for Nothing.
            Return Me.isDeletedField
        End Get
        Set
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
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            ' As with CreatedDate, this value is written only when LastModifiedDateSpecified is
            ' True, so set both together.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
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
            Me.lastReferencedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastReferencedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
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
            Me.lastViewedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastViewedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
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
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property classification__c() As String
        Get
            Return Me.classification__cField
        End Get
        Set
            Me.classification__cField = value
            Me.RaisePropertyChanged("classification__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property customer__c() As String
        Get
            Return Me.customer__cField
        End Get
        Set
            Me.customer__cField = value
            Me.RaisePropertyChanged("customer__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property customer__r() As kokyaku__c
        Get
            Return Me.customer__rField
        End Get
        Set
            Me.customer__rField = value
            Me.RaisePropertyChanged("customer__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property detail__c() As String
        Get
            Return Me.detail__cField
        End Get
        Set
            Me.detail__cField = value
            Me.RaisePropertyChanged("detail__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=27)>  _
    Public Property limitDate__c() As System.Nullable(Of Date)
        Get
            ' DataType date makes XmlSerializer write only the year, month and day. Any time of
            ' day stored here is dropped on write, and a value read back has a zero time part.
            Return Me.limitDate__cField
        End Get
        Set
            Me.limitDate__cField = value
            Me.RaisePropertyChanged("limitDate__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property limitDate__cSpecified() As Boolean
        Get
            ' Must be True for limitDate__c to be written. A reader sets it when the limitDate__c
            ' element is present.
            Return Me.limitDate__cFieldSpecified
        End Get
        Set
            Me.limitDate__cFieldSpecified = value
            Me.RaisePropertyChanged("limitDate__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property mailTitle__c() As String
        Get
            Return Me.mailTitle__cField
        End Get
        Set
            Me.mailTitle__cField = value
            Me.RaisePropertyChanged("mailTitle__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property questioner__c() As String
        Get
            Return Me.questioner__cField
        End Get
        Set
            Me.questioner__cField = value
            Me.RaisePropertyChanged("questioner__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property remarks__c() As String
        Get
            Return Me.remarks__cField
        End Get
        Set
            Me.remarks__cField = value
            Me.RaisePropertyChanged("remarks__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=31)>  _
    Public Property requestDate__c() As System.Nullable(Of Date)
        Get
            Return Me.requestDate__cField
        End Get
        Set
            ' requestDate__c also uses DataType date, so it drops the time of day the same way
            ' limitDate__c does and needs requestDate__cSpecified set to be sent.
            Me.requestDate__cField = value
            Me.RaisePropertyChanged("requestDate__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property requestDate__cSpecified() As Boolean
        Get
            Return Me.requestDate__cFieldSpecified
        End Get
        Set
            Me.requestDate__cFieldSpecified = value
            Me.RaisePropertyChanged("requestDate__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property responsible__c() As String
        Get
            Return Me.responsible__cField
        End Get
        Set
            Me.responsible__cField = value
            Me.RaisePropertyChanged("responsible__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property responsible__r() As support_workers__c
        Get
            Return Me.responsible__rField
        End Get
        Set
            Me.responsible__rField = value
            Me.RaisePropertyChanged("responsible__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property status__c() As String
        Get
            ' A plain string. The setter does no check, so any text, including Nothing, is stored
            ' and passed on unchanged.
            Return Me.status__cField
        End Get
        Set
            Me.status__cField = value
            Me.RaisePropertyChanged("status__c")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class rentalTask__History
    Inherits sObject
    
    ''' <summary>
    ''' rentalTask__History uses the same backing-field, notification and Specified patterns as
    ''' rentalTask__c, with its own Order sequence running from 0 to 8. Here CreatedBy is typed
    ''' Name, not User.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Field is a plain string. Nothing in this class ties its text to a property of rentalTask__c
    ''' or checks it against one.
    ''' </summary>
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed Object so any value can be held. In the XML, the runtime type is carried by an
    ''' xsi:type attribute, and because Option Strict is On, callers must check the type and convert
    ''' explicitly with CType or DirectCast before using it.
    ''' </summary>
    Private newValueField As Object
    
    Private oldValueField As Object
    
    ''' <summary>
    ''' Parent holds a full rentalTask__c and ParentId holds an identifier string. They are set
    ''' independently and never reconciled here.
    ''' </summary>
    Private parentField As rentalTask__c
    
    Private parentIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As Name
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
            ' This flag belongs to this history instance only and is separate from the flag of the
            ' same name on rentalTask__c.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
            Me.RaisePropertyChanged("Field")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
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
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property NewValue() As Object
        Get
            ' Returns whatever object the reader produced or a caller stored. It is Nothing when
            ' the element was absent or marked nil.
            Return Me.newValueField
        End Get
        Set
            Me.newValueField = value
            Me.RaisePropertyChanged("NewValue")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
            Me.RaisePropertyChanged("OldValue")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As rentalTask__c
        Get
            Return Me.parentField
        End Get
        Set
            ' rentalTask__c is a class, so this stores a reference. Later changes made through
            ' either reference are seen through both.
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            ' Changing ParentId does not clear or replace Parent, so the two can point at
            ' different records.
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
End Class
