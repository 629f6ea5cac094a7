' Defines three data classes, Device__c, Device__History and DeclinedEventRelation. Each derives
' from sObject and is mapped by XmlSerializer onto the urn:sobject.enterprise.soap.sforce.com
' namespace. Each class keeps every value in a private backing field behind a property: the getter
' returns the field, and the setter stores the value and then calls the inherited
' RaisePropertyChanged with the property's name. The Order arguments fix the element sequence on
' the wire. Every nullable value-type property is paired with an XmlIgnore'd Specified flag that
' decides whether the serializer writes it at all. Device__History points back to Device__c
' through Parent, so a filled Parent nests a whole Device__c inside each history element.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.SerializableAttribute()>  _
Partial Public Class Device__c
    Inherits sObject
    
    ''' <summary>
    ''' Device__c does no validation and sets no defaults beyond the type defaults. A new instance
    ''' has Nothing in every string, reference and nullable field and False in every Specified flag.
    ''' This field, like the other QueryResult fields, only changes through its setter; the class
    ''' never builds, fills or pages these result sets itself.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' XmlSerializer links this flag to createdDateField by the Specified naming pattern. While it
    ''' is False, the CreatedDate element is left out on write, and on read the serializer sets it
    ''' True when the element is present. Assigning CreatedDate alone leaves this flag untouched, so
    ''' a caller that wants the date sent must also set CreatedDateSpecified to True.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private historiesField As QueryResult
    
    Private iMEI_ExternalID__cField As String
    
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
    ''' lotNo__cField holds a string and lotNo__rField holds a Lot__c object, and they are stored
    ''' independently. Neither setter touches the other field, so a caller that changes one must
    ''' keep the pair consistent itself.
    ''' </summary>
    Private lotNo__cField As String
    
    Private lotNo__rField As Lot__c
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    ''' <summary>
    ''' Same independent pairing as the LotNo fields: a string here and a ProductMaster__c object in
    ''' productName__rField, with no link maintained between them.
    ''' </summary>
    Private productName__cField As String
    
    Private productName__rField As ProductMaster__c
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private telNo__cField As String
    
    Private userRecordAccessField As UserRecordAccess
    
    Private denpyoNumber__cField As String
    
    Private haisosakimeisyo__cField As String
    
    Private haisosakitantosyame__cField As String
    
    Private haisosakiyubinnumber__cField As String
    
    Private haisousakijyusyo__cField As String
    
    Private iccid__cField As String
    
    Private jyuryoubi__cField As System.Nullable(Of Date)
    
    Private jyuryoubi__cFieldSpecified As Boolean
    
    Private kakuninbi__cField As System.Nullable(Of Date)
    
    Private kakuninbi__cFieldSpecified As Boolean
    
    Private kakuninsya__cField As String
    
    ''' <summary>
    ''' The only numeric field in this class, a Nullable(Of Double) with its own Specified flag.
    ''' XmlSerializer formats doubles culture-invariantly, so 3 is written as the text 3 and 2.5 as
    ''' 2.5, whatever the machine's locale.
    ''' </summary>
    Private lot__cField As System.Nullable(Of Double)
    
    Private lot__cFieldSpecified As Boolean
    
    Private sagyoutyubi__cField As System.Nullable(Of Date)
    
    Private sagyoutyubi__cFieldSpecified As Boolean
    
    Private seteisya__cField As String
    
    Private setteibi__cField As System.Nullable(Of Date)
    
    Private setteibi__cFieldSpecified As Boolean
    
    Private sintyoku__cField As String
    
    Private siwakebi__cField As System.Nullable(Of Date)
    
    Private siwakebi__cFieldSpecified As Boolean
    
    Private status__cField As String
    
    Private syukkabi__cField As System.Nullable(Of Date)
    
    Private syukkabi__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' IsNullable:=true makes the serializer write a Nothing value as an element carrying
    ''' xsi:nil="true" instead of dropping it, so unset reference properties still appear in the
    ''' output. Order:=0 puts this element first among this class's own elements; elements of the
    ''' inherited type are written before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' Returns the stored reference itself, so changes a caller makes through the returned
            ' QueryResult are changes to this record's data.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            ' The notification fires after the field is stored, and it fires on every assignment,
            ' even when the new value equals the old one, because the setter makes no comparison.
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
    ''' No DataType is given, so the value is written as a full xs:dateTime including the time,
    ''' unlike the date-only custom fields further down. If CreatedDateSpecified is True while the
    ''' value is Nothing, the serializer writes an xsi:nil element.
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
    ''' XmlIgnore keeps the flag itself off the wire; it only steers whether CreatedDate is written.
    ''' Its setter raises its own notification under the name CreatedDateSpecified, so listeners see
    ''' flag changes separately from value changes.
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
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
            Me.RaisePropertyChanged("Histories")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property IMEI_ExternalID__c() As String
        Get
            Return Me.iMEI_ExternalID__cField
        End Get
        Set
            Me.iMEI_ExternalID__cField = value
            Me.RaisePropertyChanged("IMEI_ExternalID__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds three states in memory, True, False and Nothing. What reaches the wire depends on
    ''' IsDeletedSpecified, exactly as CreatedDate depends on its flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
    ''' Same Specified pairing as CreatedDateSpecified; LastModifiedDate is written only while this
    ''' is True.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property LotNo__c() As String
        Get
            Return Me.lotNo__cField
        End Get
        Set
            Me.lotNo__cField = value
            Me.RaisePropertyChanged("LotNo__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Holding a whole Lot__c here means that writing this record also writes every element of that
    ''' object, nested inside the LotNo__r element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property LotNo__r() As Lot__c
        Get
            Return Me.lotNo__rField
        End Get
        Set
            Me.lotNo__rField = value
            Me.RaisePropertyChanged("LotNo__r")
        End Set
    End Property
    
    ''' <summary>
    ''' Name sits at Order 17, so it is written after LotNo__r at 16 and before Notes at 18.
    ''' XmlSerializer requires an Order on every serialized member of a class once any member has
    ''' one, so a new property here needs its own Order value and the values after it may have to
    ''' shift.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property ProductName__c() As String
        Get
            Return Me.productName__cField
        End Get
        Set
            Me.productName__cField = value
            Me.RaisePropertyChanged("ProductName__c")
        End Set
    End Property
    
    ''' <summary>
    ''' As with LotNo__r, a ProductMaster__c set here is serialized in full inside this element,
    ''' separately from the ProductName__c string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property ProductName__r() As ProductMaster__c
        Get
            Return Me.productName__rField
        End Get
        Set
            Me.productName__rField = value
            Me.RaisePropertyChanged("ProductName__r")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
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
    ''' SystemModstamp is omitted from output while this flag is False, even if a value has been
    ''' assigned.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property TelNo__c() As String
        Get
            Return Me.telNo__cField
        End Get
        Set
            Me.telNo__cField = value
            Me.RaisePropertyChanged("TelNo__c")
        End Set
    End Property
    
    ''' <summary>
    ''' The property has the same name as its type. The As clause still names the type, and the
    ''' setter notifies under the property's name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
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
    ''' From here on, property names start in lower case. The element names on the wire use exactly
    ''' that casing, and XML names are case-sensitive, so changing the case of one of these
    ''' properties changes the element it reads and writes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property denpyoNumber__c() As String
        Get
            Return Me.denpyoNumber__cField
        End Get
        Set
            Me.denpyoNumber__cField = value
            Me.RaisePropertyChanged("denpyoNumber__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property haisosakimeisyo__c() As String
        Get
            Return Me.haisosakimeisyo__cField
        End Get
        Set
            Me.haisosakimeisyo__cField = value
            Me.RaisePropertyChanged("haisosakimeisyo__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property haisosakitantosyame__c() As String
        Get
            Return Me.haisosakitantosyame__cField
        End Get
        Set
            Me.haisosakitantosyame__cField = value
            Me.RaisePropertyChanged("haisosakitantosyame__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property haisosakiyubinnumber__c() As String
        Get
            Return Me.haisosakiyubinnumber__cField
        End Get
        Set
            Me.haisosakiyubinnumber__cField = value
            Me.RaisePropertyChanged("haisosakiyubinnumber__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property haisousakijyusyo__c() As String
        Get
            Return Me.haisousakijyusyo__cField
        End Get
        Set
            Me.haisousakijyusyo__cField = value
            Me.RaisePropertyChanged("haisousakijyusyo__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property iccid__c() As String
        Get
            Return Me.iccid__cField
        End Get
        Set
            Me.iccid__cField = value
            Me.RaisePropertyChanged("iccid__c")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType:="date" makes the serializer write only the date part as xs:date text, in
    ''' year-month-day form. Any time of day in the value is not sent, and a value read back has a
    ''' midnight time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=33)>  _
    Public Property jyuryoubi__c() As System.Nullable(Of Date)
        Get
            Return Me.jyuryoubi__cField
        End Get
        Set
            Me.jyuryoubi__cField = value
            Me.RaisePropertyChanged("jyuryoubi__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Same pairing as CreatedDateSpecified: jyuryoubi__c is written only while this flag is True,
    ''' and a read sets it when the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property jyuryoubi__cSpecified() As Boolean
        Get
            Return Me.jyuryoubi__cFieldSpecified
        End Get
        Set
            Me.jyuryoubi__cFieldSpecified = value
            Me.RaisePropertyChanged("jyuryoubi__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only like jyuryoubi__c, so only the calendar day survives a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=34)>  _
    Public Property kakuninbi__c() As System.Nullable(Of Date)
        Get
            Return Me.kakuninbi__cField
        End Get
        Set
            Me.kakuninbi__cField = value
            Me.RaisePropertyChanged("kakuninbi__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kakuninbi__cSpecified() As Boolean
        Get
            Return Me.kakuninbi__cFieldSpecified
        End Get
        Set
            Me.kakuninbi__cFieldSpecified = value
            Me.RaisePropertyChanged("kakuninbi__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property kakuninsya__c() As String
        Get
            Return Me.kakuninsya__cField
        End Get
        Set
            Me.kakuninsya__cField = value
            Me.RaisePropertyChanged("kakuninsya__c")
        End Set
    End Property
    
    ''' <summary>
    ''' lot__c is Order 36, between kakuninsya__c at 35 and sagyoutyubi__c at 37. Its Specified flag
    ''' has no Order because it is XmlIgnore'd and never serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property lot__c() As System.Nullable(Of Double)
        Get
            Return Me.lot__cField
        End Get
        Set
            Me.lot__cField = value
            Me.RaisePropertyChanged("lot__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Without this flag set to True, a lot__c value of 0 or any other number is silently left out
    ''' of the request.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lot__cSpecified() As Boolean
        Get
            Return Me.lot__cFieldSpecified
        End Get
        Set
            Me.lot__cFieldSpecified = value
            Me.RaisePropertyChanged("lot__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Another xs:date field; the time part of the assigned value is dropped on write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=37)>  _
    Public Property sagyoutyubi__c() As System.Nullable(Of Date)
        Get
            Return Me.sagyoutyubi__cField
        End Get
        Set
            Me.sagyoutyubi__cField = value
            Me.RaisePropertyChanged("sagyoutyubi__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sagyoutyubi__cSpecified() As Boolean
        Get
            Return Me.sagyoutyubi__cFieldSpecified
        End Get
        Set
            Me.sagyoutyubi__cFieldSpecified = value
            Me.RaisePropertyChanged("sagyoutyubi__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property seteisya__c() As String
        Get
            Return Me.seteisya__cField
        End Get
        Set
            Me.seteisya__cField = value
            Me.RaisePropertyChanged("seteisya__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as date only, and governed by setteibi__cSpecified like the other nullable dates.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=39)>  _
    Public Property setteibi__c() As System.Nullable(Of Date)
        Get
            Return Me.setteibi__cField
        End Get
        Set
            Me.setteibi__cField = value
            Me.RaisePropertyChanged("setteibi__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property setteibi__cSpecified() As Boolean
        Get
            Return Me.setteibi__cFieldSpecified
        End Get
        Set
            Me.setteibi__cFieldSpecified = value
            Me.RaisePropertyChanged("setteibi__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Any string is stored as given, including an empty one; only Nothing produces the nil
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property sintyoku__c() As String
        Get
            Return Me.sintyoku__cField
        End Get
        Set
            Me.sintyoku__cField = value
            Me.RaisePropertyChanged("sintyoku__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only, with siwakebi__cSpecified deciding whether it is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=41)>  _
    Public Property siwakebi__c() As System.Nullable(Of Date)
        Get
            Return Me.siwakebi__cField
        End Get
        Set
            Me.siwakebi__cField = value
            Me.RaisePropertyChanged("siwakebi__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property siwakebi__cSpecified() As Boolean
        Get
            Return Me.siwakebi__cFieldSpecified
        End Get
        Set
            Me.siwakebi__cFieldSpecified = value
            Me.RaisePropertyChanged("siwakebi__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A plain string with no check on its contents; whatever is assigned is written unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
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
    ''' The last ordered element of Device__c at Order 43, written as xs:date like the other custom
    ''' date fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=43)>  _
    Public Property syukkabi__c() As System.Nullable(Of Date)
        Get
            Return Me.syukkabi__cField
        End Get
        Set
            Me.syukkabi__cField = value
            Me.RaisePropertyChanged("syukkabi__c")
        End Set
    End Property
    
    ''' <summary>
    ''' As with the other flags, setting syukkabi__c alone does not cause it to be sent; this must
    ''' be True too.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property syukkabi__cSpecified() As Boolean
        Get
            Return Me.syukkabi__cFieldSpecified
        End Get
        Set
            Me.syukkabi__cFieldSpecified = value
            Me.RaisePropertyChanged("syukkabi__cSpecified")
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.SerializableAttribute()>  _
Partial Public Class Device__History
    Inherits sObject
    
    ''' <summary>
    ''' Device__History holds a string Field, two Object-typed values, and a Device__c linked
    ''' through both Parent and ParentId. CreatedBy is typed as Name here rather than as User as in
    ''' Device__c, so creator values cannot simply be exchanged between the two classes.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Declared as Object, so this field can hold a value of any runtime type, and how it is
    ''' serialized depends on that type rather than on this declaration.
    ''' </summary>
    Private newValueField As Object
    
    Private oldValueField As Object
    
    ''' <summary>
    ''' parentField and parentIdField are independent, like the __c and __r pairs in Device__c.
    ''' Setting one leaves the other as it was.
    ''' </summary>
    Private parentField As Device__c
    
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
    
    ''' <summary>
    ''' Order 3 places Field directly after CreatedDate at 2. The CreatedDateSpecified flag between
    ''' them takes no Order because it is not serialized.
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
    ''' IsDeleted is written only while this is True; a read sets it when the element is present.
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
    ''' Because the declared type is Object, the serializer writes the value with an xsi:type
    ''' attribute naming its runtime type. Only types it can map, such as strings, numbers, dates
    ''' and Boolean, can be written. On read, the xsi:type in the incoming XML decides which type
    ''' the property receives.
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
    
    ''' <summary>
    ''' Handled like NewValue and independent of it. Either may be Nothing, which is written as a
    ''' nil element because IsNullable is true.
    ''' </summary>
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
    ''' A Device__c assigned here is written out in full, including any QueryResult children it
    ''' holds, nested inside the Parent element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As Device__c
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    ''' <summary>
    ''' ParentId is the last ordered element, at Order 8. It stays as assigned even if Parent is
    ''' later replaced with a different Device__c.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.SerializableAttribute()>  _
Partial Public Class DeclinedEventRelation
    Inherits sObject
    
    ''' <summary>
    ''' DeclinedEventRelation follows the same field, property and Specified pattern. It links to an
    ''' [Event] object with an EventId string and to a Name object with a RelationId string, and
    ''' none of these pairs are kept in sync by the class.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' The type name is bracketed because Event is a Visual Basic keyword; the brackets only escape
    ''' it in source.
    ''' </summary>
    Private eventField As [Event]
    
    Private eventIdField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private relationField As Name
    
    Private relationIdField As String
    
    Private respondedDateField As System.Nullable(Of Date)
    
    Private respondedDateFieldSpecified As Boolean
    
    Private responseField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private typeField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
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
    ''' Brackets escape the Event keyword only in source. The XML element name and the notification
    ''' string passed to RaisePropertyChanged are both the plain word Event.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property [Event]() As [Event]
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
            Me.RaisePropertyChanged("Event")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property EventId() As String
        Get
            Return Me.eventIdField
        End Get
        Set
            Me.eventIdField = value
            Me.RaisePropertyChanged("EventId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    ''' Controls whether IsDeleted appears on the wire, independently of whether the value itself is
    ''' True, False or Nothing.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
    ''' Typed as Name, like Device__History.CreatedBy. Any object assigned is serialized in full
    ''' inside the Relation element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Relation() As Name
        Get
            Return Me.relationField
        End Get
        Set
            Me.relationField = value
            Me.RaisePropertyChanged("Relation")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property RelationId() As String
        Get
            Return Me.relationIdField
        End Get
        Set
            Me.relationIdField = value
            Me.RaisePropertyChanged("RelationId")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a full xs:dateTime because no DataType is given, and written only while
    ''' RespondedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property RespondedDate() As System.Nullable(Of Date)
        Get
            Return Me.respondedDateField
        End Get
        Set
            Me.respondedDateField = value
            Me.RaisePropertyChanged("RespondedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RespondedDateSpecified() As Boolean
        Get
            Return Me.respondedDateFieldSpecified
        End Get
        Set
            Me.respondedDateFieldSpecified = value
            Me.RaisePropertyChanged("RespondedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Free text with no validation; Nothing is written as a nil element, and an empty string as an
    ''' empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Response() As String
        Get
            Return Me.responseField
        End Get
        Set
            Me.responseField = value
            Me.RaisePropertyChanged("Response")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
    ''' Setting SystemModstamp without this flag leaves the value out of the output entirely.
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
    
    ''' <summary>
    ''' Type is the last element of this class, at Order 14. Its string is stored and written
    ''' unchanged, and its setter notifies under the name Type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
End Class
