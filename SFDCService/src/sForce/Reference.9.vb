' Defines two record types in the sobject enterprise SOAP namespace that XmlSerializer converts to
' and from XML elements. option_setting__c carries system fields, nested QueryResult sets, string
' ids beside related objects, and custom dates and flags. option_setting__History points back at
' an option_setting__c through Parent and ParentId. Both inherit sObject, and every property is a
' backing field whose setter stores the value and then calls the inherited RaisePropertyChanged
' with the property's own name. Each nullable value field has a Boolean Specified companion that
' decides whether its element is written, so a caller sending a value must set both.
Option Strict Off
Option Explicit On

Imports System

Namespace sForce
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.SerializableAttribute()>  _
    Partial Public Class option_setting__c
        Inherits sObject
        
        ''' <summary>
        ''' The fields are plain storage with no checks and no links between them. For example,
        ''' assigning bposvc__c leaves bposvc__r untouched, so the two can disagree until the caller
        ''' updates both. Because the class is marked Serializable, these private fields, not the
        ''' XML attributes on the properties, are what a formatter-based serializer captures.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        ''' <summary>
        ''' Like the other QueryResult fields, this stays Nothing until a caller or the deserializer
        ''' assigns it.
        ''' </summary>
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        Private createdByField As User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' XmlSerializer reads this flag through CreatedDateSpecified. While it is False, the
        ''' CreatedDate element is left out of the output even when createdDateField holds a value.
        ''' When reading, it becomes True only if the element was present.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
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
        
        ''' <summary>
        ''' Four string and object pairs follow: bposvc, bposvc_c, bposvc_new and bposvc_new_c. The
        ''' plain and _new pairs hold a tanka__c, and the two _c pairs hold a BPO_Price__c, so the
        ''' related types do not alternate as the names might suggest.
        ''' </summary>
        Private bposvc__cField As String
        
        Private bposvc__rField As tanka__c
        
        Private bposvc_c__cField As String
        
        Private bposvc_c__rField As BPO_Price__c
        
        Private bposvc_label__cField As String
        
        Private bposvc_new__cField As String
        
        Private bposvc_new__rField As tanka__c
        
        Private bposvc_new_c__cField As String
        
        Private bposvc_new_c__rField As BPO_Price__c
        
        Private change_date__cField As System.Nullable(Of Date)
        
        Private change_date__cFieldSpecified As Boolean
        
        Private end_date__cField As System.Nullable(Of Date)
        
        Private end_date__cFieldSpecified As Boolean
        
        Private isDelete__cField As System.Nullable(Of Boolean)
        
        Private isDelete__cFieldSpecified As Boolean
        
        Private kokyaku__cField As String
        
        Private kokyaku__rField As kokyaku__c
        
        Private start_date__cField As System.Nullable(Of Date)
        
        Private start_date__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' IsNullable:=True means a Nothing value is written as an empty element marked xsi:nil
        ''' rather than dropped. Order:=0 puts this first among this class's elements, after any
        ''' elements inherited from sObject. Once any member of a class uses Order, XmlSerializer
        ''' requires it on every serialized member, so a new property must get its own number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                Return Me.attachedContentDocumentsField
            End Get
            Set
                Me.attachedContentDocumentsField = value
                ' The notification comes after the assignment, so anything it triggers that reads
                ' the property sees the new value. It fires on every set, even when the new value
                ' equals the old one.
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
        ''' CreatedBy and CreatedById are independent fields, so assigning one never fills in or
        ''' clears the other.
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
        
        ''' <summary>
        ''' No DataType is given here, so XmlSerializer writes a full dateTime including the time of
        ''' day. This differs from the custom date properties further down.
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
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with CreatedDate
        ''' only by the name CreatedDate plus Specified. If either property is renamed, the pairing
        ''' is lost and the date element would then always be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' The flag and the date are set independently. Assigning CreatedDate while this
                ' stays False sends no CreatedDate element at all. Setting this True while the
                ' date is Nothing sends an element marked xsi:nil.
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
        ''' Three states are possible here: True, False or Nothing. IsDeletedSpecified separately
        ''' decides whether any of them reaches the output.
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
        ''' Same Specified pattern as CreatedDateSpecified, keyed to the IsDeleted name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsDeletedSpecified() As Boolean
            Get
                Return Me.isDeletedFieldSpecified
            End Get
            Set
                Me.isDeletedFieldSpecified = value
                ' The notification name carries the Specified suffix, so listeners see a flag
                ' change apart from a change to IsDeleted itself.
                Me.RaisePropertyChanged("IsDeletedSpecified")
            End Set
        End Property
        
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
        ''' Like CreatedDate, this keeps its time part on the wire and needs
        ''' LastModifiedDateSpecified set before it is sent.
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
        ''' LastReferencedDate and LastViewedDate follow the same pairing as LastModifiedDate, each
        ''' with its own Specified flag.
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
        ''' Reference-typed properties such as this string have no Specified flag. With
        ''' IsNullable:=True, a Name left as Nothing is still written as an xsi:nil element rather
        ''' than omitted, so an unset string is sent as an explicit empty value.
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
        ''' Notes and NotesAndAttachments are separate QueryResult slots; filling one does not
        ''' populate the other.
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
        ''' SystemModstamp uses the same dateTime-plus-Specified handling as the other system dates,
        ''' so its time part is preserved.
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
        
        ''' <summary>
        ''' The Order sequence keeps climbing through the custom properties, up to 35 on
        ''' start_date__c. Inserting a property in the middle means renumbering those after it so
        ''' the sequence still matches the element order expected on the wire.
        ''' </summary>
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
        ''' This holds the string side of the bposvc pair; bposvc__r holds the object side, and
        ''' neither setter updates the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property bposvc__c() As String
            Get
                Return Me.bposvc__cField
            End Get
            Set
                Me.bposvc__cField = value
                Me.RaisePropertyChanged("bposvc__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this to a tanka__c object does not copy any id into bposvc__c.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property bposvc__r() As tanka__c
            Get
                Return Me.bposvc__rField
            End Get
            Set
                Me.bposvc__rField = value
                Me.RaisePropertyChanged("bposvc__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property bposvc_c__c() As String
            Get
                Return Me.bposvc_c__cField
            End Get
            Set
                Me.bposvc_c__cField = value
                Me.RaisePropertyChanged("bposvc_c__c")
            End Set
        End Property
        
        ''' <summary>
        ''' This typed slot holds a BPO_Price__c, unlike bposvc__r just above, which holds a
        ''' tanka__c.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property bposvc_c__r() As BPO_Price__c
            Get
                Return Me.bposvc_c__rField
            End Get
            Set
                Me.bposvc_c__rField = value
                Me.RaisePropertyChanged("bposvc_c__r")
            End Set
        End Property
        
        ''' <summary>
        ''' bposvc_label__c has no related object beside it; it is a standalone string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property bposvc_label__c() As String
            Get
                Return Me.bposvc_label__cField
            End Get
            Set
                Me.bposvc_label__cField = value
                Me.RaisePropertyChanged("bposvc_label__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property bposvc_new__c() As String
            Get
                Return Me.bposvc_new__cField
            End Get
            Set
                Me.bposvc_new__cField = value
                Me.RaisePropertyChanged("bposvc_new__c")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the tanka__c side of the bposvc_new pair; its string partner is bposvc_new__c.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property bposvc_new__r() As tanka__c
            Get
                Return Me.bposvc_new__rField
            End Get
            Set
                Me.bposvc_new__rField = value
                Me.RaisePropertyChanged("bposvc_new__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property bposvc_new_c__c() As String
            Get
                Return Me.bposvc_new_c__cField
            End Get
            Set
                Me.bposvc_new_c__cField = value
                Me.RaisePropertyChanged("bposvc_new_c__c")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the BPO_Price__c side of the bposvc_new_c pair; its string partner is
        ''' bposvc_new_c__c.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property bposvc_new_c__r() As BPO_Price__c
            Get
                Return Me.bposvc_new_c__rField
            End Get
            Set
                Me.bposvc_new_c__rField = value
                Me.RaisePropertyChanged("bposvc_new_c__r")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType:="date" makes XmlSerializer write only the calendar day in xs:date form and
        ''' read it back with a midnight time. Any time part assigned here is therefore lost on a
        ''' round trip. end_date__c and start_date__c share this behavior, while the system dates
        ''' above keep their time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=30)>  _
        Public Property change_date__c() As System.Nullable(Of Date)
            Get
                Return Me.change_date__cField
            End Get
            Set
                Me.change_date__cField = value
                Me.RaisePropertyChanged("change_date__c")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is found by the name change_date__c plus Specified. It must be True for
        ''' change_date__c to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property change_date__cSpecified() As Boolean
            Get
                Return Me.change_date__cFieldSpecified
            End Get
            Set
                ' This setter only sets the flag and never checks change_date__cField. A True flag
                ' with no date produces an xsi:nil element instead of an omitted one.
                Me.change_date__cFieldSpecified = value
                Me.RaisePropertyChanged("change_date__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' end_date__c is also date-only; nothing here compares it with start_date__c, so an end
        ''' before the start is accepted as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=31)>  _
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
        ''' isDelete__c is a separate field from IsDeleted, differing in case and suffix. Setting
        ''' one leaves the other unchanged, and each has its own Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property isDelete__c() As System.Nullable(Of Boolean)
            Get
                Return Me.isDelete__cField
            End Get
            Set
                Me.isDelete__cField = value
                Me.RaisePropertyChanged("isDelete__c")
            End Set
        End Property
        
        ''' <summary>
        ''' While this is False, the isDelete__c element is omitted whatever value isDelete__cField
        ''' holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isDelete__cSpecified() As Boolean
            Get
                Return Me.isDelete__cFieldSpecified
            End Get
            Set
                Me.isDelete__cFieldSpecified = value
                Me.RaisePropertyChanged("isDelete__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the string side of the kokyaku pair; kokyaku__r holds the object side, and the
        ''' two are not synchronized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property kokyaku__c() As String
            Get
                Return Me.kokyaku__cField
            End Get
            Set
                Me.kokyaku__cField = value
                Me.RaisePropertyChanged("kokyaku__c")
            End Set
        End Property
        
        ''' <summary>
        ''' The property type is kokyaku__c while a String property of the same name sits just
        ''' above; the As clause here refers to the type, not that property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property kokyaku__r() As kokyaku__c
            Get
                Return Me.kokyaku__rField
            End Get
            Set
                Me.kokyaku__rField = value
                Me.RaisePropertyChanged("kokyaku__r")
            End Set
        End Property
        
        ''' <summary>
        ''' start_date__c is date-only like change_date__c, so only the calendar day survives
        ''' serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=35)>  _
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
                ' This is the last notification in option_setting__c; every setter in the class
                ' follows this store-then-notify order.
                Me.RaisePropertyChanged("start_date__cSpecified")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Partial Public Class option_setting__History
        Inherits sObject
        
        ''' <summary>
        ''' option_setting__History holds a Field string, Object-typed old and new values, and a
        ''' parent reference, with the same store-then-notify setters. CreatedBy is typed Name here
        ''' rather than User as in option_setting__c, so the two CreatedBy properties cannot be
        ''' assigned to each other as the same type.
        ''' </summary>
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Field is a plain string and is not checked against the properties of the parent type.
        ''' </summary>
        Private fieldField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Because the declared type is Object, XmlSerializer writes an xsi:type attribute naming
        ''' the runtime type and relies on it when reading back. A value whose type the serializer
        ''' cannot map makes serialization fail.
        ''' </summary>
        Private newValueField As Object
        
        Private oldValueField As Object
        
        ''' <summary>
        ''' Parent and parentIdField are independent; setting one never fills in the other.
        ''' </summary>
        Private parentField As option_setting__c
        
        Private parentIdField As String
        
        ''' <summary>
        ''' Order restarts at 0 because numbering is per class. This class's sequence runs from 0 to
        ''' 8.
        ''' </summary>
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
        ''' CreatedDateSpecified works here exactly as in option_setting__c, gating whether
        ''' CreatedDate is written.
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
        
        ''' <summary>
        ''' IsDeleted again has three states, with IsDeletedSpecified deciding whether the element
        ''' is written.
        ''' </summary>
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
        ''' NewValue and OldValue share the Object typing described above, so both carry an xsi:type
        ''' on the wire.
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
        ''' Holding an option_setting__c here means serializing a history object also serializes the
        ''' whole parent graph, including any QueryResult sets assigned to it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Parent() As option_setting__c
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        ''' <summary>
        ''' ParentId is a plain string with IsNullable:=True, so leaving it Nothing sends an
        ''' explicit xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property ParentId() As String
            Get
                Return Me.parentIdField
            End Get
            Set
                Me.parentIdField = value
                ' This notification closes the History class with the same store-then-notify order
                ' used by every other setter.
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
    End Class
End Namespace
