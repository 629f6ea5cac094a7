' Defines three record classes in the sForce namespace, each deriving from sObject, whose public
' properties XmlSerializer maps to ordered elements in the urn:sobject.enterprise.soap.sforce.com
' namespace. Every property wraps a private backing field. Its getter returns the field, and its
' setter stores the value and then passes the property's own name to RaisePropertyChanged, which
' is inherited from sObject. Each nullable date, Boolean and Double pairs with a ...Specified flag
' that decides whether its element is written at all, so callers set both. Id strings and their
' related objects sit in separate fields that no setter keeps in step.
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
    ''' The attributes steer serialization and tooling. Serializable lets field-based formatters
    ''' persist the private backing fields, and DebuggerStepThrough makes the debugger step over
    ''' these accessors. DesignerCategory code opens the file in the code editor, and XmlType puts
    ''' the type in the enterprise namespace. The class holds a Field string, OldValue and NewValue
    ''' objects, creator and date values, and a link to a seikyumeisai__c through Parent and
    ''' ParentId, serialized at Order 0 through 8.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class seikyumeisai__History
        Inherits sObject
        
        ''' <summary>
        ''' Typed as Name here, while seikyumeisai_WORK__c types its CreatedBy as User, so code that
        ''' reads CreatedBy from both classes has to handle each declared type.
        ''' </summary>
        Private createdByField As Name
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Nothing until it is assigned or read from XML; whether the element is written depends on
        ''' createdDateFieldSpecified, not on whether this field holds a value.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Defaults to False, so a new instance leaves CreatedDate out of serialized output even
        ''' after a date is stored, until CreatedDateSpecified is set to True.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private fieldField As String
        
        ''' <summary>
        ''' Three-state value: Nothing, True or False. With isDeletedFieldSpecified True, Nothing is
        ''' written as a nil element rather than as false.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Declared as Object, so XmlSerializer writes the runtime type in an xsi:type attribute. A
        ''' value of a class the serializer was not told about makes serialization throw
        ''' InvalidOperationException.
        ''' </summary>
        Private newValueField As Object
        
        ''' <summary>
        ''' Follows the same Object rules as newValueField and is stored independently of it;
        ''' nothing here compares the two values.
        ''' </summary>
        Private oldValueField As Object
        
        ''' <summary>
        ''' Kept apart from parentIdField. Assigning Parent leaves ParentId as it was, and the
        ''' reverse, so an instance can carry an object and an id that disagree.
        ''' </summary>
        Private parentField As seikyumeisai__c
        
        Private parentIdField As String
        
        ''' <summary>
        ''' Order 0 through 8 fixes the element sequence. XmlSerializer rejects a class where some
        ''' serialized members use Order and others do not, so any added element property needs its
        ''' own Order value. IsNullable:=true writes Nothing as an element marked xsi:nil="true"
        ''' instead of leaving it out. The element name is the property name because no ElementName
        ''' is given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CreatedBy() As Name
            Get
                Return Me.createdByField
            End Get
            Set
                ' No validation or equality check: assigning the current value again still stores
                ' it and still calls RaisePropertyChanged.
                Me.createdByField = value
                ' Called only after the store, so whatever RaisePropertyChanged does already sees
                ' the new value. The string literal is the property's name and has to be edited by
                ' hand if the property is renamed.
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Setting this value does not touch CreatedDateSpecified. The two setters are independent,
        ''' and each passes its own name to RaisePropertyChanged.
        ''' </summary>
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
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with CreatedDate
        ''' by the Specified suffix: it skips the element while the flag is False and sets the flag
        ''' to True when it reads the element. Example: a date with the flag False writes no
        ''' element, while Nothing with the flag True writes a nil element.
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
        
        ''' <summary>
        ''' Field is a free string with IsNullable, so Nothing is sent as nil; nothing here checks
        ''' it against the properties of seikyumeisai__c.
        ''' </summary>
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
        
        ''' <summary>
        ''' Works like CreatedDateSpecified: IsDeleted is written only while this is True, and
        ''' reading an IsDeleted element sets it to True.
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
        
        ''' <summary>
        ''' When read, the .NET type of this value follows the element's xsi:type, so xsd:string
        ''' gives a String and xsd:double a Double. Content without xsi:type arrives as an XmlNode
        ''' array, so callers check the runtime type before casting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property NewValue() As Object
            Get
                Return Me.newValueField
            End Get
            Set
                Me.newValueField = value
                Me.RaisePropertyChanged("NewValue")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Holds a full nested seikyumeisai__c element when set; with IsNullable, a Nothing Parent
        ''' is still written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Parent() As seikyumeisai__c
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        ''' <summary>
        ''' An id string only; reading or setting it never loads, creates or checks Parent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property ParentId() As String
            Get
                Return Me.parentIdField
            End Get
            Set
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same attributes as the history classes. Properties run from Order 0 through 32. They are
    ''' eight QueryResult members, User and UserRecordAccess references, nullable dates and Doubles
    ''' each paired with a Specified flag, plain strings, and three lower-case pairs in which an __r
    ''' object sits beside a __c string of the same stem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class seikyumeisai_WORK__c
        Inherits sObject
        
        ''' <summary>
        ''' Like every reference-typed member here, Nothing is written as a nil element rather than
        ''' omitted. Serializing a freshly constructed instance therefore emits nil elements for all
        ''' eight QueryResult members and every String property. Its nullable dates and Doubles are
        ''' left out because their Specified flags start False.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' User here, unlike the Name type used for CreatedBy in the history classes;
        ''' lastModifiedByField below is also a User.
        ''' </summary>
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
        
        ''' <summary>
        ''' Each of the five date flags in this class, for CreatedDate, LastModifiedDate,
        ''' LastReferencedDate, LastViewedDate and SystemModstamp, starts False. Each is set
        ''' independently of the others and of its own date.
        ''' </summary>
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private lastReferencedDateField As System.Nullable(Of Date)
        
        Private lastReferencedDateFieldSpecified As Boolean
        
        Private lastViewedDateField As System.Nullable(Of Date)
        
        Private lastViewedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs the String property Name. Within this class a bare Name resolves to that property,
        ''' so the sForce type called Name would have to be written qualified here.
        ''' </summary>
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private userRecordAccessField As UserRecordAccess
        
        ''' <summary>
        ''' The lower-case fields from here on back the properties at Order 20 through 32.
        ''' capacity__c, kishu__c and tanmatushurui__c are Strings with no Specified flag, so they
        ''' follow the nil rule for reference types.
        ''' </summary>
        Private capacity__cField As String
        
        ''' <summary>
        ''' Nullable Double with its own flag below. Example: kaisensu__c = 3 with
        ''' kaisensu__cSpecified True writes &lt;kaisensu__c&gt;3&lt;/kaisensu__c&gt;, and the same
        ''' value with the flag False writes nothing. Nothing with the flag True writes a nil
        ''' element.
        ''' </summary>
        Private kaisensu__cField As System.Nullable(Of Double)
        
        Private kaisensu__cFieldSpecified As Boolean
        
        Private kishu__cField As String
        
        Private kris_ac__cField As String
        
        ''' <summary>
        ''' Stored apart from kris_ac__cField: the String and the billing_cd__c object are never
        ''' reconciled, so setting one leaves the other unchanged.
        ''' </summary>
        Private kris_ac__rField As billing_cd__c
        
        Private mm_kamoku__cField As String
        
        ''' <summary>
        ''' Typed by the class mm_kamoku__c, which shares its name with this class's String property
        ''' mm_kamoku__c. The two are distinct, and the String lives in mm_kamoku__cField.
        ''' </summary>
        Private mm_kamoku__rField As mm_kamoku__c
        
        ''' <summary>
        ''' Nullable Double; the value and its flag combine as described for kaisensu__cField.
        ''' </summary>
        Private remaining__cField As System.Nullable(Of Double)
        
        Private remaining__cFieldSpecified As Boolean
        
        Private seikyujyoho__cField As String
        
        ''' <summary>
        ''' Typed seikyu__c, the same type seikyu__History uses for Parent, and stored apart from
        ''' seikyujyoho__cField.
        ''' </summary>
        Private seikyujyoho__rField As seikyu__c
        
        Private seikyukingaku__cField As System.Nullable(Of Double)
        
        Private seikyukingaku__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Doubles hold binary approximations, so arithmetic on tanka__c or seikyukingaku__c values
        ''' is binary: 0.1 + 0.2 gives 0.30000000000000004, not 0.3.
        ''' </summary>
        Private tanka__cField As System.Nullable(Of Double)
        
        Private tanka__cFieldSpecified As Boolean
        
        Private tanmatushurui__cField As String
        
        ''' <summary>
        ''' First of eight QueryResult properties, at Orders 0, 1, 2, 6, 14, 15, 16 and 17. Each
        ''' only stores what it is given and never fetches anything.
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
        ''' XmlIgnore keeps the flag out of the XML, while XmlSerializer uses it to decide whether
        ''' CreatedDate is written. Every other Specified property in this class works the same way
        ''' for its own value.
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
        
        ''' <summary>
        ''' Nullable date at Order 10 whose output depends on LastModifiedDateSpecified; setting the
        ''' date alone does not make it appear.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property LastReferencedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastReferencedDateField
            End Get
            Set
                Me.lastReferencedDateField = value
                Me.RaisePropertyChanged("LastReferencedDate")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property LastViewedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastViewedDateField
            End Get
            Set
                Me.lastViewedDateField = value
                Me.RaisePropertyChanged("LastViewedDate")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' String property named Name at Order 13, serialized as a Name element in the class
        ''' namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property Notes() As QueryResult
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
                Me.RaisePropertyChanged("Notes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property NotesAndAttachments() As QueryResult
            Get
                Return Me.notesAndAttachmentsField
            End Get
            Set
                Me.notesAndAttachmentsField = value
                Me.RaisePropertyChanged("NotesAndAttachments")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
        
        ''' <summary>
        ''' The property and its type share the name UserRecordAccess. The value is a nested
        ''' element, written as nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property UserRecordAccess() As UserRecordAccess
            Get
                Return Me.userRecordAccessField
            End Get
            Set
                Me.userRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property capacity__c() As String
            Get
                Return Me.capacity__cField
            End Get
            Set
                Me.capacity__cField = value
                Me.RaisePropertyChanged("capacity__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting kaisensu__c does not set kaisensu__cSpecified, so both setters must be called
        ''' for the value to be written. Each setter raises its own notification.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property kaisensu__c() As System.Nullable(Of Double)
            Get
                Return Me.kaisensu__cField
            End Get
            Set
                Me.kaisensu__cField = value
                Me.RaisePropertyChanged("kaisensu__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kaisensu__cSpecified() As Boolean
            Get
                Return Me.kaisensu__cFieldSpecified
            End Get
            Set
                Me.kaisensu__cFieldSpecified = value
                Me.RaisePropertyChanged("kaisensu__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property kishu__c() As String
            Get
                Return Me.kishu__cField
            End Get
            Set
                Me.kishu__cField = value
                Me.RaisePropertyChanged("kishu__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property kris_ac__c() As String
            Get
                Return Me.kris_ac__cField
            End Get
            Set
                Me.kris_ac__cField = value
                Me.RaisePropertyChanged("kris_ac__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting kris_ac__r leaves kris_ac__c untouched; the two are written at consecutive
        ''' Orders 23 and 24.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property kris_ac__r() As billing_cd__c
            Get
                Return Me.kris_ac__rField
            End Get
            Set
                Me.kris_ac__rField = value
                Me.RaisePropertyChanged("kris_ac__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property mm_kamoku__c() As String
            Get
                Return Me.mm_kamoku__cField
            End Get
            Set
                Me.mm_kamoku__cField = value
                Me.RaisePropertyChanged("mm_kamoku__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property mm_kamoku__r() As mm_kamoku__c
            Get
                Return Me.mm_kamoku__rField
            End Get
            Set
                Me.mm_kamoku__rField = value
                Me.RaisePropertyChanged("mm_kamoku__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property remaining__c() As System.Nullable(Of Double)
            Get
                Return Me.remaining__cField
            End Get
            Set
                Me.remaining__cField = value
                Me.RaisePropertyChanged("remaining__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property remaining__cSpecified() As Boolean
            Get
                Return Me.remaining__cFieldSpecified
            End Get
            Set
                Me.remaining__cFieldSpecified = value
                Me.RaisePropertyChanged("remaining__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property seikyujyoho__c() As String
            Get
                Return Me.seikyujyoho__cField
            End Get
            Set
                Me.seikyujyoho__cField = value
                Me.RaisePropertyChanged("seikyujyoho__c")
            End Set
        End Property
        
        ''' <summary>
        ''' seikyujyoho__r at Order 29 follows seikyujyoho__c at 28, the same __c-then-__r sequence
        ''' as the other two pairs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property seikyujyoho__r() As seikyu__c
            Get
                Return Me.seikyujyoho__rField
            End Get
            Set
                Me.seikyujyoho__rField = value
                Me.RaisePropertyChanged("seikyujyoho__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property seikyukingaku__c() As System.Nullable(Of Double)
            Get
                Return Me.seikyukingaku__cField
            End Get
            Set
                Me.seikyukingaku__cField = value
                Me.RaisePropertyChanged("seikyukingaku__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seikyukingaku__cSpecified() As Boolean
            Get
                Return Me.seikyukingaku__cFieldSpecified
            End Get
            Set
                Me.seikyukingaku__cFieldSpecified = value
                Me.RaisePropertyChanged("seikyukingaku__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Double at Order 31, written only while tanka__cSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property tanka__c() As System.Nullable(Of Double)
            Get
                Return Me.tanka__cField
            End Get
            Set
                Me.tanka__cField = value
                Me.RaisePropertyChanged("tanka__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tanka__cSpecified() As Boolean
            Get
                Return Me.tanka__cFieldSpecified
            End Get
            Set
                Me.tanka__cFieldSpecified = value
                Me.RaisePropertyChanged("tanka__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element, at Order 32. An added member needs a distinct Order value to keep the
        ''' sequence valid.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property tanmatushurui__c() As String
            Get
                Return Me.tanmatushurui__cField
            End Get
            Set
                Me.tanmatushurui__cField = value
                Me.RaisePropertyChanged("tanmatushurui__c")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Shares attributes, field layout and Order 0 through 8 with seikyumeisai__History; the only
    ''' difference is that Parent is typed seikyu__c. The classes share no code, so an edit to one
    ''' is not reflected in the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class seikyu__History
        Inherits sObject
        
        ''' <summary>
        ''' Name-typed creator, matching seikyumeisai__History and differing from the User used by
        ''' seikyumeisai_WORK__c.
        ''' </summary>
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private fieldField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Object-typed, with the same xsi:type rules on write and read as NewValue in
        ''' seikyumeisai__History.
        ''' </summary>
        Private newValueField As Object
        
        Private oldValueField As Object
        
        ''' <summary>
        ''' seikyu__c is also the type of seikyujyoho__r in seikyumeisai_WORK__c. This field is
        ''' stored apart from parentIdField and never synced with it.
        ''' </summary>
        Private parentField As seikyu__c
        
        Private parentIdField As String
        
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
        
        ''' <summary>
        ''' Defaults to False; CreatedDate is written only while this is True, whatever CreatedDate
        ''' holds.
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
        
        ''' <summary>
        ''' IsDeleted is written only while this is True, and reading an IsDeleted element sets it
        ''' to True.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property NewValue() As Object
            Get
                Return Me.newValueField
            End Get
            Set
                Me.newValueField = value
                Me.RaisePropertyChanged("NewValue")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Assigning Parent does not update ParentId. A nested seikyu__c element is written when
        ''' set, and a nil element when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Parent() As seikyu__c
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element at Order 8; like Parent, it is written as nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property ParentId() As String
            Get
                Return Me.parentIdField
            End Get
            Set
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
    End Class
    
End Namespace
