' Defines three record classes that derive from sObject and serialize with XmlSerializer into the
' urn:sobject.enterprise.soap.sforce.com namespace, one XML element per public property. Each
' property keeps its value in a private backing field, and every setter then passes the property's
' own name as a string to the inherited RaisePropertyChanged. Value-typed members use Nullable
' fields paired with a Boolean XSpecified property. XmlSerializer reads that flag to decide
' whether the element is written at all, and sets it when the element is read. The Order numbers
' on the XmlElement attributes fix the element sequence within each class.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' The Serializable attribute lets runtime serialization copy the private fields.
    ''' DebuggerStepThrough makes the debugger step over these plain accessors. XmlType gives the
    ''' type its XML identity: the class name in the enterprise sobject namespace. Because every
    ''' serialized property here sets Order, XmlSerializer requires any serialized property added
    ''' later to set Order as well. Otherwise building the serializer for this type fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class policy_year__c
        Inherits sObject
        
        ''' <summary>
        ''' Reference-typed fields such as this one have no Specified companion. Their property is
        ''' marked IsNullable, so a value of Nothing is written as an element flagged xsi:nil rather
        ''' than being left out.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' The field is Nullable so that an element arriving as xsi:nil can be held as Nothing.
        ''' Whether the element was present at all is tracked separately, in
        ''' createdDateFieldSpecified.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' This flag defaults to False, so a newly constructed record omits CreatedDate from its
        ''' output, even when createdDateField holds a date, until the flag is set True.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private customer_policy__rField As QueryResult
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        ''' <summary>
        ''' Nullable(Of Boolean) keeps three states apart: True, False and nil. A Nothing value with
        ''' the flag below set True goes out as nil, not as false.
        ''' </summary>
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
        
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        ''' <summary>
        ''' The owner reference is typed Name here, while createdByField and lastModifiedByField are
        ''' typed User. The Owner element's content therefore follows the Name type's XML shape.
        ''' </summary>
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private userRecordAccessField As UserRecordAccess
        
        Private devicePrice_policy__rField As QueryResult
        
        ''' <summary>
        ''' The amount is stored as Double, so fractional values round-trip. XmlSerializer writes it
        ''' in culture-independent XML number form; for example, 1500.5 is written as 1500.5
        ''' whatever the thread culture is.
        ''' </summary>
        Private monthly__cField As System.Nullable(Of Double)
        
        Private monthly__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' This value is also a Double, not an Integer. A whole value such as 2 is held as 2.0 in
        ''' code but serializes as 2.
        ''' </summary>
        Private year__cField As System.Nullable(Of Double)
        
        Private year__cFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                ' Getters hand back the stored reference directly, with no copy and no lazy load.
                ' A caller who mutates the returned QueryResult changes this record without
                ' raising any notification.
                Return Me.attachedContentDocumentsField
            End Get
            Set
                ' The field is assigned before the notification call, so a handler that reads the
                ' property back sees the new value.
                Me.attachedContentDocumentsField = value
                ' No equality check comes first, so assigning the same value again still raises
                ' the notification. XmlSerializer also fills properties through these setters, so
                ' reading a record raises one notification per element read.
                Me.RaisePropertyChanged("AttachedContentDocuments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Attachments() As QueryResult
            Get
                ' Each getter returns only what was last assigned or deserialized. An element
                ' missing from a response leaves the field at Nothing, the same as an element
                ' received as nil.
                Return Me.attachmentsField
            End Get
            Set
                Me.attachmentsField = value
                ' The name string is a literal the compiler does not check against the property.
                ' Renaming the property without editing this string would send listeners a name
                ' that no longer exists.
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
                ' This returns Nothing both when the element was absent and when it arrived as
                ' nil. Only CreatedDateSpecified shows whether the element was present.
                Return Me.createdDateField
            End Get
            Set
                ' Setting a date here does not set CreatedDateSpecified, so both must be assigned
                ' before the element is sent. With a date set and the flag left False, no
                ' CreatedDate element is written. With the flag True and the value Nothing, an
                ' empty CreatedDate element marked xsi:nil is written.
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer still pairs it
                ' with CreatedDate by the XSpecified naming convention, so renaming either
                ' property breaks the pairing without any compile error.
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' When a CreatedDate element is read, the deserializer sets this to True. After a
                ' round trip the flag therefore reflects whether the element was in the received
                ' XML.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Customer_policy__r() As QueryResult
            Get
                ' Like the other QueryResult properties, this one is serialized as a nested
                ' element under its own name at its Order position, and no Specified flag controls
                ' it.
                Return Me.customer_policy__rField
            End Get
            Set
                Me.customer_policy__rField = value
                Me.RaisePropertyChanged("Customer_policy__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                ' A value read back as False means the element carried false. It does not mean the
                ' element was missing; check IsDeletedSpecified for that.
                Return Me.isDeletedField
            End Get
            Set
                ' Worked cases: IsDeleted set to False with IsDeletedSpecified True writes false.
                ' IsDeleted set to Nothing with the flag True writes a nil element. With the flag
                ' False nothing is written, whatever IsDeleted holds.
                Me.isDeletedField = value
                Me.RaisePropertyChanged("IsDeleted")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsDeletedSpecified() As Boolean
            Get
                ' Reading this after deserialization tells whether an IsDeleted element was
                ' present in the input.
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
                ' The User object in LastModifiedBy and the string in LastModifiedById are stored
                ' in separate fields. Nothing in this class keeps them in step; setting one leaves
                ' the other unchanged.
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
                ' Assigning an id here does not clear or replace LastModifiedBy, so both can be
                ' serialized together even if they disagree.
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
                ' Setting this to False leaves LastModifiedDate out of outgoing XML while its
                ' value stays in memory.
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
                ' The date is serialized in XML dateTime form, with time-zone handling decided by
                ' XmlSerializer from the value's Kind.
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
                ' This raises its own notification under the Specified name. Setting a value and
                ' then its flag produces two separate notifications, one for each name.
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
                ' LastViewedDate follows the same pairing as the other nullable dates: the value
                ' and LastViewedDateSpecified must both be set before the element is sent.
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
                ' The flag is never set automatically when LastViewedDate is assigned in code,
                ' only when an element is deserialized.
                Me.RaisePropertyChanged("LastViewedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property Name() As String
            Get
                ' String has no Specified companion, so an unset Name still appears in output as a
                ' nil element because IsNullable is true.
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                ' The literal "Name" matches both this property and the Name type used by Owner.
                ' Listeners receive only the string, with nothing to say which one it came from.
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
                ' Returns whatever Name-typed object was assigned or deserialized. The element is
                ' named Owner no matter what the object holds.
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
                ' OwnerId is stored apart from Owner and is not derived from it.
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
                ' As with every QueryResult property here, only the reference changes. The
                ' notification says nothing about changes made inside the object afterwards.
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
                ' SystemModstamp is handled like the other dates: it is Nothing until assigned or
                ' read, and it is gated on output by SystemModstampSpecified.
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
                ' If this stays False, SystemModstamp is never written, even when it holds a
                ' value.
                Me.systemModstampFieldSpecified = value
                Me.RaisePropertyChanged("SystemModstampSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property UserRecordAccess() As UserRecordAccess
            Get
                ' The property has the same name as its type, UserRecordAccess. The element name
                ' on the wire is that shared name.
                Return Me.userRecordAccessField
            End Get
            Set
                Me.userRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property devicePrice_policy__r() As QueryResult
            Get
                ' XmlElement takes the element name from the property name when none is given. The
                ' lowercase start of this name is therefore exactly the element name sent and
                ' expected.
                Return Me.devicePrice_policy__rField
            End Get
            Set
                Me.devicePrice_policy__rField = value
                Me.RaisePropertyChanged("devicePrice_policy__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property monthly__c() As System.Nullable(Of Double)
            Get
                Return Me.monthly__cField
            End Get
            Set
                ' Worked case: monthly__c set to 1500.5 with monthly__cSpecified True writes
                ' 1500.5. With the flag left False the element is dropped, while the value stays
                ' readable in code.
                Me.monthly__cField = value
                Me.RaisePropertyChanged("monthly__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property monthly__cSpecified() As Boolean
            Get
                Return Me.monthly__cFieldSpecified
            End Get
            Set
                ' The flag is independent of the value; clearing monthly__c to Nothing does not
                ' reset it.
                Me.monthly__cFieldSpecified = value
                Me.RaisePropertyChanged("monthly__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property year__c() As System.Nullable(Of Double)
            Get
                Return Me.year__cField
            End Get
            Set
                ' year__c uses Order 25, the highest in this class, so a new serialized property
                ' would need a different Order value.
                Me.year__cField = value
                Me.RaisePropertyChanged("year__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property year__cSpecified() As Boolean
            Get
                Return Me.year__cFieldSpecified
            End Get
            Set
                ' The deserializer sets this to True when a year__c element is read, including one
                ' marked nil.
                Me.year__cFieldSpecified = value
                Me.RaisePropertyChanged("year__cSpecified")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class billing_cd__c
        Inherits sObject
        
        ''' <summary>
        ''' This class repeats the backing-field and notification layout of policy_year__c, with
        ''' Histories and several string and relationship fields added. The two classes share
        ''' nothing beyond sObject, so a change to the pattern must be made in each one.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' This date and its Specified flag below behave as in the previous class: the element goes
        ''' out only when the flag is True.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        ''' <summary>
        ''' Histories sits at Order 7, between FeedSubscriptionsForEntity and IsDeleted, which moves
        ''' every later property's Order number one place off compared with policy_year__c.
        ''' </summary>
        Private historiesField As QueryResult
        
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
        
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private userRecordAccessField As UserRecordAccess
        
        Private wORK_kris__rField As QueryResult
        
        ''' <summary>
        ''' The field name ends in 1, and its property maps back to an element called billing_cd__c.
        ''' That is also the name of this class.
        ''' </summary>
        Private billing_cd__c1Field As String
        
        Private billing_timing__cField As String
        
        Private customer_id__cField As String
        
        ''' <summary>
        ''' kokyaku__cField holds a string, while kokyaku__rField holds a kokyaku__c object. They
        ''' serialize as separate elements, and nothing here keeps them consistent.
        ''' </summary>
        Private kokyaku__cField As String
        
        Private kokyaku__rField As kokyaku__c
        
        Private label__cField As String
        
        Private seikyumeisais2__rField As QueryResult
        
        Private tm_kris_acs__rField As QueryResult
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                ' The getter returns the stored reference unchanged, as every getter in these
                ' classes does.
                Return Me.attachedContentDocumentsField
            End Get
            Set
                Me.attachedContentDocumentsField = value
                ' The notification follows the assignment so that a handler reading
                ' AttachedContentDocuments sees the new reference.
                Me.RaisePropertyChanged("AttachedContentDocuments")
            End Set
        End Property
        
        '''<remarks/>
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
                Me.createdDateFieldSpecified = value
                ' Raised under the Specified name, separately from the CreatedDate notification.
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
                ' Histories returns Nothing until it is assigned or filled from XML; there is no
                ' default empty instance.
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
                Return Me.isDeletedField
            End Get
            Set
                Me.isDeletedField = value
                ' IsDeleted holds three states here as well: True, False, or Nothing when nil or
                ' absent.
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
                ' Clearing this flag drops LastModifiedDate from outgoing XML without touching the
                ' stored date.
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
                ' An unset Name serializes as a nil element, because String has no Specified
                ' companion and IsNullable is true.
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SystemModstampSpecified() As Boolean
            Get
                Return Me.systemModstampFieldSpecified
            End Get
            Set
                Me.systemModstampFieldSpecified = value
                ' SystemModstampSpecified is the only thing that decides whether SystemModstamp is
                ' written.
                Me.RaisePropertyChanged("SystemModstampSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property WORK_kris__r() As QueryResult
            Get
                ' The element name is taken from the property name, so the uppercase WORK prefix
                ' is part of the XML name.
                Return Me.wORK_kris__rField
            End Get
            Set
                Me.wORK_kris__rField = value
                Me.RaisePropertyChanged("WORK_kris__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("billing_cd__c", IsNullable:=true, Order:=22)>  _
        Public Property billing_cd__c1() As String
            Get
                ' The XmlElement attribute on this property names the element billing_cd__c,
                ' overriding the property name. XML reads and writes use billing_cd__c, while code
                ' and the notification string use billing_cd__c1.
                Return Me.billing_cd__c1Field
            End Get
            Set
                Me.billing_cd__c1Field = value
                ' The literal follows the property name, not the element name, so listeners see
                ' billing_cd__c1. If the property is renamed, this string must be edited by hand.
                Me.RaisePropertyChanged("billing_cd__c1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property billing_timing__c() As String
            Get
                Return Me.billing_timing__cField
            End Get
            Set
                Me.billing_timing__cField = value
                ' Stored as a plain string; no value check or format conversion happens on set.
                Me.RaisePropertyChanged("billing_timing__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property customer_id__c() As String
            Get
                Return Me.customer_id__cField
            End Get
            Set
                Me.customer_id__cField = value
                ' customer_id__c is a string of its own, with no link in this class to kokyaku__c
                ' or kokyaku__r.
                Me.RaisePropertyChanged("customer_id__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property kokyaku__c() As String
            Get
                Return Me.kokyaku__cField
            End Get
            Set
                Me.kokyaku__cField = value
                ' Setting this string does not update kokyaku__r, so a record can carry an id and
                ' an object that differ.
                Me.RaisePropertyChanged("kokyaku__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property kokyaku__r() As kokyaku__c
            Get
                Return Me.kokyaku__rField
            End Get
            Set
                ' Assigning the related object here leaves kokyaku__c unchanged, and both are
                ' written at their own Order positions.
                Me.kokyaku__rField = value
                Me.RaisePropertyChanged("kokyaku__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property label__c() As String
            Get
                Return Me.label__cField
            End Get
            Set
                Me.label__cField = value
                ' An unset label__c is written as a nil element rather than left out.
                Me.RaisePropertyChanged("label__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property seikyumeisais2__r() As QueryResult
            Get
                Return Me.seikyumeisais2__rField
            End Get
            Set
                Me.seikyumeisais2__rField = value
                ' Like the other QueryResult properties, it is only replaced wholesale. Changes
                ' made inside it raise nothing.
                Me.RaisePropertyChanged("seikyumeisais2__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property tm_kris_acs__r() As QueryResult
            Get
                Return Me.tm_kris_acs__rField
            End Get
            Set
                ' tm_kris_acs__r carries Order 29, the highest in this class; a new serialized
                ' property needs a different Order value.
                Me.tm_kris_acs__rField = value
                Me.RaisePropertyChanged("tm_kris_acs__r")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class tanka__History
        Inherits sObject
        
        ''' <summary>
        ''' This class follows the same field and property pattern with a smaller set of members.
        ''' Its CreatedBy is typed Name rather than User, and its OldValue and NewValue are typed
        ''' Object.
        ''' </summary>
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Field, OldValue and NewValue are stored as received; nothing in this class relates them
        ''' to each other or to Parent.
        ''' </summary>
        Private fieldField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Because the field is typed Object, XmlSerializer cannot take the element's type from the
        ''' declaration. It writes and reads an xsi:type attribute, and writing a value of a type
        ''' the serializer was not told about fails.
        ''' </summary>
        Private newValueField As Object
        
        Private oldValueField As Object
        
        ''' <summary>
        ''' parentField holds a tanka__c object and parentIdField holds a string. They are stored
        ''' and serialized separately, with no code keeping them in step.
        ''' </summary>
        Private parentField As tanka__c
        
        Private parentIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CreatedBy() As Name
            Get
                ' Returns a Name-typed object, unlike the User-typed CreatedBy in the two classes
                ' above, so the same element name can carry a different shape here.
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
                ' The same flag rule applies: this date is written only when CreatedDateSpecified
                ' is True.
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
                ' The deserializer sets this to True when a CreatedDate element is read in this
                ' class as well.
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
                ' Stored as a plain string with no check against the record's actual members.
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
                ' IsDeleted uses Order 4 here, because this class has fewer elements before it.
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
                ' The runtime type of the returned object is whatever the xsi:type in the XML
                ' named, so callers must check the type before casting.
                Return Me.newValueField
            End Get
            Set
                ' Any object can be assigned, but only types the serializer knows can be written
                ' back out.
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
                ' OldValue follows the same Object-typed rules as NewValue; the two may hold
                ' different runtime types.
                Me.oldValueField = value
                Me.RaisePropertyChanged("OldValue")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Parent() As tanka__c
            Get
                Return Me.parentField
            End Get
            Set
                ' Assigning Parent does not change ParentId.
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
                Me.parentIdField = value
                ' ParentId uses Order 8, the last in this class; a new serialized property needs a
                ' different Order value.
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
    End Class
    
End Namespace
