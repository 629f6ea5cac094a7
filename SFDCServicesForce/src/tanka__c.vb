Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class tanka__c
    Inherits sObject
    
    ''' <summary>
    ''' Fields typed QueryResult, User, UserRecordAccess, Name or String are references and have no
    ''' Specified companion. A Nothing value is still written, as an empty element with
    ''' xsi:nil="true", because every matching property declares IsNullable:=true.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    ''' <summary>
    ''' The class is marked Serializable, so runtime serialization copies every private field here,
    ''' including the Specified flags. It bypasses the properties, so no change notification is
    ''' raised on that path.
    ''' </summary>
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' A Nullable value plus a Specified flag. The flag starts False, so a newly constructed object
    ''' omits this element until a caller or the deserializer sets the flag to True.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private historiesField As QueryResult
    
    ''' <summary>
    ''' This field can be True, False or Nothing. Only the companion flag below decides whether any
    ''' of the three states is sent.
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
    ''' This field holds an instance of the type Name, not text. It has no link to the String kept
    ''' in nameField above, even though a property named Name also exists.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' From here on, each Double or Boolean field again comes with its own Specified field, using
    ''' the same pairing as the standard fields above.
    ''' </summary>
    Private bpo__cField As System.Nullable(Of Double)
    
    Private bpo__cFieldSpecified As Boolean
    
    Private cancel__cField As System.Nullable(Of Double)
    
    Private cancel__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' This field is a String, unlike the numeric fields around it, so it needs no Specified flag.
    ''' Nothing is sent as a nil element, and an empty string is sent as an empty element.
    ''' </summary>
    Private capacity__cField As String
    
    Private cont_period__cField As System.Nullable(Of Double)
    
    Private cont_period__cFieldSpecified As Boolean
    
    Private contract_charge__cField As System.Nullable(Of Double)
    
    Private contract_charge__cFieldSpecified As Boolean
    
    Private disp_order__cField As System.Nullable(Of Double)
    
    Private disp_order__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' This field and start_date__cField are the only fields whose properties serialize with
    ''' DataType "date", so any time-of-day stored here is not sent.
    ''' </summary>
    Private end_date__cField As System.Nullable(Of Date)
    
    Private end_date__cFieldSpecified As Boolean
    
    Private failure_init__cField As System.Nullable(Of Double)
    
    Private failure_init__cFieldSpecified As Boolean
    
    Private failure_upd__cField As System.Nullable(Of Double)
    
    Private failure_upd__cFieldSpecified As Boolean
    
    Private isBpo__cField As System.Nullable(Of Boolean)
    
    Private isBpo__cFieldSpecified As Boolean
    
    Private kishu__cField As String
    
    Private kishu_ryaku__cField As String
    
    ''' <summary>
    ''' These QueryResult fields sit among the __c scalars. They are serialized as nested elements
    ''' in Order sequence, with no Specified flag.
    ''' </summary>
    Private korental_tanka__rField As QueryResult
    
    Private lost_init__cField As System.Nullable(Of Double)
    
    Private lost_init__cFieldSpecified As Boolean
    
    Private lost_upd__cField As System.Nullable(Of Double)
    
    Private lost_upd__cFieldSpecified As Boolean
    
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
    
    Private start_date__cField As System.Nullable(Of Date)
    
    Private start_date__cFieldSpecified As Boolean
    
    Private tanmatujyohos_b1__rField As QueryResult
    
    Private tanmatujyohos_b2__rField As QueryResult
    
    ''' <summary>
    ''' Order:=0 makes this the first element of the class's own members. XmlSerializer rejects a
    ''' type where some serialized members set Order and others do not, so any new property needs a
    ''' unique Order value too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            ' No equality check comes before the store, so assigning the same value again still
            ' reaches RaisePropertyChanged.
            Me.attachedContentDocumentsField = value
            ' The string passed must match the property name exactly. Renaming the property
            ' without editing this literal would report a name that no longer exists, and every
            ' setter below follows the same rule.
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
    
    ''' <summary>
    ''' Example: if CreatedDate is assigned but CreatedDateSpecified stays False, the serializer
    ''' leaves the element out entirely. If CreatedDateSpecified is True and CreatedDate is Nothing,
    ''' it writes an empty element with xsi:nil="true".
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
    ''' XmlIgnore keeps this flag from being written as an element of its own. XmlSerializer instead
    ''' links it to CreatedDate by the name pattern "CreatedDate" plus "Specified", so renaming
    ''' either property alone breaks the link.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
            ' Setting the flag raises its own change notification, separate from the one raised by
            ' CreatedDate. Setting both halves of a pair therefore produces two calls.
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
    ''' On reading, a present IsDeleted element sets IsDeletedSpecified to True. An absent element
    ''' leaves the value Nothing and the flag False.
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
    ''' The same XmlIgnore and name-pattern pairing as CreatedDateSpecified. Clearing the flag
    ''' suppresses the element even when IsDeleted holds a value.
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
    
    ''' <summary>
    ''' This uses the same value-plus-flag pairing. Dates here are serialized in full with time,
    ''' unlike end_date__c and start_date__c, which declare DataType "date".
    ''' </summary>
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
    ''' This is a plain String with IsNullable. A Nothing name is written as a nil element, not left
    ''' out.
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
    ''' This is typed as the Name class, and its only property-level link to the String property
    ''' Name is the shared identifier. Serialization writes whatever members that class exposes,
    ''' nested under an Owner element.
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
    ''' SystemModstamp is paired with SystemModstampSpecified and follows the same omit-when-False
    ''' rule as the other dates.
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
    ''' The property has the same name as its type, UserRecordAccess. The attribute still sets the
    ''' element name from the property, at Order 22.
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
    ''' Example: setting bpo__c to 3.5 and bpo__cSpecified to True writes a bpo__c element with 3.5.
    ''' Setting bpo__c to 3.5 alone writes nothing for this member.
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
    ''' The deserializer sets this flag to True when a bpo__c element arrives. An element carrying
    ''' 12 yields bpo__c = 12 and bpo__cSpecified = True.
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
    ''' No Specified companion exists here. Whether an element is sent depends only on IsNullable,
    ''' so Nothing is always sent as a nil element.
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
    ''' DataType "date" makes XmlSerializer write only the year, month and day of this value. A
    ''' value read back therefore has its time part at midnight, whatever time was stored before
    ''' sending.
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
    
    ''' <summary>
    ''' The value is omitted unless this flag is True, so assigning end_date__c alone does not send
    ''' a date.
    ''' </summary>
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
    ''' This is a three-state Boolean governed by isBpo__cSpecified. False with the flag set is sent
    ''' as false, while False without the flag is not sent.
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
    ''' This is a nested QueryResult at Order 35, between two String members and the lost_ numbers.
    ''' Moving it requires renumbering the Order values of the neighboring members.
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
    ''' rental_init__c and rental_upd__c are two independent Double values, each with its own
    ''' Specified flag. Setting one flag has no effect on the other.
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
    ''' Like end_date__c, this serializes as a date with no time-of-day. Any time component is lost
    ''' on a round trip.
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
    
    ''' <summary>
    ''' If the flag is False, start_date__c is left out of the XML even when it holds a value.
    ''' </summary>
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
    ''' tanmatujyohos_b1__r and tanmatujyohos_b2__r are separate QueryResult members with
    ''' consecutive Order values. They are written as two distinct elements.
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
    
    ''' <summary>
    ''' Order 46 is the last value used in this class, so a member appended after this one would
    ''' take 47.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property tanmatujyohos_b2__r() As QueryResult
        Get
            Return Me.tanmatujyohos_b2__rField
        End Get
        Set
            Me.tanmatujyohos_b2__rField = value
            Me.RaisePropertyChanged("tanmatujyohos_b2__r")
        End Set
    End Property
End Class
