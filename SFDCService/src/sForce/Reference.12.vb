' Defines three XML-serializable record types for the Salesforce enterprise SOAP namespace. Each
' derives from sObject and keeps one private backing field per XML element, exposed through a
' public property. XmlSerializer reads and writes those properties in the sequence given by their
' Order values. Every setter stores its value and then calls RaisePropertyChanged with the
' property's own name. Value-typed members are paired with an XmlIgnore'd Specified flag that the
' serializer consults, and no setter ever changes that flag. elite__History links back to an
' elite__c through Parent and ParentId, while elite__c exposes a Histories query result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' The XmlType namespace, together with the class name, forms the XML type name under which
    ''' instances of holiday_m__c are written and recognised. Serializable allows runtime
    ''' serialization of whole instances, and DebuggerStepThrough makes the debugger step over these
    ''' accessors rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class holiday_m__c
        Inherits sObject
        
        ''' <summary>
        ''' Every backing field here changes only through its property, so each change goes through
        ''' RaisePropertyChanged. Assigning a field directly inside the class would update the value
        ''' silently, with no notification.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' CreatedBy holds a nested User element while CreatedById holds an id string. The two are
        ''' independent fields, so setting one never fills in or checks the other.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' A Nullable date can be empty. Because its element is marked IsNullable, an empty value
        ''' with CreatedDateSpecified True is written as an xsi:nil element, not left out.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' This flag starts False, so a new record leaves CreatedDate out of outgoing XML until a
        ''' caller sets it True. When XML is read, the serializer sets it True if the element was
        ''' present.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        ''' <summary>
        ''' IsDeleted follows the same pattern as CreatedDate. The Nullable value and the
        ''' IsDeletedSpecified flag below must both be set before the element is serialized.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        ''' <summary>
        ''' LastModifiedDate pairs with lastModifiedDateFieldSpecified, just as createdDateField
        ''' pairs with its own flag.
        ''' </summary>
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        ''' <summary>
        ''' Owner is typed Name, not User as CreatedBy is. Code that moves values between Owner and
        ''' CreatedBy must therefore convert between the two types.
        ''' </summary>
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        ''' <summary>
        ''' SystemModstamp is a third timestamp with its own Specified flag. All three date members
        ''' in this class are serialized, or left out, independently of one another.
        ''' </summary>
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private userRecordAccessField As UserRecordAccess
        
        ''' <summary>
        ''' holiday__c is the only member whose XML DataType is date rather than the default
        ''' dateTime. Its flag below controls whether it is sent, in the same way as the other
        ''' flags.
        ''' </summary>
        Private holiday__cField As System.Nullable(Of Date)
        
        Private holiday__cFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                Return Me.attachedContentDocumentsField
            End Get
            Set
                Me.attachedContentDocumentsField = value
                ' The notification is raised after the store, so a handler that reads
                ' AttachedContentDocuments sees the new value. It fires on every assignment,
                ' including one that repeats the current value and each assignment the serializer
                ' makes while reading XML.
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
                ' The string passed to RaisePropertyChanged must match the property name exactly.
                ' Renaming a property without changing this literal leaves listeners watching the
                ' old name.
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
                ' Assigning Nothing here is stored as-is, with no check. With IsNullable set on
                ' the element, a null CreatedBy is written as an xsi:nil element.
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
                ' Setting a date here leaves CreatedDateSpecified unchanged. If that flag is still
                ' False, the date is silently left out of serialized XML, so callers that want it
                ' sent must set both.
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it by the
                ' naming pattern member name plus Specified and uses it to decide whether
                ' CreatedDate is written.
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
                ' Changing the flag raises its own notification under the name
                ' CreatedDateSpecified, separate from the one raised when CreatedDate itself
                ' changes.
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
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                Return Me.isDeletedField
            End Get
            Set
                ' A Nullable Boolean gives three states: True, False and empty. With
                ' IsDeletedSpecified True, the empty state is written as xsi:nil, while with the
                ' flag False no element appears at all.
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
                ' Both this flag and IsDeleted must be set when IsDeleted is meant to be sent. The
                ' serializer sets this flag itself when it reads an IsDeleted element.
                Me.isDeletedFieldSpecified = value
                Me.RaisePropertyChanged("IsDeletedSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                ' As with CreatedDate, this setter does not touch LastModifiedDateSpecified.
                ' Serialization depends only on that flag, not on whether a value is present.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property Name() As String
            Get
                ' Name has no Specified flag because String is a reference type. A Nothing value
                ' with IsNullable set is written as xsi:nil, not left out.
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property Owner() As Name
            Get
                Return Me.ownerField
            End Get
            Set
                ' Owner and OwnerId below are stored separately, so a caller can set one without
                ' the other. Nothing in this class keeps the two consistent.
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property OwnerId() As String
            Get
                Return Me.ownerIdField
            End Get
            Set
                ' OwnerId is a plain string and is not validated here, so any text, including an
                ' empty string, is stored and sent.
                Me.ownerIdField = value
                Me.RaisePropertyChanged("OwnerId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                Return Me.systemModstampField
            End Get
            Set
                ' SystemModstamp follows the same Specified rule as the other dates: assigning it
                ' alone does not cause it to be written.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property UserRecordAccess() As UserRecordAccess
            Get
                Return Me.userRecordAccessField
            End Get
            Set
                Me.userRecordAccessField = value
                ' UserRecordAccess has Order 19. Because XmlSerializer requires Order on all or
                ' none of a class's serialized members, any new element must receive its own Order
                ' value.
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=20)>  _
        Public Property holiday__c() As System.Nullable(Of Date)
            Get
                ' DataType date writes only the calendar date. A value holding some day at 15:30
                ' goes out as that day alone and comes back as midnight of the same day, so any
                ' time of day is lost in the round trip.
                Return Me.holiday__cField
            End Get
            Set
                ' holiday__c carries Order 20, after the nineteen standard elements numbered 0 to
                ' 19, so it is written last in the sequence.
                Me.holiday__cField = value
                Me.RaisePropertyChanged("holiday__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property holiday__cSpecified() As Boolean
            Get
                ' As with the other flags, this one defaults to False. A holiday__c date is
                ' therefore not sent unless a caller, or the serializer when reading, sets
                ' holiday__cSpecified True.
                Return Me.holiday__cFieldSpecified
            End Get
            Set
                Me.holiday__cFieldSpecified = value
                Me.RaisePropertyChanged("holiday__cSpecified")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class elite__History
        Inherits sObject
        
        ''' <summary>
        ''' Here CreatedBy is typed Name, whereas holiday_m__c and elite__c type their CreatedBy as
        ''' User. Code shared across these classes cannot treat the property as one type.
        ''' </summary>
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Field holds a plain string and is stored without checks. It sits at Order 3 in this
        ''' class's own sequence of nine elements, numbered 0 to 8.
        ''' </summary>
        Private fieldField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' NewValue and OldValue are typed Object. The runtime type of the assigned value decides
        ''' how the serializer writes it, so code reading these must test the actual type before
        ''' casting.
        ''' </summary>
        Private newValueField As Object
        
        Private oldValueField As Object
        
        ''' <summary>
        ''' Parent is typed as the elite__c class defined later in this file, and ParentId holds an
        ''' id string. The two are independent fields, with no link kept between them.
        ''' </summary>
        Private parentField As elite__c
        
        Private parentIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CreatedBy() As Name
            Get
                ' The getter returns the stored reference itself, so changes made to the returned
                ' Name object are not reported through RaisePropertyChanged on this record.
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
                ' Same Specified pattern as in holiday_m__c: CreatedDate is left out of outgoing
                ' XML while this flag is False, whatever value it holds.
                Return Me.createdDateFieldSpecified
            End Get
            Set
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
                ' IsDeleted here keeps the three-state Nullable Boolean form and relies on
                ' IsDeletedSpecified below to be sent.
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
                Return Me.newValueField
            End Get
            Set
                ' Any object may be assigned, including Nothing. A Nothing value is written as an
                ' xsi:nil element because the element is marked IsNullable.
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
                ' OldValue is stored separately from NewValue. No check is made that the two
                ' differ or share a type.
                Me.oldValueField = value
                Me.RaisePropertyChanged("OldValue")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Parent() As elite__c
            Get
                Return Me.parentField
            End Get
            Set
                ' Setting Parent stores the whole elite__c object, which is then serialized as a
                ' nested element. Its own property notifications stay inside that object and do
                ' not reach this record.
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
                ' ParentId is the last element, at Order 8. New elements in elite__History need
                ' Order values that keep the sequence unique.
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class elite__c
        Inherits sObject
        
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Cust_Name__r holds a QueryResult. Together with Del_Flag__c it sits at Order 6 and 7,
        ''' which moves every later element two places past its position in holiday_m__c.
        ''' </summary>
        Private cust_Name__rField As QueryResult
        
        ''' <summary>
        ''' Del_Flag__c is a three-state Nullable Boolean with its own Specified flag below. It is
        ''' distinct from IsDeleted, and neither setter affects the other.
        ''' </summary>
        Private del_Flag__cField As System.Nullable(Of Boolean)
        
        Private del_Flag__cFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        ''' <summary>
        ''' Histories holds a QueryResult. Each elite__History shown above points back here through
        ''' Parent and ParentId.
        ''' </summary>
        Private historiesField As QueryResult
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private userRecordAccessField As UserRecordAccess
        
        '''<remarks/>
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
                ' Assigning CreatedDate does not set CreatedDateSpecified, so callers that want
                ' the date sent must also set the flag True.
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
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Cust_Name__r() As QueryResult
            Get
                Return Me.cust_Name__rField
            End Get
            Set
                ' The property name includes the trailing __r, and the notification string must
                ' keep it exactly, or listeners bound to Cust_Name__r receive nothing.
                Me.cust_Name__rField = value
                Me.RaisePropertyChanged("Cust_Name__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Del_Flag__c() As System.Nullable(Of Boolean)
            Get
                Return Me.del_Flag__cField
            End Get
            Set
                ' Setting Del_Flag__c leaves Del_Flag__cSpecified as it was. With the flag False,
                ' the value is not written, so a caller cannot send a change to it by setting the
                ' value alone.
                Me.del_Flag__cField = value
                Me.RaisePropertyChanged("Del_Flag__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Del_Flag__cSpecified() As Boolean
            Get
                Return Me.del_Flag__cFieldSpecified
            End Get
            Set
                ' The serializer sets this flag True when it reads a Del_Flag__c element,
                ' including an xsi:nil one. A flag read as True can therefore sit beside an empty
                ' value.
                Me.del_Flag__cFieldSpecified = value
                Me.RaisePropertyChanged("Del_Flag__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property Histories() As QueryResult
            Get
                Return Me.historiesField
            End Get
            Set
                ' Histories, like the other QueryResult members, is stored by reference with no
                ' copying, and Nothing is accepted.
                Me.historiesField = value
                Me.RaisePropertyChanged("Histories")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property IsDeleted() As System.Nullable(Of Boolean)
            Get
                Return Me.isDeletedField
            End Get
            Set
                ' IsDeleted and Del_Flag__c are separate elements, at Order 10 and 7. Code that
                ' filters records must decide which one it consults.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                ' LastModifiedDate is serialized only when LastModifiedDateSpecified is True, as
                ' with every dated member in these classes.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                ' Name is a reference type with no Specified flag. It is written whenever the
                ' object is serialized, as xsi:nil when it is Nothing.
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
                ' Owner is typed Name while CreatedBy and LastModifiedBy are User, the same split
                ' as in holiday_m__c.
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
                ' SystemModstamp has Order 21 and, like the other dates, is sent only when
                ' SystemModstampSpecified is True.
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
                ' UserRecordAccess is the final element, at Order 22. A new member must take a
                ' fresh Order value, because XmlSerializer requires Order on every serialized
                ' member once any member uses it.
                Me.userRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
    End Class
End Namespace
