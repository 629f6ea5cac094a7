' Holds one record of the tanka__c SOAP object type so that XmlSerializer can read and write it as
' the XML element type named in the urn:sobject.enterprise.soap.sforce.com namespace. Each private
' field backs exactly one public property, and every setter stores the value and then calls
' RaisePropertyChanged with that property's name, so bound listeners see each change. Value-type
' members come in pairs: a Nullable value plus a Boolean Specified flag that decides whether the
' element is written at all. Option Strict Off lets the file use implicit narrowing conversions
' and late binding, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On


Namespace sForce
    
    ''' <summary>
    ''' XmlType puts every element of this class in the enterprise sobject namespace, and
    ''' Serializable lets runtime serializers copy the private fields directly. DebuggerStepThrough
    ''' makes the debugger step over all these accessors, so set breakpoints in callers instead.
    ''' DesignerCategory "code" makes the editor open the file in code view rather than a designer.
    ''' The class adds no constructor or logic of its own beyond the members inherited from sObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class tanka__c
        Inherits sObject
        
        ''' <summary>
        ''' The QueryResult fields hold nested sets of related records returned inside a query
        ''' response. They stay Nothing unless the query selected that relationship.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' createdByField holds the related User object, while createdByIdField holds only its
        ''' identifier string. The two are filled independently by the serializer, so one can be set
        ''' while the other is Nothing.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Nullable dates pair with a Specified flag: the Nullable lets the value be Nothing, and
        ''' the flag tells XmlSerializer whether to emit the element at all. This gives three wire
        ''' states: element absent, element present with xsi:nil, or element with a value.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The flag defaults to False, so a freshly created record writes no CreatedDate element
        ''' until the caller sets it to True.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        Private historiesField As QueryResult
        
        ''' <summary>
        ''' Nullable Boolean with its own Specified flag, following the same three-state pattern as
        ''' the dates.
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
        
        ''' <summary>
        ''' Strings are reference types and have no Specified partner. When Nothing, the
        ''' IsNullable=true attribute makes the serializer write an xsi:nil element rather than
        ''' leaving it out.
        ''' </summary>
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        ''' <summary>
        ''' ownerField is typed as Name, a separate type from the String property of the same name
        ''' declared further down.
        ''' </summary>
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        ''' <summary>
        ''' SystemModstamp follows the same Nullable-plus-Specified pairing as the other standard
        ''' timestamp fields above it.
        ''' </summary>
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a nested UserRecordAccess object and, being a reference type, needs no Specified
        ''' flag.
        ''' </summary>
        Private userRecordAccessField As UserRecordAccess
        
        ''' <summary>
        ''' The __c numeric fields are all Nullable Double, so whole-number and fractional amounts
        ''' travel the same way. Each one needs its Specified partner set to True before it is
        ''' written.
        ''' </summary>
        Private bpo__cField As System.Nullable(Of Double)
        
        Private bpo__cFieldSpecified As Boolean
        
        Private cancel__cField As System.Nullable(Of Double)
        
        Private cancel__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' capacity__c is stored as text, not a number, so no numeric conversion or Specified flag
        ''' applies to it.
        ''' </summary>
        Private capacity__cField As String
        
        Private cont_period__cField As System.Nullable(Of Double)
        
        Private cont_period__cFieldSpecified As Boolean
        
        Private contract_charge__cField As System.Nullable(Of Double)
        
        Private contract_charge__cFieldSpecified As Boolean
        
        Private disp_order__cField As System.Nullable(Of Double)
        
        Private disp_order__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' end_date__cField holds a full Date in memory, but its property serializes only the
        ''' calendar-date part.
        ''' </summary>
        Private end_date__cField As System.Nullable(Of Date)
        
        Private end_date__cFieldSpecified As Boolean
        
        Private failure_init__cField As System.Nullable(Of Double)
        
        Private failure_init__cFieldSpecified As Boolean
        
        Private failure_upd__cField As System.Nullable(Of Double)
        
        Private failure_upd__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' isBpo__cField is the only custom Boolean here, and it is kept separate from the numeric
        ''' bpo__cField above.
        ''' </summary>
        Private isBpo__cField As System.Nullable(Of Boolean)
        
        Private isBpo__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' kishu__c and kishu_ryaku__c are independent strings, and nothing in this class keeps
        ''' them consistent with each other.
        ''' </summary>
        Private kishu__cField As String
        
        Private kishu_ryaku__cField As String
        
        ''' <summary>
        ''' Fields ending in __r are QueryResult collections of related records, unlike the __c
        ''' fields, which hold this record's own values.
        ''' </summary>
        Private korental_tanka__rField As QueryResult
        
        Private lost_init__cField As System.Nullable(Of Double)
        
        Private lost_init__cFieldSpecified As Boolean
        
        Private lost_upd__cField As System.Nullable(Of Double)
        
        Private lost_upd__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' The b1 and b2 option_settings relationships are stored separately and are never merged
        ''' by this class.
        ''' </summary>
        Private option_settings_b1__rField As QueryResult
        
        Private option_settings_b2__rField As QueryResult
        
        Private rental_init__cField As System.Nullable(Of Double)
        
        Private rental_init__cFieldSpecified As Boolean
        
        Private rental_upd__cField As System.Nullable(Of Double)
        
        Private rental_upd__cFieldSpecified As Boolean
        
        Private return_init__cField As System.Nullable(Of Double)
        
        Private return_init__cFieldSpecified As Boolean
        
        Private return_upd__cField As System.Nullable(Of Double)
        
        Private return_upd__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' start_date__cField is a date-only field on the wire, just like end_date__cField, and no
        ''' code here checks that it comes before the end date.
        ''' </summary>
        Private start_date__cField As System.Nullable(Of Date)
        
        Private start_date__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' These are the last two relationship collections. Their properties take the highest Order
        ''' values in the class.
        ''' </summary>
        Private tanmatujyohos_b1__rField As QueryResult
        
        Private tanmatujyohos_b2__rField As QueryResult
        
        ''' <summary>
        ''' Order values run without gaps from 0 to 46 in declaration order, and XmlSerializer
        ''' writes the elements in that sequence. If one member of the type has an Order, every
        ''' serialized member must have one, or the serializer throws when it builds the type
        ''' mapping. A new property therefore needs an Order that fits the schema sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                ' The getter returns the stored reference directly, so changes made to the
                ' returned QueryResult do not raise any notification.
                Return Me.attachedContentDocumentsField
            End Get
            Set
                ' Stores first and notifies second, so a listener reading the property during the
                ' event sees the new value.
                Me.attachedContentDocumentsField = value
                ' The name string must match the property name exactly, because listeners compare
                ' the text. A renamed property with an old string here would silently stop
                ' updating bindings.
                Me.RaisePropertyChanged("AttachedContentDocuments")
            End Set
        End Property
        
        ''' <summary>
        ''' No ElementName is given, so the XML element name is the property name itself. Renaming
        ''' the property changes the element name the serializer reads and writes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Attachments() As QueryResult
            Get
                Return Me.attachmentsField
            End Get
            Set
                Me.attachmentsField = value
                ' The event is raised on every assignment, even when the new value equals the old
                ' one, because the setter makes no comparison.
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
        ''' This is a nested User element, serialized in full with its own members when present.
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
        
        ''' <summary>
        ''' The identifier is kept as plain text and is not checked against CreatedBy.
        ''' </summary>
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
        
        ''' <summary>
        ''' With no DataType, the value is written as an xs:dateTime including the time of day,
        ''' unlike the date-only custom fields.
        ''' </summary>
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
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer still reads it by naming
        ''' convention to decide whether to write CreatedDate, and sets it to True when it reads a
        ''' CreatedDate element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own notification, separate from the one raised for
                ' CreatedDate.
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
        Public Property Histories() As QueryResult
            Get
                Return Me.historiesField
            End Get
            Set
                Me.historiesField = value
                Me.RaisePropertyChanged("Histories")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every Nullable property here, assigning a value does not turn on
        ''' IsDeletedSpecified. Callers must set both, or the value is dropped from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
        ''' When reading a response, this becomes True only if an IsDeleted element was present, so
        ''' a False value here means absent, not false.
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
        ''' LastModifiedBy and LastModifiedById mirror the CreatedBy pair: an object and an
        ''' identifier string filled separately.
        ''' </summary>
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
        
        ''' <summary>
        ''' Full dateTime, paired with LastModifiedDateSpecified below.
        ''' </summary>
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
        ''' LastReferencedDate and LastViewedDate each carry their own Specified flag, so either one
        ''' can be sent without the other.
        ''' </summary>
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
        ''' A Nothing Name with IsNullable=true serializes as an xsi:nil element, because strings
        ''' have no Specified flag to suppress them.
        ''' </summary>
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
        
        ''' <summary>
        ''' Notes and NotesAndAttachments are separate QueryResult fields, and filling one does not
        ''' fill the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' Owner is typed as Name and OwnerId as String, and the two are set independently.
        ''' </summary>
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
        
        ''' <summary>
        ''' ProcessInstances and ProcessSteps are independent collections that stay Nothing unless
        ''' the response included them.
        ''' </summary>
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
        
        ''' <summary>
        ''' Full dateTime value that is written only when SystemModstampSpecified is True.
        ''' </summary>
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
        ''' The property shares its name with its type, UserRecordAccess, and still serializes as a
        ''' nested element at Order 22.
        ''' </summary>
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
        
        ''' <summary>
        ''' Custom fields start at Order 23, after all the standard fields. The property names keep
        ''' the exact lower-case schema names because they double as element names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property bpo__c() As System.Nullable(Of Double)
            Get
                Return Me.bpo__cField
            End Get
            Set
                Me.bpo__cField = value
                Me.RaisePropertyChanged("bpo__c")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, bpo__c = 5 with bpo__cSpecified left False writes nothing. Setting the flag
        ''' to True writes a bpo__c element containing 5. With the flag True and bpo__c = Nothing,
        ''' the result is an xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bpo__cSpecified() As Boolean
            Get
                Return Me.bpo__cFieldSpecified
            End Get
            Set
                Me.bpo__cFieldSpecified = value
                Me.RaisePropertyChanged("bpo__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' cancel__c is a Nullable Double that needs cancel__cSpecified before it is written, like
        ''' every numeric custom field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property cancel__c() As System.Nullable(Of Double)
            Get
                Return Me.cancel__cField
            End Get
            Set
                Me.cancel__cField = value
                Me.RaisePropertyChanged("cancel__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cancel__cSpecified() As Boolean
            Get
                Return Me.cancel__cFieldSpecified
            End Get
            Set
                Me.cancel__cFieldSpecified = value
                Me.RaisePropertyChanged("cancel__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' There is no Specified property here, so a Nothing capacity__c is always written as a nil
        ''' element, never left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
        ''' cont_period__c is a Double, so a fractional value such as 1.5 passes through unchanged.
        ''' Option Strict Off would let an Integer or a numeric String be assigned implicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property cont_period__c() As System.Nullable(Of Double)
            Get
                Return Me.cont_period__cField
            End Get
            Set
                Me.cont_period__cField = value
                Me.RaisePropertyChanged("cont_period__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cont_period__cSpecified() As Boolean
            Get
                Return Me.cont_period__cFieldSpecified
            End Get
            Set
                Me.cont_period__cFieldSpecified = value
                Me.RaisePropertyChanged("cont_period__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' contract_charge__c must be paired with contract_charge__cSpecified = True to reach the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property contract_charge__c() As System.Nullable(Of Double)
            Get
                Return Me.contract_charge__cField
            End Get
            Set
                Me.contract_charge__cField = value
                Me.RaisePropertyChanged("contract_charge__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property contract_charge__cSpecified() As Boolean
            Get
                Return Me.contract_charge__cFieldSpecified
            End Get
            Set
                Me.contract_charge__cFieldSpecified = value
                Me.RaisePropertyChanged("contract_charge__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' disp_order__c holds a Double. Any ordering that callers derive from it happens outside
        ''' this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property disp_order__c() As System.Nullable(Of Double)
            Get
                Return Me.disp_order__cField
            End Get
            Set
                Me.disp_order__cField = value
                Me.RaisePropertyChanged("disp_order__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property disp_order__cSpecified() As Boolean
            Get
                Return Me.disp_order__cFieldSpecified
            End Get
            Set
                Me.disp_order__cFieldSpecified = value
                Me.RaisePropertyChanged("disp_order__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "date" writes the value as xs:date, so any time-of-day part of the stored Date
        ''' is left out of the output. Values read back have a midnight time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=29)>  _
        Public Property end_date__c() As System.Nullable(Of Date)
            Get
                Return Me.end_date__cField
            End Get
            Set
                Me.end_date__cField = value
                Me.RaisePropertyChanged("end_date__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property end_date__cSpecified() As Boolean
            Get
                Return Me.end_date__cFieldSpecified
            End Get
            Set
                Me.end_date__cFieldSpecified = value
                Me.RaisePropertyChanged("end_date__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The _init and _upd numeric pairs are stored and serialized independently, and no
        ''' relation between them is enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property failure_init__c() As System.Nullable(Of Double)
            Get
                Return Me.failure_init__cField
            End Get
            Set
                Me.failure_init__cField = value
                Me.RaisePropertyChanged("failure_init__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property failure_init__cSpecified() As Boolean
            Get
                Return Me.failure_init__cFieldSpecified
            End Get
            Set
                Me.failure_init__cFieldSpecified = value
                Me.RaisePropertyChanged("failure_init__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property failure_upd__c() As System.Nullable(Of Double)
            Get
                Return Me.failure_upd__cField
            End Get
            Set
                Me.failure_upd__cField = value
                Me.RaisePropertyChanged("failure_upd__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property failure_upd__cSpecified() As Boolean
            Get
                Return Me.failure_upd__cFieldSpecified
            End Get
            Set
                Me.failure_upd__cFieldSpecified = value
                Me.RaisePropertyChanged("failure_upd__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Boolean: Nothing with isBpo__cSpecified True writes xsi:nil, and leaving the
        ''' flag False omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property isBpo__c() As System.Nullable(Of Boolean)
            Get
                Return Me.isBpo__cField
            End Get
            Set
                Me.isBpo__cField = value
                Me.RaisePropertyChanged("isBpo__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isBpo__cSpecified() As Boolean
            Get
                Return Me.isBpo__cFieldSpecified
            End Get
            Set
                Me.isBpo__cFieldSpecified = value
                Me.RaisePropertyChanged("isBpo__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' kishu__c serializes as plain text at Order 33, with no Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property kishu__c() As String
            Get
                Return Me.kishu__cField
            End Get
            Set
                Me.kishu__cField = value
                Me.RaisePropertyChanged("kishu__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property kishu_ryaku__c() As String
            Get
                Return Me.kishu_ryaku__cField
            End Get
            Set
                Me.kishu_ryaku__cField = value
                Me.RaisePropertyChanged("kishu_ryaku__c")
            End Set
        End Property
        
        ''' <summary>
        ''' This collection of related records is serialized at Order 35, between the two kishu
        ''' strings and the lost_* numbers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property korental_tanka__r() As QueryResult
            Get
                Return Me.korental_tanka__rField
            End Get
            Set
                Me.korental_tanka__rField = value
                Me.RaisePropertyChanged("korental_tanka__r")
            End Set
        End Property
        
        ''' <summary>
        ''' lost_init__c and lost_upd__c follow the same Double-plus-flag pairing as the failure_*
        ''' fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property lost_init__c() As System.Nullable(Of Double)
            Get
                Return Me.lost_init__cField
            End Get
            Set
                Me.lost_init__cField = value
                Me.RaisePropertyChanged("lost_init__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lost_init__cSpecified() As Boolean
            Get
                Return Me.lost_init__cFieldSpecified
            End Get
            Set
                Me.lost_init__cFieldSpecified = value
                Me.RaisePropertyChanged("lost_init__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property lost_upd__c() As System.Nullable(Of Double)
            Get
                Return Me.lost_upd__cField
            End Get
            Set
                Me.lost_upd__cField = value
                Me.RaisePropertyChanged("lost_upd__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lost_upd__cSpecified() As Boolean
            Get
                Return Me.lost_upd__cFieldSpecified
            End Get
            Set
                Me.lost_upd__cFieldSpecified = value
                Me.RaisePropertyChanged("lost_upd__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The b1 and b2 relationship collections occupy consecutive Order values, 38 and 39.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
        Public Property option_settings_b1__r() As QueryResult
            Get
                Return Me.option_settings_b1__rField
            End Get
            Set
                Me.option_settings_b1__rField = value
                Me.RaisePropertyChanged("option_settings_b1__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
        Public Property option_settings_b2__r() As QueryResult
            Get
                Return Me.option_settings_b2__rField
            End Get
            Set
                Me.option_settings_b2__rField = value
                Me.RaisePropertyChanged("option_settings_b2__r")
            End Set
        End Property
        
        ''' <summary>
        ''' rental_init__c must have rental_init__cSpecified set to True to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
        Public Property rental_init__c() As System.Nullable(Of Double)
            Get
                Return Me.rental_init__cField
            End Get
            Set
                Me.rental_init__cField = value
                Me.RaisePropertyChanged("rental_init__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rental_init__cSpecified() As Boolean
            Get
                Return Me.rental_init__cFieldSpecified
            End Get
            Set
                Me.rental_init__cFieldSpecified = value
                Me.RaisePropertyChanged("rental_init__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
        Public Property rental_upd__c() As System.Nullable(Of Double)
            Get
                Return Me.rental_upd__cField
            End Get
            Set
                Me.rental_upd__cField = value
                Me.RaisePropertyChanged("rental_upd__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rental_upd__cSpecified() As Boolean
            Get
                Return Me.rental_upd__cFieldSpecified
            End Get
            Set
                Me.rental_upd__cFieldSpecified = value
                Me.RaisePropertyChanged("rental_upd__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' return_init__c and return_upd__c each have their own Specified flags, so either one can
        ''' be sent alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
        Public Property return_init__c() As System.Nullable(Of Double)
            Get
                Return Me.return_init__cField
            End Get
            Set
                Me.return_init__cField = value
                Me.RaisePropertyChanged("return_init__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property return_init__cSpecified() As Boolean
            Get
                Return Me.return_init__cFieldSpecified
            End Get
            Set
                Me.return_init__cFieldSpecified = value
                Me.RaisePropertyChanged("return_init__cSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
        Public Property return_upd__c() As System.Nullable(Of Double)
            Get
                Return Me.return_upd__cField
            End Get
            Set
                Me.return_upd__cField = value
                Me.RaisePropertyChanged("return_upd__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property return_upd__cSpecified() As Boolean
            Get
                Return Me.return_upd__cFieldSpecified
            End Get
            Set
                Me.return_upd__cFieldSpecified = value
                Me.RaisePropertyChanged("return_upd__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xs:date like end_date__c, so only the calendar-date part of the value
        ''' survives serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=44)>  _
        Public Property start_date__c() As System.Nullable(Of Date)
            Get
                Return Me.start_date__cField
            End Get
            Set
                Me.start_date__cField = value
                Me.RaisePropertyChanged("start_date__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property start_date__cSpecified() As Boolean
            Get
                Return Me.start_date__cFieldSpecified
            End Get
            Set
                Me.start_date__cFieldSpecified = value
                Me.RaisePropertyChanged("start_date__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tanmatujyohos_b1__r and b2__r are the last elements in the sequence, at Order 45 and 46.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
        Public Property tanmatujyohos_b1__r() As QueryResult
            Get
                Return Me.tanmatujyohos_b1__rField
            End Get
            Set
                Me.tanmatujyohos_b1__rField = value
                Me.RaisePropertyChanged("tanmatujyohos_b1__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
        Public Property tanmatujyohos_b2__r() As QueryResult
            Get
                Return Me.tanmatujyohos_b2__rField
            End Get
            Set
                ' Storing Nothing here clears the collection and still raises the change
                ' notification.
                Me.tanmatujyohos_b2__rField = value
                Me.RaisePropertyChanged("tanmatujyohos_b2__r")
            End Set
        End Property
    End Class
    
End Namespace
