' Holds one seikyumeisai__c record as it moves through the Salesforce enterprise SOAP API, so that
' XmlSerializer can read and write it as elements in the urn:sobject.enterprise.soap.sforce.com
' namespace. Each public property wraps one private backing field. Every setter stores the value
' and then calls RaisePropertyChanged with the property's own name, so bound listeners hear of
' each assignment. The XmlElement Order values 0 through 46 fix the sequence of this class's
' elements. Nullable value properties are paired with an XmlIgnore'd Specified flag that decides
' whether the element is written at all, so callers must set both halves of each pair.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class seikyumeisai__c
    Inherits sObject
    
    ''' <summary>
    ''' Backing field for AttachedContentDocuments. The enterprise API returns child relationship
    ''' rows as a QueryResult, which is why this and the other QueryResult fields are typed that
    ''' way; each holds whatever the caller or the deserializer last assigned.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Holds the related User record, while createdByIdField holds the id as a string. The two are
    ''' stored separately, and assigning one never updates the other.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' The flag in createdDateFieldSpecified, not whether this Nullable has a value, decides if
    ''' CreatedDate appears in outgoing XML.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private historiesField As QueryResult
    
    ''' <summary>
    ''' Nullable(Of Boolean), so three states can be held: True, False and Nothing.
    ''' IsDeletedSpecified separately controls whether any of them is sent.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    ''' <summary>
    ''' Same value-plus-flag pairing as createdDateField. A value set here without setting
    ''' systemModstampFieldSpecified stays off the wire.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    Private billable_usage__cField As String
    
    Private billing_name__cField As String
    
    Private capacity__cField As String
    
    ''' <summary>
    ''' Numeric custom fields are held as Nullable(Of Double), whatever scale the server uses, so
    ''' whole counts also arrive as Double.
    ''' </summary>
    Private kaisensu__cField As System.Nullable(Of Double)
    
    Private kaisensu__cFieldSpecified As Boolean
    
    Private kishu__cField As String
    
    Private kris_ac__cField As String
    
    ''' <summary>
    ''' The related billing_cd__c record for the lookup whose id string sits in kris_ac__cField. The
    ''' two fields are independent, so they can disagree if only one is changed.
    ''' </summary>
    Private kris_ac__rField As billing_cd__c
    
    Private mm_kamoku__cField As String
    
    ''' <summary>
    ''' The related record for mm_kamoku__cField, kept apart from the id string in the same way as
    ''' kris_ac__rField.
    ''' </summary>
    Private mm_kamoku__rField As mm_kamoku__c
    
    Private r_billingCd__cField As String
    
    Private r_billingTiming__cField As String
    
    Private r_customerId__cField As String
    
    Private remaining__cField As System.Nullable(Of Double)
    
    Private remaining__cFieldSpecified As Boolean
    
    Private remarks__cField As String
    
    Private result_billing_king__cField As String
    
    Private result_contractmonth__cField As System.Nullable(Of Double)
    
    Private result_contractmonth__cFieldSpecified As Boolean
    
    Private result_control__cField As String
    
    Private result_cost_kbn__cField As String
    
    Private result_fee_kbn__cField As String
    
    Private result_gross__cField As String
    
    Private result_orderno__cField As String
    
    ''' <summary>
    ''' Carries only a calendar date on the wire, because its property is serialized with DataType
    ''' "date".
    ''' </summary>
    Private result_serviceend__cField As System.Nullable(Of Date)
    
    Private result_serviceend__cFieldSpecified As Boolean
    
    Private result_supply__cField As String
    
    Private seikyujyoho__cField As String
    
    ''' <summary>
    ''' The related seikyu__c record paired with the id string in seikyujyoho__cField. Neither
    ''' setter touches the other field.
    ''' </summary>
    Private seikyujyoho__rField As seikyu__c
    
    Private seikyukingaku__cField As System.Nullable(Of Double)
    
    Private seikyukingaku__cFieldSpecified As Boolean
    
    Private tanka__cField As System.Nullable(Of Double)
    
    Private tanka__cFieldSpecified As Boolean
    
    Private tanmatushurui__cField As String
    
    ''' <summary>
    ''' Order:=0 makes this the first element this class writes. XmlSerializer requires every
    ''' serialized member of a class to carry an Order once any member does, so a new property needs
    ''' its own number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' Returns the stored reference itself. Changing the returned QueryResult's contents
            ' changes this record without any property-change notification.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            ' Raised on every assignment, even when the new value equals the old one, because the
            ' setter does no comparison first.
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
    ''' IsNullable:=true means a Nothing value is written as an empty element marked xsi:nil="true"
    ''' rather than left out.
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
    ''' Id strings have no Specified partner. Leaving this as Nothing still produces a nil element,
    ''' because of IsNullable.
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
    ''' With no DataType given, this Date goes out as an xs:dateTime, keeping the time of day,
    ''' unlike result_serviceend__c.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Assigning here leaves CreatedDateSpecified unchanged. Setting only CreatedDate sends
            ' nothing until the flag is also set to True.
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the name
    ''' CreatedDate plus "Specified": when the flag is False the element is skipped on write, and on
    ''' read the flag is set to True when the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' This notification names the flag property, so listeners see flag changes as separate
            ' events from value changes.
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
    ''' When IsDeletedSpecified is True and this value is Nothing, the element is written as nil.
    ''' When the flag is False, the element is omitted whatever the value.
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
    ''' Renaming IsDeleted or this property would silently break the name-based pairing, and the
    ''' element would then always be written.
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
    
    ''' <summary>
    ''' A String with IsNullable. An empty string is written as an empty element, while Nothing is
    ''' written as xsi:nil, and the two reach the server differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
            Me.RaisePropertyChanged("NotesAndAttachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    ''' <summary>
    ''' Order values keep climbing through the standard fields into the custom ones, which is why
    ''' the custom fields start at 19.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
    ''' Same pairing rule as CreatedDate. Until SystemModstampSpecified is True, the serializer
    ''' leaves this element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
    ''' The property shares its name with its type UserRecordAccess, which Visual Basic allows. The
    ''' element name comes from the property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
    ''' Custom fields ending in __c that are typed String carry their values as plain text, with no
    ''' conversion or checking in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property billable_usage__c() As String
        Get
            Return Me.billable_usage__cField
        End Get
        Set
            Me.billable_usage__cField = value
            Me.RaisePropertyChanged("billable_usage__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property billing_name__c() As String
        Get
            Return Me.billing_name__cField
        End Get
        Set
            Me.billing_name__cField = value
            Me.RaisePropertyChanged("billing_name__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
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
    ''' A Nullable Double written in XmlConvert form. For example, 2 is sent as "2", but only when
    ''' kaisensu__cSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property kaisensu__c() As System.Nullable(Of Double)
        Get
            Return Me.kaisensu__cField
        End Get
        Set
            ' For example, setting kaisensu__c to 3 while kaisensu__cSpecified stays False yields
            ' XML with no kaisensu__c element at all.
            Me.kaisensu__cField = value
            Me.RaisePropertyChanged("kaisensu__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag partner for kaisensu__c, excluded from the XML and read by XmlSerializer's Specified
    ''' naming rule.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property kishu__c() As String
        Get
            Return Me.kishu__cField
        End Get
        Set
            Me.kishu__cField = value
            Me.RaisePropertyChanged("kishu__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the lookup id string. The matching related record lives in kris_ac__r.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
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
    ''' Typed as billing_cd__c. When a query returns the related record, it fills this property, not
    ''' kris_ac__c.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property kris_ac__r() As billing_cd__c
        Get
            Return Me.kris_ac__rField
        End Get
        Set
            ' Assigning a record here leaves kris_ac__c as it was. Code that builds an update must
            ' set the id string itself if that is what the server reads.
            Me.kris_ac__rField = value
            Me.RaisePropertyChanged("kris_ac__r")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property mm_kamoku__c() As String
        Get
            Return Me.mm_kamoku__cField
        End Get
        Set
            Me.mm_kamoku__cField = value
            Me.RaisePropertyChanged("mm_kamoku__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Related-record partner of mm_kamoku__c, with Order 27 directly after its id string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property mm_kamoku__r() As mm_kamoku__c
        Get
            Return Me.mm_kamoku__rField
        End Get
        Set
            ' Raises the "mm_kamoku__r" notification only. Listeners watching mm_kamoku__c get
            ' nothing from this assignment.
            Me.mm_kamoku__rField = value
            Me.RaisePropertyChanged("mm_kamoku__r")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property r_billingCd__c() As String
        Get
            Return Me.r_billingCd__cField
        End Get
        Set
            Me.r_billingCd__cField = value
            Me.RaisePropertyChanged("r_billingCd__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property r_billingTiming__c() As String
        Get
            Return Me.r_billingTiming__cField
        End Get
        Set
            Me.r_billingTiming__cField = value
            Me.RaisePropertyChanged("r_billingTiming__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property r_customerId__c() As String
        Get
            Return Me.r_customerId__cField
        End Get
        Set
            Me.r_customerId__cField = value
            Me.RaisePropertyChanged("r_customerId__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with remaining__cSpecified. A Nothing value with the flag set to True sends a nil
    ''' element, while the flag set to False sends none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property remaining__c() As System.Nullable(Of Double)
        Get
            Return Me.remaining__cField
        End Get
        Set
            Me.remaining__cField = value
            Me.RaisePropertyChanged("remaining__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True by the caller whenever remaining__c should reach the server. Setting
    ''' remaining__c does not do this.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property remarks__c() As String
        Get
            Return Me.remarks__cField
        End Get
        Set
            Me.remarks__cField = value
            Me.RaisePropertyChanged("remarks__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property result_billing_king__c() As String
        Get
            Return Me.result_billing_king__cField
        End Get
        Set
            Me.result_billing_king__cField = value
            Me.RaisePropertyChanged("result_billing_king__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Numeric Nullable(Of Double) with a Specified partner, following the same two-step rule as
    ''' kaisensu__c.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property result_contractmonth__c() As System.Nullable(Of Double)
        Get
            Return Me.result_contractmonth__cField
        End Get
        Set
            Me.result_contractmonth__cField = value
            Me.RaisePropertyChanged("result_contractmonth__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property result_contractmonth__cSpecified() As Boolean
        Get
            Return Me.result_contractmonth__cFieldSpecified
        End Get
        Set
            Me.result_contractmonth__cFieldSpecified = value
            Me.RaisePropertyChanged("result_contractmonth__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property result_control__c() As String
        Get
            Return Me.result_control__cField
        End Get
        Set
            Me.result_control__cField = value
            Me.RaisePropertyChanged("result_control__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property result_cost_kbn__c() As String
        Get
            Return Me.result_cost_kbn__cField
        End Get
        Set
            Me.result_cost_kbn__cField = value
            Me.RaisePropertyChanged("result_cost_kbn__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property result_fee_kbn__c() As String
        Get
            Return Me.result_fee_kbn__cField
        End Get
        Set
            Me.result_fee_kbn__cField = value
            Me.RaisePropertyChanged("result_fee_kbn__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property result_gross__c() As String
        Get
            Return Me.result_gross__cField
        End Get
        Set
            Me.result_gross__cField = value
            Me.RaisePropertyChanged("result_gross__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property result_orderno__c() As String
        Get
            Return Me.result_orderno__cField
        End Get
        Set
            Me.result_orderno__cField = value
            Me.RaisePropertyChanged("result_orderno__c")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" makes XmlSerializer write only the year, month and day, and drop any time of
    ''' day. On read, the value comes back at midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=40)>  _
    Public Property result_serviceend__c() As System.Nullable(Of Date)
        Get
            Return Me.result_serviceend__cField
        End Get
        Set
            ' Any time part stored here survives in memory, but it is lost on the next
            ' serialization, because of DataType "date".
            Me.result_serviceend__cField = value
            Me.RaisePropertyChanged("result_serviceend__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag partner for result_serviceend__c. Without it set to True, the date is not sent even
    ''' when it has a value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property result_serviceend__cSpecified() As Boolean
        Get
            Return Me.result_serviceend__cFieldSpecified
        End Get
        Set
            Me.result_serviceend__cFieldSpecified = value
            Me.RaisePropertyChanged("result_serviceend__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property result_supply__c() As String
        Get
            Return Me.result_supply__cField
        End Get
        Set
            Me.result_supply__cField = value
            Me.RaisePropertyChanged("result_supply__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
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
    ''' Related seikyu__c record for the seikyujyoho__c id string, filled by the deserializer when a
    ''' query includes the relationship.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
    Public Property seikyujyoho__r() As seikyu__c
        Get
            Return Me.seikyujyoho__rField
        End Get
        Set
            Me.seikyujyoho__rField = value
            Me.RaisePropertyChanged("seikyujyoho__r")
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Double whose XML presence is governed by seikyukingaku__cSpecified. The value alone
    ''' does not put it on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
    Public Property seikyukingaku__c() As System.Nullable(Of Double)
        Get
            Return Me.seikyukingaku__cField
        End Get
        Set
            Me.seikyukingaku__cField = value
            Me.RaisePropertyChanged("seikyukingaku__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True by XmlSerializer on read when the seikyukingaku__c element was present, so
    ''' callers can tell "absent" from "present but nil".
    ''' </summary>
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
    ''' Same Double-plus-flag pairing as seikyukingaku__c. Both must be set to send a value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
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
    ''' Order 46 is the last element number used. A property added after this one would take 47 to
    ''' keep the sequence in step with the schema.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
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
