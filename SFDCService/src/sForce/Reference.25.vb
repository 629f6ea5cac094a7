' Defines two XML-serializable record classes, Device__c and Device__History, both deriving from
' sObject and typed in the urn:sobject.enterprise.soap.sforce.com namespace so XmlSerializer can
' turn SOAP message elements into objects and back. Each property wraps one private backing field,
' and its setter stores the value and then calls RaisePropertyChanged with the property's own
' name, so any listener hears about every assignment. Value-typed properties are Nullable and
' paired with a Boolean ...Specified property that XmlSerializer checks to decide whether the
' element is written at all. Device__History points back to a Device__c through both Parent and
' ParentId.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
    Partial Public Class Device__c
        Inherits sObject
        
        ''' <summary>
        ''' First of several QueryResult fields that hold related child record sets; each stays
        ''' Nothing until a caller or the deserializer assigns it, so code reading them must allow
        ''' for Nothing.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' The related User object and the createdByIdField string below are stored separately, and
        ''' setting one never updates or checks the other, so they can disagree if only one is
        ''' assigned.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Nullable so a missing or nil element can be told apart from a real value; the Boolean
        ''' after it controls whether the element is serialized at all.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Defaults to False, so the CreatedDate element is left out of serialized output until
        ''' this flag is set, even when createdDateField holds a value.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        Private historiesField As QueryResult
        
        ''' <summary>
        ''' Plain string with no Specified flag: reference-typed fields need none, because a Nothing
        ''' value is written as a nil element.
        ''' </summary>
        Private iMEI_ExternalID__cField As String
        
        ''' <summary>
        ''' Three states are possible here: Nothing, True or False; together with its Specified flag
        ''' the element can also be omitted entirely.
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
        ''' The lot number as a string, kept independently of the Lot__c object in lotNo__rField;
        ''' nothing here keeps the two consistent.
        ''' </summary>
        Private lotNo__cField As String
        
        Private lotNo__rField As Lot__c
        
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        ''' <summary>
        ''' Same string-and-object pairing as the lot fields: productName__rField holds a
        ''' ProductMaster__c object, and the two are assigned independently.
        ''' </summary>
        Private productName__cField As String
        
        Private productName__rField As ProductMaster__c
        
        ''' <summary>
        ''' Like the other timestamps this is a full Date with time of day, unlike the custom date
        ''' fields further down, which are written as date only.
        ''' </summary>
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private telNo__cField As String
        
        Private userRecordAccessField As UserRecordAccess
        
        ''' <summary>
        ''' Start of the custom fields whose names begin in lower case; XmlSerializer uses the
        ''' property name as the element name, so their case must match the incoming XML exactly.
        ''' </summary>
        Private denpyoNumber__cField As String
        
        Private haisosakimeisyo__cField As String
        
        Private haisosakitantosyame__cField As String
        
        Private haisosakiyubinnumber__cField As String
        
        Private haisousakijyusyo__cField As String
        
        Private iccid__cField As String
        
        ''' <summary>
        ''' Date-only field: its property carries DataType "date", so any time-of-day part is
        ''' dropped when written, and reading yields a Date at midnight.
        ''' </summary>
        Private jyuryoubi__cField As System.Nullable(Of Date)
        
        Private jyuryoubi__cFieldSpecified As Boolean
        
        Private kakuninbi__cField As System.Nullable(Of Date)
        
        Private kakuninbi__cFieldSpecified As Boolean
        
        Private kakuninsya__cField As String
        
        ''' <summary>
        ''' The only Double field in the class; like the dates it needs a Specified flag because
        ''' Double is a value type.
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
        
        ''' <summary>
        ''' Held as free text; no set of allowed values is enforced anywhere in this class.
        ''' </summary>
        Private status__cField As String
        
        Private syukkabi__cField As System.Nullable(Of Date)
        
        Private syukkabi__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbers fix the element sequence in the XML, counting up from 0 through the
        ''' serialized properties; once any member of a class uses Order, XmlSerializer requires
        ''' every serialized member of that class to have one, so a new property needs the next
        ''' number too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                Return Me.attachedContentDocumentsField
            End Get
            Set
                ' The field is assigned before the notification so a listener reading the property
                ' inside its handler already sees the new value.
                Me.attachedContentDocumentsField = value
                ' Raised on every assignment, even when the value is unchanged, because no
                ' comparison is made first.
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
        ''' IsNullable True means a Nothing value is written as an element marked xsi:nil rather
        ''' than being left out.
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
        ''' Assigning a value here does not set CreatedDateSpecified; a caller that wants the date
        ''' sent must set both, or the element is omitted.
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
        ''' XmlIgnore keeps this flag out of the XML itself; XmlSerializer still finds it by the
        ''' name pattern CreatedDate plus Specified and uses it to skip or write CreatedDate, and
        ''' sets it to True when the element appears during reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' The flag gets its own change notification, separate from the one raised for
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
        ''' The notification string is a literal, so renaming this property without changing
        ''' "IMEI_ExternalID__c" would report the old name to listeners.
        ''' </summary>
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
        ''' With IsDeletedSpecified True and this set to Nothing, the element is written with
        ''' xsi:nil; with the flag False the element does not appear at all.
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
        
        ''' <summary>
        ''' Same Specified pattern as CreatedDateSpecified; its name must stay exactly IsDeleted
        ''' plus Specified for XmlSerializer to pair them.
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
        
        ''' <summary>
        ''' A full timestamp; like every Nullable property here it is only sent when
        ''' LastModifiedDateSpecified is True.
        ''' </summary>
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
        ''' Uses the same value-plus-flag pair as the other timestamps; setting one never changes
        ''' the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' Defaults to False, so LastReferencedDate is not written unless a caller or the
        ''' deserializer sets this flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' Element 15 holds the lot number as text; the object form follows at element 16 and is
        ''' not derived from it.
        ''' </summary>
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
        ''' Holds a whole Lot__c object; assigning it leaves LotNo__c unchanged, and the reverse is
        ''' also true.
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
        ''' A plain string property; as with every property here the element name comes from the
        ''' property name, so renaming it changes the XML contract.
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
        
        ''' <summary>
        ''' Text value paired with the ProductMaster__c object in ProductName__r; a caller must keep
        ''' them in step if both are sent.
        ''' </summary>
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
        ''' Serialized as a nested ProductMaster__c element, or as an xsi:nil element when Nothing.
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
        
        ''' <summary>
        ''' Timestamp with a Specified partner like the others; reading a message that contains the
        ''' element sets both the value and SystemModstampSpecified.
        ''' </summary>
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
        ''' Last of the Specified flags for the built-in timestamps; the custom date fields below
        ''' each have their own.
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
        ''' The property shares its name with its type UserRecordAccess, which Visual Basic allows;
        ''' inside this class the bare name can refer to either, so the type may need qualifying if
        ''' used here.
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
        ''' Order 27 continues the numbering straight after UserRecordAccess, so the lower-case
        ''' custom fields are written after all the capitalized ones.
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
        ''' DataType "date" makes XmlSerializer read and write only the calendar date, so a value
        ''' set at 15:30 on some day is sent as that day alone and comes back at midnight.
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
        ''' Must be set to True by the caller before jyuryoubi__c is sent; assigning jyuryoubi__c
        ''' alone leaves this False.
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
        ''' Date-only like jyuryoubi__c, with the same need to set its Specified flag separately.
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
        
        ''' <summary>
        ''' Text field with no Specified flag; Nothing is written as a nil element.
        ''' </summary>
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
        ''' No DataType is given, so XmlSerializer writes this Double in the standard XML double
        ''' format.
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
        ''' Controls whether lot__c appears in output; True with a Nothing value gives a nil
        ''' element.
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
        ''' Date-only; its time part is lost on serialization just as for the other custom date
        ''' fields.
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
        
        ''' <summary>
        ''' Default False, so sagyoutyubi__c is omitted from output until this is set.
        ''' </summary>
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
        
        ''' <summary>
        ''' Plain text property at Order 38, between the two date fields sagyoutyubi__c and
        ''' setteibi__c.
        ''' </summary>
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
        ''' Same date-only handling and Specified pairing as jyuryoubi__c.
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
        
        ''' <summary>
        ''' Paired with setteibi__c by name; renaming either breaks the pairing without any compile
        ''' error.
        ''' </summary>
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
        ''' Text property; nothing in the class limits its values.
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
        ''' Date-only custom field; only sent when siwakebi__cSpecified is True.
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
        
        ''' <summary>
        ''' Set to True by XmlSerializer when a siwakebi__c element is read, including a nil one.
        ''' </summary>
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
        ''' Text field at Order 42; the class does not restrict or check its contents.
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
        ''' Highest Order number in Device__c; a new serialized property would take Order 44.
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
        ''' Last Specified flag in Device__c; like the rest it raises its own change notification on
        ''' every set.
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
    
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
    Partial Public Class Device__History
        Inherits sObject
        
        ''' <summary>
        ''' Typed as Name rather than User as in Device__c, so the creator here is deserialized into
        ''' that type.
        ''' </summary>
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the name of the changed field as text; nothing here checks it against Device__c's
        ''' properties.
        ''' </summary>
        Private fieldField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Typed Object so it can carry values of different kinds; XmlSerializer writes an xsi:type
        ''' naming the runtime type and reads back whatever type the incoming xsi:type names.
        ''' </summary>
        Private newValueField As Object
        
        Private oldValueField As Object
        
        ''' <summary>
        ''' Parent is a full Device__c object, kept separately from parentIdField; setting one does
        ''' not fill or check the other.
        ''' </summary>
        Private parentField As Device__c
        
        Private parentIdField As String
        
        ''' <summary>
        ''' Order numbering restarts at 0 because each class has its own element sequence.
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
        ''' The property name Field becomes the element name, so this element is written as Field.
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
        
        ''' <summary>
        ''' Same Nullable-plus-Specified pattern as in Device__c; assigning a value does not set
        ''' IsDeletedSpecified.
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
        
        ''' <summary>
        ''' Defaults to False, so IsDeleted is omitted from output until a caller or the
        ''' deserializer sets this.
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
        ''' Because the type is Object, a caller reading this must check the runtime type before
        ''' casting.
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
        ''' Mirrors NewValue: any type may appear, and Nothing is written as an xsi:nil element
        ''' because IsNullable is True.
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
        ''' A Device__c nested here serializes all of its own elements too, so a fully filled parent
        ''' makes the message larger.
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
        ''' The last element of Device__History at Order 8; it is stored independently of Parent, so
        ''' both must be set if both are to be sent.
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
