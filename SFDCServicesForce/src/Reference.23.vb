Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger step over these accessors. DesignerCategory "code" opens
''' the class in the code view rather than a designer. Serializable allows runtime serialization of
''' instances. XmlType puts the type's XML into the sforce enterprise namespace so that its elements
''' match the service schema.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ankenjyoho__c
    Inherits sObject
    
    ''' <summary>
    ''' Order fixes this element's place in the serialized sequence. Once any member uses Order,
    ''' XmlSerializer requires it on every serialized member, so a new property needs its own Order
    ''' value and later ones may need renumbering. IsNullable true writes a Nothing string as an
    ''' empty element marked xsi:nil rather than leaving it out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Appro_sche__c() As String
        Get
            ' The getter returns the backing field as stored, with no default applied, so it is
            ' Nothing until a caller or the deserializer sets it.
            Return Me.appro_sche__cField
        End Get
        Set
            ' The field is assigned before the notification, so a handler that reads the property
            ' back sees the new value. The setter does no equality check, so assigning the same
            ' value again still raises the event.
            Me.appro_sche__cField = value
            ' The name passed is a literal that must match the property name exactly. If the
            ' property is renamed without updating this string, listeners receive a name that no
            ' longer exists on the class.
            Me.RaisePropertyChanged("Appro_sche__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds a nested QueryResult rather than a scalar, so it is serialized as a complex child
    ''' element. Like the other reference-type members, it has no Specified partner, so Nothing is
    ''' written as an xsi:nil element and not omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" makes the serializer write and read only the calendar-date part as xs:date,
    ''' so any time of day on the assigned value is dropped on the wire. The Nullable wrapper lets
    ''' Nothing stand for a missing date.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=3)>  _
    Public Property Au_Date__c() As System.Nullable(Of Date)
        Get
            Return Me.au_Date__cField
        End Get
        Set
            Me.au_Date__cField = value
            Me.RaisePropertyChanged("Au_Date__c")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself, and XmlSerializer pairs it with Au_Date__c
    ''' through the Specified suffix. When the flag is False, the Au_Date__c element is skipped on
    ''' output even if a date is set. When an incoming document contains the element, the serializer
    ''' sets the flag to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Au_Date__cSpecified() As Boolean
        Get
            Return Me.au_Date__cFieldSpecified
        End Get
        Set
            ' Setting the flag does not touch the value, and setting the value does not set the
            ' flag. Sending a date therefore takes two assignments and raises two notifications,
            ' one for each property.
            Me.au_Date__cFieldSpecified = value
            Me.RaisePropertyChanged("Au_Date__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property Charge__c() As String
        Get
            Return Me.charge__cField
        End Get
        Set
            Me.charge__cField = value
            Me.RaisePropertyChanged("Charge__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Contract__c() As String
        Get
            Return Me.contract__cField
        End Get
        Set
            Me.contract__cField = value
            Me.RaisePropertyChanged("Contract__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Typed as a User object rather than an identifier. CreatedById carries the identifier as a
    ''' separate string, and the two are serialized independently with nothing here keeping them
    ''' consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
    ''' Unlike the date-typed members, this one has no DataType, so it is written as a full
    ''' xs:dateTime and keeps the time of day.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    ''' On a record read back, this flag shows whether CreatedDate was present. A Nothing value with
    ''' the flag False means the element is left out. A Nothing value with the flag True is written
    ''' as an element marked xsi:nil.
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
    ''' Cust_Name__c is a plain string and is paired with the Cust_Name__r object below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Cust_Name__c() As String
        Get
            Return Me.cust_Name__cField
        End Get
        Set
            Me.cust_Name__cField = value
            Me.RaisePropertyChanged("Cust_Name__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Carries a whole elite__c object. By the platform's naming, the __r member holds the related
    ''' record and the __c member the field value. Each can be filled or left Nothing on its own,
    ''' and neither setter updates the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property Cust_Name__r() As elite__c
        Get
            Return Me.cust_Name__rField
        End Get
        Set
            Me.cust_Name__rField = value
            Me.RaisePropertyChanged("Cust_Name__r")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=12)>  _
    Public Property Deli_Date__c() As System.Nullable(Of Date)
        Get
            Return Me.deli_Date__cField
        End Get
        Set
            Me.deli_Date__cField = value
            Me.RaisePropertyChanged("Deli_Date__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Deli_Date__cSpecified() As Boolean
        Get
            Return Me.deli_Date__cFieldSpecified
        End Get
        Set
            Me.deli_Date__cFieldSpecified = value
            Me.RaisePropertyChanged("Deli_Date__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A free string, as are the other members ending in Sts__c; no set of allowed values is
    ''' checked by this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Esti_Sts__c() As String
        Get
            Return Me.esti_Sts__cField
        End Get
        Set
            Me.esti_Sts__cField = value
            Me.RaisePropertyChanged("Esti_Sts__c")
        End Set
    End Property
    
    ''' <summary>
    ''' A three-state value: True, False or Nothing. While Excluded__cSpecified is False, none of
    ''' these reach the output, so an explicit False is sent only after the flag is set as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Excluded__c() As System.Nullable(Of Boolean)
        Get
            Return Me.excluded__cField
        End Get
        Set
            Me.excluded__cField = value
            Me.RaisePropertyChanged("Excluded__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Excluded__cSpecified() As Boolean
        Get
            Return Me.excluded__cFieldSpecified
        End Get
        Set
            Me.excluded__cFieldSpecified = value
            Me.RaisePropertyChanged("Excluded__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=15)>  _
    Public Property FC_Date__c() As System.Nullable(Of Date)
        Get
            Return Me.fC_Date__cField
        End Get
        Set
            Me.fC_Date__cField = value
            Me.RaisePropertyChanged("FC_Date__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FC_Date__cSpecified() As Boolean
        Get
            Return Me.fC_Date__cFieldSpecified
        End Get
        Set
            Me.fC_Date__cFieldSpecified = value
            Me.RaisePropertyChanged("FC_Date__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property FC__c() As String
        Get
            Return Me.fC__cField
        End Get
        Set
            Me.fC__cField = value
            Me.RaisePropertyChanged("FC__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property FRE__c() As String
        Get
            Return Me.fRE__cField
        End Get
        Set
            Me.fRE__cField = value
            Me.RaisePropertyChanged("FRE__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=19)>  _
    Public Property Filing_Man_Date__c() As System.Nullable(Of Date)
        Get
            Return Me.filing_Man_Date__cField
        End Get
        Set
            Me.filing_Man_Date__cField = value
            Me.RaisePropertyChanged("Filing_Man_Date__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Filing_Man_Date__cSpecified() As Boolean
        Get
            Return Me.filing_Man_Date__cFieldSpecified
        End Get
        Set
            Me.filing_Man_Date__cFieldSpecified = value
            Me.RaisePropertyChanged("Filing_Man_Date__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
    ''' IsDeleted follows the same nullable-plus-flag pairing as Excluded__c. A record built locally
    ''' therefore does not send it unless IsDeletedSpecified is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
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
    ''' LastModifiedBy is typed as User, the same as CreatedBy, with its identifier held separately
    ''' in LastModifiedById.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
    ''' Also a full xs:dateTime. If LastModifiedDateSpecified is left False on a record being sent,
    ''' the element stays out of the request.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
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
    ''' Stored as a nullable Double, so whole numbers and fractions alike are written as xs:double.
    ''' For example, assigning 3 while Lot_No__cSpecified is False writes nothing. Setting the flag
    ''' to True then emits the element with the value 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property Lot_No__c() As System.Nullable(Of Double)
        Get
            Return Me.lot_No__cField
        End Get
        Set
            Me.lot_No__cField = value
            Me.RaisePropertyChanged("Lot_No__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Lot_No__cSpecified() As Boolean
        Get
            Return Me.lot_No__cFieldSpecified
        End Get
        Set
            Me.lot_No__cFieldSpecified = value
            Me.RaisePropertyChanged("Lot_No__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property Man_Sts__c() As String
        Get
            Return Me.man_Sts__cField
        End Get
        Set
            Me.man_Sts__cField = value
            Me.RaisePropertyChanged("Man_Sts__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property Mo_Store__c() As String
        Get
            Return Me.mo_Store__cField
        End Get
        Set
            Me.mo_Store__cField = value
            Me.RaisePropertyChanged("Mo_Store__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property Model__c() As String
        Get
            Return Me.model__cField
        End Get
        Set
            Me.model__cField = value
            Me.RaisePropertyChanged("Model__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Name is a string with no length or format check here; any text, including an empty string,
    ''' is written as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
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
    ''' Notes and NotesAndAttachments are separate QueryResult members, and each is serialized as
    ''' its own child element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property Notice__c() As String
        Get
            Return Me.notice__cField
        End Get
        Set
            Me.notice__cField = value
            Me.RaisePropertyChanged("Notice__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property Num_term__c() As System.Nullable(Of Double)
        Get
            Return Me.num_term__cField
        End Get
        Set
            Me.num_term__cField = value
            Me.RaisePropertyChanged("Num_term__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Num_term__cSpecified() As Boolean
        Get
            Return Me.num_term__cFieldSpecified
        End Get
        Set
            Me.num_term__cFieldSpecified = value
            Me.RaisePropertyChanged("Num_term__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Owner is typed as Name, a different class from the User used by CreatedBy and
    ''' LastModifiedBy. OwnerId stays a string, so code that handles owners and creators together
    ''' cannot treat them as one type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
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
    ''' ProcessInstances and ProcessSteps are independent QueryResult members; this class neither
    ''' fills nor relates them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
            Me.RaisePropertyChanged("ProcessSteps")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property Prog_Sts__c() As String
        Get
            Return Me.prog_Sts__cField
        End Get
        Set
            Me.prog_Sts__cField = value
            Me.RaisePropertyChanged("Prog_Sts__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property ProjectX__c() As String
        Get
            Return Me.projectX__cField
        End Get
        Set
            Me.projectX__cField = value
            Me.RaisePropertyChanged("ProjectX__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=40)>  _
    Public Property Req_Date__c() As System.Nullable(Of Date)
        Get
            Return Me.req_Date__cField
        End Get
        Set
            Me.req_Date__cField = value
            Me.RaisePropertyChanged("Req_Date__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Req_Date__cSpecified() As Boolean
        Get
            Return Me.req_Date__cFieldSpecified
        End Get
        Set
            Me.req_Date__cFieldSpecified = value
            Me.RaisePropertyChanged("Req_Date__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property Req_List__c() As String
        Get
            Return Me.req_List__cField
        End Get
        Set
            Me.req_List__cField = value
            Me.RaisePropertyChanged("Req_List__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
    Public Property Req_User__c() As String
        Get
            Return Me.req_User__cField
        End Get
        Set
            Me.req_User__cField = value
            Me.RaisePropertyChanged("Req_User__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property Site__c() As String
        Get
            Return Me.site__cField
        End Get
        Set
            Me.site__cField = value
            Me.RaisePropertyChanged("Site__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
    Public Property Sorting__c() As String
        Get
            Return Me.sorting__cField
        End Get
        Set
            Me.sorting__cField = value
            Me.RaisePropertyChanged("Sorting__c")
        End Set
    End Property
    
    ''' <summary>
    ''' This member is a String with no DataType and no Specified flag. Its text goes out and comes
    ''' back exactly as given, with no date parsing or formatting by the serializer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property Spec_Date__c() As String
        Get
            Return Me.spec_Date__cField
        End Get
        Set
            Me.spec_Date__cField = value
            Me.RaisePropertyChanged("Spec_Date__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as xs:dateTime like CreatedDate, and paired with SystemModstampSpecified by the
    ''' same rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=47)>  _
    Public Property Term_Time__c() As System.Nullable(Of Double)
        Get
            Return Me.term_Time__cField
        End Get
        Set
            Me.term_Time__cField = value
            Me.RaisePropertyChanged("Term_Time__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Term_Time__cSpecified() As Boolean
        Get
            Return Me.term_Time__cFieldSpecified
        End Get
        Set
            Me.term_Time__cFieldSpecified = value
            Me.RaisePropertyChanged("Term_Time__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Total__c is stored on its own and is not derived from Lot_No__c, Num_term__c or
    ''' Term_Time__c. A caller that wants a computed total must set it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=48)>  _
    Public Property Total__c() As System.Nullable(Of Double)
        Get
            Return Me.total__cField
        End Get
        Set
            Me.total__cField = value
            Me.RaisePropertyChanged("Total__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Total__cSpecified() As Boolean
        Get
            Return Me.total__cFieldSpecified
        End Get
        Set
            Me.total__cFieldSpecified = value
            Me.RaisePropertyChanged("Total__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The property shares its name with its type, UserRecordAccess, and is serialized as a complex
    ''' element like the other object members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
    Public Property Work_Sts__c() As String
        Get
            Return Me.work_Sts__cField
        End Get
        Set
            Me.work_Sts__cField = value
            Me.RaisePropertyChanged("Work_Sts__c")
        End Set
    End Property
    
    ''' <summary>
    ''' With no ElementName given, the element name is the property name exactly as written. So the
    ''' lowercase memo__c here is the tag on the wire, and because XML matching is case-sensitive,
    ''' renaming any property also changes its element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
    Public Property memo__c() As String
        Get
            Return Me.memo__cField
        End Get
        Set
            Me.memo__cField = value
            Me.RaisePropertyChanged("memo__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Backing fields for the properties above. Object and string fields start as Nothing on a new
    ''' instance. Writing a field directly skips the change notification, which only the property
    ''' setters raise.
    ''' </summary>
    Private appro_sche__cField As String
    
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private au_Date__cField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Every Specified flag defaults to False, so each value-type element of a freshly built record
    ''' is left out of the output until its flag is set.
    ''' </summary>
    Private au_Date__cFieldSpecified As Boolean
    
    Private charge__cField As String
    
    Private combinedAttachmentsField As QueryResult
    
    Private contract__cField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private cust_Name__cField As String
    
    Private cust_Name__rField As elite__c
    
    Private deli_Date__cField As System.Nullable(Of Date)
    
    Private deli_Date__cFieldSpecified As Boolean
    
    Private esti_Sts__cField As String
    
    Private excluded__cField As System.Nullable(Of Boolean)
    
    Private excluded__cFieldSpecified As Boolean
    
    Private fC_Date__cField As System.Nullable(Of Date)
    
    Private fC_Date__cFieldSpecified As Boolean
    
    Private fC__cField As String
    
    Private fRE__cField As String
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private filing_Man_Date__cField As System.Nullable(Of Date)
    
    Private filing_Man_Date__cFieldSpecified As Boolean
    
    Private historiesField As QueryResult
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' The four Double fields, like the date and Boolean fields, wrap their type in Nullable so
    ''' that "no value" can be kept apart from zero.
    ''' </summary>
    Private lot_No__cField As System.Nullable(Of Double)
    
    Private lot_No__cFieldSpecified As Boolean
    
    Private man_Sts__cField As String
    
    Private mo_Store__cField As String
    
    Private model__cField As String
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private notice__cField As String
    
    Private num_term__cField As System.Nullable(Of Double)
    
    Private num_term__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' ownerField holds a Name instance, not a User, matching the Owner property type.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private prog_Sts__cField As String
    
    Private projectX__cField As String
    
    Private req_Date__cField As System.Nullable(Of Date)
    
    Private req_Date__cFieldSpecified As Boolean
    
    Private req_List__cField As String
    
    Private req_User__cField As String
    
    Private site__cField As String
    
    Private sorting__cField As String
    
    Private spec_Date__cField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private term_Time__cField As System.Nullable(Of Double)
    
    Private term_Time__cFieldSpecified As Boolean
    
    Private total__cField As System.Nullable(Of Double)
    
    Private total__cFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    Private work_Sts__cField As String
    
    ''' <summary>
    ''' Last backing field; it matches Order 51, the final element of the sequence starting at 0.
    ''' </summary>
    Private memo__cField As String
End Class

''' <summary>
''' A history row that also inherits sObject. Its element Order values run from 0 to 8 and are
''' numbered independently of ankenjyoho__c.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ankenjyoho__History
    Inherits sObject
    
    ''' <summary>
    ''' Here CreatedBy is typed as Name, while on ankenjyoho__c it is a User. Code handling both
    ''' classes must not assume the same type.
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
    
    ''' <summary>
    ''' CreatedDate here is also written as xs:dateTime and is gated by CreatedDateSpecified.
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
    ''' Field is a plain string, and nothing in this class checks it against the property names of
    ''' ankenjyoho__c.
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
    
    ''' <summary>
    ''' Declared as Object so that a value of any type can be held. XmlSerializer writes an xsi:type
    ''' attribute recording the runtime type of a non-null value and uses that attribute on reading
    ''' to choose what to create. With Option Strict Off, implicit conversions from this Object
    ''' compile but can fail at run time if the held type does not convert.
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
    ''' Paired with NewValue, but the two are independent objects: they may hold different runtime
    ''' types, or one may be Nothing while the other is set.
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
    ''' Nests a full ankenjyoho__c, so serializing a history row also serializes every populated
    ''' member of that parent, including its QueryResult collections.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As ankenjyoho__c
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    ''' <summary>
    ''' String counterpart of Parent. Neither setter updates the other, so a caller that needs both
    ''' must fill both.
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
    
    ''' <summary>
    ''' Backing fields for the history row. The two flags start False as in ankenjyoho__c, and the
    ''' two Object fields accept any value the setters pass in.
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
    
    Private parentField As ankenjyoho__c
    
    Private parentIdField As String
End Class
