' Holds one kokyaku__c record as a data object that XmlSerializer maps to and from elements in the
' urn:sobject.enterprise.soap.sforce.com namespace. It extends the shared sObject base. Each
' property wraps a private backing field: reading returns the field unchanged, and writing stores
' the value and then passes the property's own name to the inherited RaisePropertyChanged. Scalars
' that may be absent use Nullable types, each paired with a Boolean ...Specified property that the
' serializer checks to decide whether to write the element at all. Related records and child lists
' are held as User, Name, RecordType, policy_year__c, BPO_Price__c, UserRecordAccess and
' QueryResult values, which this class never fills, checks or links to one another.
Option Strict On
Option Explicit On

Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' The XmlType attribute sets the namespace that XmlSerializer uses for this type and its
    ''' elements, and Serializable lets the type be serialized. DebuggerStepThrough makes the
    ''' debugger step over these accessors, so to stop inside one you need a breakpoint placed in
    ''' it. No property overrides the namespace, so every element written for this record shares the
    ''' namespace given here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class kokyaku__c
        Inherits sObject
        
        ''' <summary>
        ''' No constructor or initializer assigns these backing fields, so a new instance starts
        ''' with every reference and Nullable field at Nothing and every ...Specified flag at False.
        ''' With IsNullable True, XmlSerializer still writes a reference-typed property that is
        ''' Nothing, as an element marked xsi:nil="true". A Nullable property whose flag is False is
        ''' left out entirely.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        Private createdByField As User
        
        ''' <summary>
        ''' String identifiers such as this one are stored exactly as assigned. No length, format or
        ''' emptiness check runs here, so a malformed value only shows up wherever the record is
        ''' later used.
        ''' </summary>
        Private createdByIdField As String
        
        ''' <summary>
        ''' Goes with createdDateFieldSpecified below. The two fields are stored separately, and no
        ''' code here keeps them in step: assigning a date leaves the flag False.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The flag, not the date, decides whether CreatedDate is emitted. It is a plain Boolean,
        ''' so it has no "unknown" state.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        Private historiesField As QueryResult
        
        ''' <summary>
        ''' A Nullable Boolean has three states here: Nothing, True and False. Code that reads it
        ''' needs to handle Nothing explicitly. Under Option Strict it cannot be used directly as an
        ''' If condition without .Value or GetValueOrDefault.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private kUIC__cField As String
        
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
        
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private policy_term__cField As String
        
        ''' <summary>
        ''' Holds an object of type policy_year__c, while policy_term__cField above holds a String.
        ''' They are independent fields, so assigning one never updates or clears the other.
        ''' </summary>
        Private policy_term__rField As policy_year__c
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        Private recordTypeField As RecordType
        
        Private recordTypeIdField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private userRecordAccessField As UserRecordAccess
        
        Private anken_no__cField As String
        
        Private anshin_item__cField As String
        
        ''' <summary>
        ''' The object pairs with the string in anshin_item__cField by name only. This class never
        ''' compares the two or keeps them consistent.
        ''' </summary>
        Private anshin_item__rField As BPO_Price__c
        
        Private anshin_op__cField As System.Nullable(Of Boolean)
        
        Private anshin_op__cFieldSpecified As Boolean
        
        Private anshin_op_kbn__cField As String
        
        Private billing_cds__rField As QueryResult
        
        Private billing_div__cField As System.Nullable(Of Boolean)
        
        Private billing_div__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as Double, so whole counts come back as floating values such as 3.0. Under Option
        ''' Strict, turning them into Integer needs an explicit conversion. CInt rounds half to
        ''' even, so 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Private billing_div_num__cField As System.Nullable(Of Double)
        
        Private billing_div_num__cFieldSpecified As Boolean
        
        Private bposvc__cField As String
        
        ''' <summary>
        ''' Amounts are binary floating point. Adding 0.1 and 0.2 gives a value just above 0.3, so
        ''' comparing or summing charges exactly may need rounding first.
        ''' </summary>
        Private charge__cField As System.Nullable(Of Double)
        
        Private charge__cFieldSpecified As Boolean
        
        Private customers__rField As QueryResult
        
        Private dairitencd__cField As String
        
        Private eigyou_email__cField As String
        
        Private eigyoutantou__cField As String
        
        ''' <summary>
        ''' Unlike the other Date fields, its property below is serialized with DataType "date".
        ''' Only the year, month and day reach the XML, and any time of day held here is dropped.
        ''' </summary>
        Private first_nouhinbi__cField As System.Nullable(Of Date)
        
        Private first_nouhinbi__cFieldSpecified As Boolean
        
        Private jissekibumoncd__cField As String
        
        Private jyushobanti__cField As String
        
        Private kokyakujyusho__cField As String
        
        Private option_settings__rField As QueryResult
        
        Private seikyuflg__cField As System.Nullable(Of Boolean)
        
        Private seikyuflg__cFieldSpecified As Boolean
        
        Private seikyus__rField As QueryResult
        
        Private shaincd__cField As String
        
        Private tanmatujyohos__rField As QueryResult
        
        ''' <summary>
        ''' Nullable Double with its own Specified flag below. A count of zero is a real value that
        ''' gets written once the flag is True. Nothing plus a True flag writes a nil element
        ''' instead.
        ''' </summary>
        Private tanmatusu__cField As System.Nullable(Of Double)
        
        Private tanmatusu__cFieldSpecified As Boolean
        
        Private tatemonomei__cField As String
        
        Private tax_kind__cField As String
        
        Private tesuryomenjoflg__cField As System.Nullable(Of Boolean)
        
        Private tesuryomenjoflg__cFieldSpecified As Boolean
        
        Private todoufuken__cField As String
        
        Private tokki__cField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                ' Returns the field without any fallback, so callers get Nothing when no related
                ' list was loaded or assigned and need to check for it before reading records.
                Return Me.attachedContentDocumentsField
            End Get
            Set
                ' The assignment runs before RaisePropertyChanged, so anything that call triggers
                ' sees the new value. No equality check is made: assigning the value already held
                ' still raises the notification.
                Me.attachedContentDocumentsField = value
                ' The string passed here must match the property name exactly, here and in every
                ' other setter. Renaming a property means renaming this string too, or the
                ' notification carries the old name.
                Me.RaisePropertyChanged("AttachedContentDocuments")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Attachments() As QueryResult
            Get
                ' Order 1 follows Order 0 on AttachedContentDocuments. Once some members of a type
                ' use Order, XmlSerializer requires it on every serialized member, so any new
                ' property here needs its own number.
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
                ' CreatedBy holds a User object while CreatedById holds its own string. Setting
                ' either one leaves the other as it was.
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
                ' When the serializer writes, it emits this element only if CreatedDateSpecified
                ' is True. If the value is Nothing at that point, the element is written with
                ' xsi:nil.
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
                ' XmlIgnore keeps the flag itself out of the XML. When reading, XmlSerializer sets
                ' it True for elements it finds. Example: a response holding a CreatedDate element
                ' leaves this True, and an assigned date is sent only if this is also True.
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification under the name
                ' "CreatedDateSpecified", separate from the one raised when the date itself
                ' changes.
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
                ' Returns Nothing when the element was absent or nil. Nothing does not mean False,
                ' so reading it with GetValueOrDefault makes a missing value look like "not
                ' deleted".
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
                ' As with each Boolean flag here, assigning the same value twice still calls
                ' RaisePropertyChanged both times.
                Me.isDeletedFieldSpecified = value
                Me.RaisePropertyChanged("IsDeletedSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property KUIC__c() As String
            Get
                ' The value comes back exactly as stored. Nothing produces a nil element on
                ' output, while any assigned string, however short, is written as element text.
                Return Me.kUIC__cField
            End Get
            Set
                Me.kUIC__cField = value
                Me.RaisePropertyChanged("KUIC__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property LastModifiedBy() As User
            Get
                ' Assigned as a whole object. Changing members of the returned User raises nothing
                ' here, because only this setter calls RaisePropertyChanged.
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                ' LastModifiedDate carries no DataType, so XmlSerializer writes a full date and
                ' time for it. This differs from first_nouhinbi__c, which keeps only the date.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property LastReferencedDate() As System.Nullable(Of Date)
            Get
                ' Order 13 sits between LastModifiedDate (12) and LastViewedDate (14). The numbers
                ' count only the serialized elements; the ignored ...Specified properties take no
                ' number.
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
                ' Setting this to False after a date was assigned keeps the stored date but
                ' removes the element from the next serialization.
                Me.lastReferencedDateFieldSpecified = value
                Me.RaisePropertyChanged("LastReferencedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property Name() As String
            Get
                ' This Name is a String property. Owner below uses the separate type Name. Both
                ' identifiers are in scope inside the class, so renaming either one needs care.
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property Owner() As Name
            Get
                ' Owner and OwnerId are stored separately. Replacing the Owner object does not
                ' update OwnerId, and the reverse holds too.
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property Policy_term__c() As String
            Get
                ' A plain String with no link to Policy_term__r. A caller that needs both has to
                ' set each one.
                Return Me.policy_term__cField
            End Get
            Set
                Me.policy_term__cField = value
                Me.RaisePropertyChanged("Policy_term__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property Policy_term__r() As policy_year__c
            Get
                ' Returns whatever policy_year__c object was last assigned or read from XML, or
                ' Nothing. Nothing here loads it on demand.
                Return Me.policy_term__rField
            End Get
            Set
                Me.policy_term__rField = value
                Me.RaisePropertyChanged("Policy_term__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property RecordType() As RecordType
            Get
                ' The property has the same name as its type, RecordType. In the As clause the
                ' type is meant, while Me.RecordType reaches this property.
                Return Me.recordTypeField
            End Get
            Set
                Me.recordTypeField = value
                Me.RaisePropertyChanged("RecordType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property RecordTypeId() As String
            Get
                Return Me.recordTypeIdField
            End Get
            Set
                Me.recordTypeIdField = value
                Me.RaisePropertyChanged("RecordTypeId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                ' Like the other Nullable Date properties, its value is emitted only together with
                ' SystemModstampSpecified. Order 26 keeps it just before UserRecordAccess, which
                ' takes 27.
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property UserRecordAccess() As UserRecordAccess
            Get
                ' Returns the stored UserRecordAccess value or Nothing. Nothing in this class
                ' reads it, so it has no effect on the other properties.
                Return Me.userRecordAccessField
            End Get
            Set
                Me.userRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property anken_no__c() As String
            Get
                ' From here on the property names keep their lower-case spelling. Each string
                ' passed to RaisePropertyChanged uses that same spelling, since the names are
                ' matched exactly.
                Return Me.anken_no__cField
            End Get
            Set
                Me.anken_no__cField = value
                Me.RaisePropertyChanged("anken_no__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property anshin_item__c() As String
            Get
                Return Me.anshin_item__cField
            End Get
            Set
                Me.anshin_item__cField = value
                Me.RaisePropertyChanged("anshin_item__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property anshin_item__r() As BPO_Price__c
            Get
                ' The BPO_Price__c object here and the anshin_item__c string above are
                ' independent. This class never checks that they refer to the same record.
                Return Me.anshin_item__rField
            End Get
            Set
                Me.anshin_item__rField = value
                Me.RaisePropertyChanged("anshin_item__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property anshin_op__c() As System.Nullable(Of Boolean)
            Get
                ' Three states: Nothing, True or False. The value is written only when
                ' anshin_op__cSpecified is True, so setting True alone sends nothing.
                Return Me.anshin_op__cField
            End Get
            Set
                Me.anshin_op__cField = value
                Me.RaisePropertyChanged("anshin_op__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anshin_op__cSpecified() As Boolean
            Get
                ' Reads the plain Boolean flag. It is False on a new instance and after reading
                ' XML that lacked the anshin_op__c element.
                Return Me.anshin_op__cFieldSpecified
            End Get
            Set
                Me.anshin_op__cFieldSpecified = value
                Me.RaisePropertyChanged("anshin_op__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property anshin_op_kbn__c() As String
            Get
                Return Me.anshin_op_kbn__cField
            End Get
            Set
                Me.anshin_op_kbn__cField = value
                Me.RaisePropertyChanged("anshin_op_kbn__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property billing_cds__r() As QueryResult
            Get
                ' A child list held as QueryResult. IsNullable True means Nothing is written as a
                ' nil element rather than omitted.
                Return Me.billing_cds__rField
            End Get
            Set
                Me.billing_cds__rField = value
                Me.RaisePropertyChanged("billing_cds__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property billing_div__c() As System.Nullable(Of Boolean)
            Get
                ' Nullable Boolean whose flag is billing_div__cSpecified. The numeric
                ' billing_div_num__c below has its own separate flag, and neither flag affects the
                ' other.
                Return Me.billing_div__cField
            End Get
            Set
                Me.billing_div__cField = value
                Me.RaisePropertyChanged("billing_div__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property billing_div__cSpecified() As Boolean
            Get
                Return Me.billing_div__cFieldSpecified
            End Get
            Set
                Me.billing_div__cFieldSpecified = value
                Me.RaisePropertyChanged("billing_div__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
        Public Property billing_div_num__c() As System.Nullable(Of Double)
            Get
                ' Returns the Double as stored, with no range check. Negative or fractional values
                ' pass through unchanged, so code that expects a whole count has to check for
                ' itself.
                Return Me.billing_div_num__cField
            End Get
            Set
                Me.billing_div_num__cField = value
                Me.RaisePropertyChanged("billing_div_num__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property billing_div_num__cSpecified() As Boolean
            Get
                Return Me.billing_div_num__cFieldSpecified
            End Get
            Set
                Me.billing_div_num__cFieldSpecified = value
                Me.RaisePropertyChanged("billing_div_num__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
        Public Property bposvc__c() As String
            Get
                Return Me.bposvc__cField
            End Get
            Set
                Me.bposvc__cField = value
                Me.RaisePropertyChanged("bposvc__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
        Public Property charge__c() As System.Nullable(Of Double)
            Get
                ' Returns the stored amount or Nothing. The serializer ignores this value unless
                ' charge__cSpecified is True.
                Return Me.charge__cField
            End Get
            Set
                Me.charge__cField = value
                Me.RaisePropertyChanged("charge__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property charge__cSpecified() As Boolean
            Get
                ' Example: after charge__c = 1500.0 with the flag still False, the output has no
                ' charge__c element. After also setting the flag True, the element carries 1500.
                ' With the flag True and charge__c = Nothing, a nil element is written instead.
                Return Me.charge__cFieldSpecified
            End Get
            Set
                Me.charge__cFieldSpecified = value
                Me.RaisePropertyChanged("charge__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
        Public Property customers__r() As QueryResult
            Get
                ' Another QueryResult child list. Like the others, it is replaced as a whole
                ' through the setter and is never merged with what it held before.
                Return Me.customers__rField
            End Get
            Set
                Me.customers__rField = value
                Me.RaisePropertyChanged("customers__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
        Public Property dairitencd__c() As String
            Get
                Return Me.dairitencd__cField
            End Get
            Set
                Me.dairitencd__cField = value
                Me.RaisePropertyChanged("dairitencd__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
        Public Property eigyou_email__c() As String
            Get
                ' Stored exactly as given. No address format is checked here, so any string, or
                ' Nothing, is accepted.
                Return Me.eigyou_email__cField
            End Get
            Set
                Me.eigyou_email__cField = value
                Me.RaisePropertyChanged("eigyou_email__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
        Public Property eigyoutantou__c() As String
            Get
                Return Me.eigyoutantou__cField
            End Get
            Set
                Me.eigyoutantou__cField = value
                Me.RaisePropertyChanged("eigyoutantou__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=42)>  _
        Public Property first_nouhinbi__c() As System.Nullable(Of Date)
            Get
                ' DataType "date" writes only the calendar date. A value read back from XML
                ' therefore has its time of day at midnight.
                Return Me.first_nouhinbi__cField
            End Get
            Set
                Me.first_nouhinbi__cField = value
                Me.RaisePropertyChanged("first_nouhinbi__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property first_nouhinbi__cSpecified() As Boolean
            Get
                ' Must be True for first_nouhinbi__c to be sent. Reading XML that contained the
                ' element sets it True for you.
                Return Me.first_nouhinbi__cFieldSpecified
            End Get
            Set
                Me.first_nouhinbi__cFieldSpecified = value
                Me.RaisePropertyChanged("first_nouhinbi__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
        Public Property jissekibumoncd__c() As String
            Get
                Return Me.jissekibumoncd__cField
            End Get
            Set
                Me.jissekibumoncd__cField = value
                Me.RaisePropertyChanged("jissekibumoncd__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
        Public Property jyushobanti__c() As String
            Get
                Return Me.jyushobanti__cField
            End Get
            Set
                Me.jyushobanti__cField = value
                Me.RaisePropertyChanged("jyushobanti__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
        Public Property kokyakujyusho__c() As String
            Get
                Return Me.kokyakujyusho__cField
            End Get
            Set
                Me.kokyakujyusho__cField = value
                Me.RaisePropertyChanged("kokyakujyusho__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
        Public Property option_settings__r() As QueryResult
            Get
                ' Returns the stored QueryResult or Nothing. No paging or loading of further
                ' records happens in this class.
                Return Me.option_settings__rField
            End Get
            Set
                Me.option_settings__rField = value
                Me.RaisePropertyChanged("option_settings__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
        Public Property seikyuflg__c() As System.Nullable(Of Boolean)
            Get
                ' Nullable Boolean paired with seikyuflg__cSpecified. Nothing and False are
                ' distinct states and should not be treated as the same.
                Return Me.seikyuflg__cField
            End Get
            Set
                Me.seikyuflg__cField = value
                Me.RaisePropertyChanged("seikyuflg__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seikyuflg__cSpecified() As Boolean
            Get
                Return Me.seikyuflg__cFieldSpecified
            End Get
            Set
                Me.seikyuflg__cFieldSpecified = value
                Me.RaisePropertyChanged("seikyuflg__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
        Public Property seikyus__r() As QueryResult
            Get
                ' Child list typed as QueryResult, replaced only through this setter. Each
                ' assignment raises "seikyus__r" even if the same object is assigned again.
                Return Me.seikyus__rField
            End Get
            Set
                Me.seikyus__rField = value
                Me.RaisePropertyChanged("seikyus__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
        Public Property shaincd__c() As String
            Get
                Return Me.shaincd__cField
            End Get
            Set
                Me.shaincd__cField = value
                Me.RaisePropertyChanged("shaincd__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
        Public Property tanmatujyohos__r() As QueryResult
            Get
                ' Returns the stored list unchanged. If it is Nothing, it is written as a nil
                ' element because of IsNullable True.
                Return Me.tanmatujyohos__rField
            End Get
            Set
                Me.tanmatujyohos__rField = value
                Me.RaisePropertyChanged("tanmatujyohos__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
        Public Property tanmatusu__c() As System.Nullable(Of Double)
            Get
                ' The stored Double is returned as is. Converting it to a count needs an explicit
                ' conversion under Option Strict, for example CInt(4.0) gives 4.
                Return Me.tanmatusu__cField
            End Get
            Set
                Me.tanmatusu__cField = value
                Me.RaisePropertyChanged("tanmatusu__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tanmatusu__cSpecified() As Boolean
            Get
                Return Me.tanmatusu__cFieldSpecified
            End Get
            Set
                Me.tanmatusu__cFieldSpecified = value
                Me.RaisePropertyChanged("tanmatusu__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=52)>  _
        Public Property tatemonomei__c() As String
            Get
                Return Me.tatemonomei__cField
            End Get
            Set
                Me.tatemonomei__cField = value
                Me.RaisePropertyChanged("tatemonomei__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=53)>  _
        Public Property tax_kind__c() As String
            Get
                ' Free-form String with no list of allowed values enforced here. Any value
                ' assigned is written as given.
                Return Me.tax_kind__cField
            End Get
            Set
                Me.tax_kind__cField = value
                Me.RaisePropertyChanged("tax_kind__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=54)>  _
        Public Property tesuryomenjoflg__c() As System.Nullable(Of Boolean)
            Get
                ' Nullable Boolean. Whether it is written depends on tesuryomenjoflg__cSpecified,
                ' not on whether this holds a value.
                Return Me.tesuryomenjoflg__cField
            End Get
            Set
                Me.tesuryomenjoflg__cField = value
                Me.RaisePropertyChanged("tesuryomenjoflg__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tesuryomenjoflg__cSpecified() As Boolean
            Get
                Return Me.tesuryomenjoflg__cFieldSpecified
            End Get
            Set
                ' Setting the flag does not touch the stored Boolean. Clearing it hides the value
                ' from serialization without discarding it.
                Me.tesuryomenjoflg__cFieldSpecified = value
                Me.RaisePropertyChanged("tesuryomenjoflg__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=55)>  _
        Public Property todoufuken__c() As String
            Get
                Return Me.todoufuken__cField
            End Get
            Set
                Me.todoufuken__cField = value
                Me.RaisePropertyChanged("todoufuken__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=56)>  _
        Public Property tokki__c() As String
            Get
                ' tokki__c takes Order 56, the last position, so its element comes after every
                ' other element of this class.
                Return Me.tokki__cField
            End Get
            Set
                ' As in every setter here, the field is assigned first and the notification
                ' follows, with the name "tokki__c" matching the property exactly.
                Me.tokki__cField = value
                Me.RaisePropertyChanged("tokki__c")
            End Set
        End Property
    End Class
    
End Namespace
