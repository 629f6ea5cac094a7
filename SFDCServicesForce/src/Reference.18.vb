' Declares four record classes derived from sObject whose XML serialization attributes fix their
' shape, so instances can be read from or written to SOAP XML in the enterprise sObject namespace.
' Every public property reads and writes one private backing field. Every setter stores the value
' first and then passes the property's own name to the inherited RaisePropertyChanged. Element
' Order values fix the sequence in which XmlSerializer writes and expects elements, and each
' nullable date or boolean is paired with an XmlIgnore'd Specified flag that decides whether its
' element is emitted at all. The three __History classes share one layout of creator, field name,
' old and new values and parent, differing only in the type of Parent.
Option Strict On
Option Explicit On



<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class option_history__c
    Inherits sObject
    
    ''' <summary>
    ''' Each QueryResult-typed field holds a whole nested result set as one object. It stays Nothing
    ''' until a caller or the deserializer assigns it, and assigning it touches no other field.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' createdByField holds a User object while createdByIdField holds a string. The two are stored
    ''' separately and nothing in this class keeps them in step, so a caller changing the creator
    ''' has to set both itself.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Starts as Nothing, but this value alone does not decide whether the element is written;
    ''' createdDateFieldSpecified controls that.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' False by default, so a freshly built object leaves CreatedDate out of the XML even after a
    ''' date is assigned, until CreatedDateSpecified is set True. On deserialization XmlSerializer
    ''' sets it True when the element is present.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    ''' <summary>
    ''' Three-state: Nothing, True or False. isDeletedFieldSpecified decides whether the element
    ''' appears, independently of which of the three values is held.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain string with no Specified partner, so its presence in the XML depends only on the value
    ''' and the IsNullable setting on its property.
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
    ''' This field and the other two date fields declared after it are written as xs:date by their
    ''' properties, so only the calendar date survives a round trip.
    ''' </summary>
    Private bat_change_fin_date__cField As System.Nullable(Of Date)
    
    Private bat_change_fin_date__cFieldSpecified As Boolean
    
    Private bat_change_req_date__cField As System.Nullable(Of Date)
    
    Private bat_change_req_date__cFieldSpecified As Boolean
    
    Private option_name__cField As String
    
    Private option_use_date__cField As System.Nullable(Of Date)
    
    Private option_use_date__cFieldSpecified As Boolean
    
    Private status__cField As String
    
    Private tanmatujyoho__cField As String
    
    ''' <summary>
    ''' Object-typed partner of the string in tanmatujyoho__cField. The two are separate storage,
    ''' and neither setter updates the other.
    ''' </summary>
    Private tanmatujyoho__rField As tanmatujyoho__c
    
    ''' <summary>
    ''' Order:=0 places this element first. Once any member uses Order, XmlSerializer requires an
    ''' explicit Order on every serialized member of the class, so a new property needs one too, and
    ''' renumbering changes the element sequence expected on input.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            ' The field is assigned before RaisePropertyChanged runs, so anything that call
            ' triggers and that reads AttachedContentDocuments back sees the new value. Swapping
            ' the two lines would expose the old one.
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true means a Nothing value is written as an empty element marked xsi:nil rather
    ''' than being left out, and such an element reads back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            ' There is no comparison with the old value, so assigning the same object again still
            ' calls RaisePropertyChanged.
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
    ''' CreatedBy is typed User in this class, whereas the __History classes below type their
    ''' CreatedBy as Name, so a value cannot be copied directly from one kind to the other.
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
    ''' Without a DataType setting this Date is written with both date and time, unlike the
    ''' DataType:="date" properties further down, which drop the time part.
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
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer instead matches the name
    ''' pattern of CreatedDate plus Specified and uses the flag to decide whether CreatedDate is
    ''' written, so renaming either property breaks that link without any error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
            ' The flag raises its own notification under the name CreatedDateSpecified, separate
            ' from CreatedDate's. Setting the date does not set this flag, so callers must set
            ' both.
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
    ''' With IsDeletedSpecified False nothing is written, whatever IsDeleted holds. With the flag
    ''' True and IsDeleted False the element is written as false. With the flag True and IsDeleted
    ''' Nothing it is written as nil.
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
    ''' Same Specified pattern as CreatedDateSpecified; if this property is renamed away from
    ''' IsDeleted plus Specified, IsDeleted loses its presence control.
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
    ''' Order:=8 keeps LastModifiedBy right after IsDeleted. IsDeletedSpecified carries no Order
    ''' because XmlIgnore removes it from the element sequence.
    ''' </summary>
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
    
    ''' <summary>
    ''' Stored apart from LastModifiedBy just as CreatedById is stored apart from CreatedBy. The
    ''' string and the User object can disagree.
    ''' </summary>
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
    ''' Full date and time value; it is emitted only when LastModifiedDateSpecified is True.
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
            ' Setting this True without assigning LastModifiedDate writes the element as nil,
            ' because the date property is marked IsNullable.
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Strings need no Specified flag. Nothing is written as an xsi:nil element and an empty string
    ''' as an empty element, so the two stay distinguishable in the XML.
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
    
    ''' <summary>
    ''' Notes and NotesAndAttachments are separate QueryResult fields. Filling one leaves the other
    ''' Nothing.
    ''' </summary>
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
    
    ''' <summary>
    ''' ProcessInstances and ProcessSteps are independent QueryResult values at Order 14 and 15;
    ''' swapping their Order numbers would swap their positions in the XML.
    ''' </summary>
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
    ''' Full date and time like CreatedDate; its presence in the XML is governed by
    ''' SystemModstampSpecified.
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
    ''' The property shares its name with its type UserRecordAccess. Order 17 is the last element
    ''' before the date-only fields begin at 18.
    ''' </summary>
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
    ''' DataType:="date" makes XmlSerializer write only the calendar date as xs:date, dropping the
    ''' time of day. Two values on the same day but at different times serialize identically, and
    ''' both read back at midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=18)>  _
    Public Property bat_change_fin_date__c() As System.Nullable(Of Date)
        Get
            Return Me.bat_change_fin_date__cField
        End Get
        Set
            Me.bat_change_fin_date__cField = value
            Me.RaisePropertyChanged("bat_change_fin_date__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Still required for bat_change_fin_date__c to be written at all. The date-only DataType does
    ''' not change the Specified rule.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property bat_change_fin_date__cSpecified() As Boolean
        Get
            Return Me.bat_change_fin_date__cFieldSpecified
        End Get
        Set
            Me.bat_change_fin_date__cFieldSpecified = value
            Me.RaisePropertyChanged("bat_change_fin_date__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same date-only handling as bat_change_fin_date__c, one position later in the element order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=19)>  _
    Public Property bat_change_req_date__c() As System.Nullable(Of Date)
        Get
            Return Me.bat_change_req_date__cField
        End Get
        Set
            Me.bat_change_req_date__cField = value
            Me.RaisePropertyChanged("bat_change_req_date__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property bat_change_req_date__cSpecified() As Boolean
        Get
            Return Me.bat_change_req_date__cFieldSpecified
        End Get
        Set
            ' Raised under the flag's own name; the date and its flag produce two separate
            ' notifications when both are set.
            Me.bat_change_req_date__cFieldSpecified = value
            Me.RaisePropertyChanged("bat_change_req_date__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain string at Order 20, placed between the two date-only pairs; inserting a member here
    ''' means renumbering everything after it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property option_name__c() As String
        Get
            Return Me.option_name__cField
        End Get
        Set
            Me.option_name__cField = value
            Me.RaisePropertyChanged("option_name__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Third date-only property. Any time component assigned here is lost when written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=21)>  _
    Public Property option_use_date__c() As System.Nullable(Of Date)
        Get
            Return Me.option_use_date__cField
        End Get
        Set
            Me.option_use_date__cField = value
            Me.RaisePropertyChanged("option_use_date__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property option_use_date__cSpecified() As Boolean
        Get
            Return Me.option_use_date__cFieldSpecified
        End Get
        Set
            ' Must be set True alongside option_use_date__c for the date to reach the XML.
            Me.option_use_date__cFieldSpecified = value
            Me.RaisePropertyChanged("option_use_date__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Free string with no checking in the setter; any value, including Nothing, is stored as
    ''' given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property status__c() As String
        Get
            Return Me.status__cField
        End Get
        Set
            Me.status__cField = value
            Me.RaisePropertyChanged("status__c")
        End Set
    End Property
    
    ''' <summary>
    ''' The string form; tanmatujyoho__r below holds a tanmatujyoho__c object, and the two are
    ''' written as separate elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property tanmatujyoho__c() As String
        Get
            Return Me.tanmatujyoho__cField
        End Get
        Set
            Me.tanmatujyoho__cField = value
            Me.RaisePropertyChanged("tanmatujyoho__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Last element, Order 24. The type of this property has the same name as the string property
    ''' above it, and setting either one leaves the other unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property tanmatujyoho__r() As tanmatujyoho__c
        Get
            Return Me.tanmatujyoho__rField
        End Get
        Set
            Me.tanmatujyoho__rField = value
            Me.RaisePropertyChanged("tanmatujyoho__r")
        End Set
    End Property
End Class

<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class mm_kamoku__History
    Inherits sObject
    
    ''' <summary>
    ''' In the history classes CreatedBy is typed Name, not User as in option_history__c.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' NewValue and OldValue are typed Object so one history record can carry values of any field
    ''' type. XmlSerializer writes the runtime type as an xsi:type attribute and can handle only
    ''' types it knows how to map, so assigning an unmappable object makes serialization fail.
    ''' </summary>
    Private newValueField As Object
    
    Private oldValueField As Object
    
    ''' <summary>
    ''' The mm_kamoku__c object and parentIdField are stored separately; setting Parent does not
    ''' fill ParentId or the reverse.
    ''' </summary>
    Private parentField As mm_kamoku__c
    
    Private parentIdField As String
    
    ''' <summary>
    ''' Order restarts at 0 in each class; numbering is per class, not shared with option_history__c
    ''' above.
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
    ''' Field is a plain string naming what changed. It is not checked against NewValue or OldValue,
    ''' so any pairing a caller sets is kept as given.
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
            ' Stored as given, with no conversion, so the runtime type the caller assigns is the
            ' one the serializer sees.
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
    ''' Order:=7 puts Parent before ParentId, so input XML with these two elements in the other
    ''' order does not match this layout.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As mm_kamoku__c
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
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

<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class kokyaku__History
    Inherits sObject
    
    ''' <summary>
    ''' Same layout as mm_kamoku__History; only parentField's type, kokyaku__c, differs.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' These two Object fields have no Specified flags; with IsNullable on their properties,
    ''' Nothing is written as nil.
    ''' </summary>
    Private newValueField As Object
    
    Private oldValueField As Object
    
    Private parentField As kokyaku__c
    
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
    ''' Both history classes use the same CreatedDate plus CreatedDateSpecified pairing, so a copied
    ''' record needs both values copied to keep its date in the XML.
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
    ''' Typed kokyaku__c, so a kokyaku__History cannot hold a mm_kamoku__c or kittinganken__c
    ''' parent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As kokyaku__c
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            ' As in every setter here, the field is already updated when ParentId is passed to
            ' RaisePropertyChanged.
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
End Class

<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class kittinganken__History
    Inherits sObject
    
    ''' <summary>
    ''' Third history class with the identical member list; a change to one history layout has to be
    ''' repeated in the other two to keep them alike.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private newValueField As Object
    
    Private oldValueField As Object
    
    Private parentField As kittinganken__c
    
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
    ''' Left False, this keeps IsDeleted out of the XML even when IsDeleted holds True.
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
            ' OldValue sits at Order 6, directly after NewValue, so the old value follows the new
            ' one in the XML.
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
            Me.RaisePropertyChanged("OldValue")
        End Set
    End Property
    
    ''' <summary>
    ''' Typed kittinganken__c. Setting it does not change ParentId, which remains whatever was
    ''' assigned last.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As kittinganken__c
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            ' Final setter of the file; like the rest, it raises the notification with no check on
            ' the value.
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
End Class
