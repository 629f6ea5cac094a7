' Represents one record of a Salesforce custom object as a data class that XmlSerializer writes
' into and reads from enterprise SOAP API messages, under the XML namespace set on the type. Each
' private field backs one public property, and every setter stores the value before passing the
' property's own name to RaisePropertyChanged, which is inherited from sObject. Each of the ten
' Nullable properties has a companion XmlIgnore Boolean ending in Specified, and that flag alone
' decides whether the element is written, so a caller sending a value must set both. Serialized
' properties carry Order values from 0 to 46, and XmlSerializer emits elements in that sequence.
Option Strict On
Option Explicit On


Namespace sForce
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class seikyumeisai__c
        Inherits sObject
        
        ''' <summary>
        ''' Nine fields in this class are typed QueryResult, from this one through
        ''' processStepsField, and they hold nested result sets attached to the record; none has a
        ''' Specified flag, so a Nothing value is written as a nil element.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' CreatedBy and CreatedById are stored separately, and nothing in this class keeps them in
        ''' step: setting one leaves the other as it was.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' An empty Nullable here means no date is held, but whether the element is sent is decided
        ''' only by createdDateFieldSpecified, never by HasValue.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Starts False like every Boolean field, so a new instance omits CreatedDate from outgoing
        ''' XML until the flag is set; XmlSerializer sets it to True when it reads a CreatedDate
        ''' element.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        Private historiesField As QueryResult
        
        ''' <summary>
        ''' Three-valued: Nothing, False or True. With IsDeletedSpecified True and this field
        ''' Nothing, the element goes out as xsi:nil rather than as false.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Name has no Specified partner, so a record whose Name is Nothing is still written, as an
        ''' empty Name element marked xsi:nil.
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
        ''' The fields from here on have names ending in __c, the Salesforce suffix for custom
        ''' fields; this class does no length, format or trimming check on any of the strings among
        ''' them.
        ''' </summary>
        Private billable_usage__cField As String
        
        Private billing_name__cField As String
        
        Private capacity__cField As String
        
        ''' <summary>
        ''' kaisensu__c, remaining__c, result_contractmonth__c, seikyukingaku__c and tanka__c are
        ''' Nullable(Of Double), so whole numbers travel as floating point; XmlSerializer writes 2.0
        ''' as 2 and 2.5 as 2.5.
        ''' </summary>
        Private kaisensu__cField As System.Nullable(Of Double)
        
        Private kaisensu__cFieldSpecified As Boolean
        
        Private kishu__cField As String
        
        Private kris_ac__cField As String
        
        ''' <summary>
        ''' kris_ac__c and kris_ac__r follow the Salesforce pairing of a lookup field with its
        ''' relationship: the string holds the related record's Id and the __r property holds a
        ''' billing_cd__c object; neither property updates the other.
        ''' </summary>
        Private kris_ac__rField As billing_cd__c
        
        Private mm_kamoku__cField As String
        
        ''' <summary>
        ''' The same pairing applies to mm_kamoku__c, but here the relationship property is typed as
        ''' the class mm_kamoku__c, while a property with that same name in this class holds a
        ''' String.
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
        ''' result_serviceend__c is the only date serialized with DataType date, so just the
        ''' calendar day goes out in yyyy-MM-dd form and any time of day is dropped; the other Date
        ''' fields carry full date-time values.
        ''' </summary>
        Private result_serviceend__cField As System.Nullable(Of Date)
        
        Private result_serviceend__cFieldSpecified As Boolean
        
        Private result_supply__cField As String
        
        Private seikyujyoho__cField As String
        
        ''' <summary>
        ''' seikyujyoho__c and seikyujyoho__r form a third lookup pair, with the related object
        ''' typed as seikyu__c; as with the other pairs, assigning one leaves the other unchanged.
        ''' </summary>
        Private seikyujyoho__rField As seikyu__c
        
        ''' <summary>
        ''' Like every Nullable Double here, the value is independent of its Specified flag, so
        ''' holding an amount is not enough for it to be sent.
        ''' </summary>
        Private seikyukingaku__cField As System.Nullable(Of Double)
        
        Private seikyukingaku__cFieldSpecified As Boolean
        
        Private tanka__cField As System.Nullable(Of Double)
        
        Private tanka__cFieldSpecified As Boolean
        
        ''' <summary>
        ''' The last field; its property takes Order 46, the highest in the class, and a new
        ''' serialized property needs an unused Order because XmlSerializer requires Order on every
        ''' serialized member once any member has one.
        ''' </summary>
        Private tanmatushurui__cField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                ' Returns the stored reference as is, with no query or lazy load, so Nothing means
                ' the element was absent or nil in a message read, or the property was never set.
                Return Me.attachedContentDocumentsField
            End Get
            Set
                ' The field is assigned before the notification so that a handler reading
                ' AttachedContentDocuments in response sees the new value.
                Me.attachedContentDocumentsField = value
                ' No equality test precedes this call, so assigning the value already held still
                ' raises a notification with this name.
                Me.RaisePropertyChanged("AttachedContentDocuments")
            End Set
        End Property
        
        '''<remarks/>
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
                Return Me.createdByField
            End Get
            Set
                ' Replaces only the User reference; CreatedById is left untouched, so a caller who
                ' needs both on an outgoing record sets each one.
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
                ' Returns the Nullable as stored; callers check HasValue before reading Value,
                ' because Value on an empty Nullable throws InvalidOperationException.
                Return Me.createdDateField
            End Get
            Set
                ' CreatedDateSpecified is not changed here: assigning a date and then serializing
                ' still omits the element until that flag is also set to True.
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                ' XmlSerializer reads this flag while writing to decide whether CreatedDate is
                ' emitted; XmlIgnore keeps the flag itself out of the XML.
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' True with CreatedDate Nothing produces a nil element; False drops the element
                ' even when a date is held.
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
                ' Example: False with IsDeletedSpecified True writes an IsDeleted element
                ' containing false; with the flag False nothing is written, which is not the same
                ' as sending false.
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
                ' The notification name carries the Specified suffix, so listeners that watch for
                ' IsDeleted are not told when only the flag changes.
                Me.isDeletedFieldSpecified = value
                Me.RaisePropertyChanged("IsDeletedSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property LastModifiedDate() As System.Nullable(Of Date)
            Get
                ' With no DataType on its attribute this value is written in xs:dateTime form,
                ' keeping the time of day; a value of Kind Utc or Local also carries a zone
                ' designator.
                Return Me.lastModifiedDateField
            End Get
            Set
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
                ' Must be True for an assigned LastModifiedDate to reach the XML; assigning the
                ' date alone leaves this flag as it was.
                Me.lastModifiedDateFieldSpecified = value
                Me.RaisePropertyChanged("LastModifiedDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                ' Any string is accepted, including an empty one, which is written as an empty
                ' element rather than as nil; only Nothing produces xsi:nil.
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property SystemModstamp() As System.Nullable(Of Date)
            Get
                Return Me.systemModstampField
            End Get
            Set
                ' Like the other date-time values, this is written in full date-time form once
                ' SystemModstampSpecified is True; this class does not fill it in.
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
                ' Setting this False while a SystemModstamp is held keeps the stored date but
                ' leaves it out of outgoing XML.
                Me.systemModstampFieldSpecified = value
                Me.RaisePropertyChanged("SystemModstampSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property UserRecordAccess() As UserRecordAccess
            Get
                ' Returns the UserRecordAccess object as stored; an element absent from the
                ' message read leaves it Nothing.
                Return Me.userRecordAccessField
            End Get
            Set
                Me.userRecordAccessField = value
                Me.RaisePropertyChanged("UserRecordAccess")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property billable_usage__c() As String
            Get
                Return Me.billable_usage__cField
            End Get
            Set
                ' billable_usage__c and the string properties after it are passed through
                ' unchanged and carry no Specified flag, so each is always written, as nil when
                ' Nothing.
                Me.billable_usage__cField = value
                Me.RaisePropertyChanged("billable_usage__c")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property kaisensu__c() As System.Nullable(Of Double)
            Get
                ' Example: 12 with kaisensu__cSpecified True is written as a kaisensu__c element
                ' containing 12; the same value with the flag False is not written at all.
                Return Me.kaisensu__cField
            End Get
            Set
                Me.kaisensu__cField = value
                Me.RaisePropertyChanged("kaisensu__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property kaisensu__cSpecified() As Boolean
            Get
                Return Me.kaisensu__cFieldSpecified
            End Get
            Set
                ' Raises its own notification under the name kaisensu__cSpecified, separate from
                ' the one raised when kaisensu__c changes.
                Me.kaisensu__cFieldSpecified = value
                Me.RaisePropertyChanged("kaisensu__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property kris_ac__r() As billing_cd__c
            Get
                ' Returns the related billing_cd__c object as stored; Nothing here says nothing
                ' about whether kris_ac__c holds an Id.
                Return Me.kris_ac__rField
            End Get
            Set
                ' Assigning a billing_cd__c object does not copy its Id into kris_ac__c.
                Me.kris_ac__rField = value
                Me.RaisePropertyChanged("kris_ac__r")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property mm_kamoku__r() As mm_kamoku__c
            Get
                Return Me.mm_kamoku__rField
            End Get
            Set
                ' Stores the related mm_kamoku__c object; the string property mm_kamoku__c is left
                ' unchanged.
                Me.mm_kamoku__rField = value
                Me.RaisePropertyChanged("mm_kamoku__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property r_billingCd__c() As String
            Get
                Return Me.r_billingCd__cField
            End Get
            Set
                ' A plain string; no property in this class reads or sets r_billingCd__c,
                ' r_billingTiming__c or r_customerId__c along with it.
                Me.r_billingCd__cField = value
                Me.RaisePropertyChanged("r_billingCd__c")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
        Public Property remaining__c() As System.Nullable(Of Double)
            Get
                ' Nothing and zero are distinct: 0 with remaining__cSpecified True sends an
                ' element containing 0, while Nothing with the flag True sends a nil element.
                Return Me.remaining__cField
            End Get
            Set
                Me.remaining__cField = value
                Me.RaisePropertyChanged("remaining__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property remaining__cSpecified() As Boolean
            Get
                Return Me.remaining__cFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this flag True when it reads a remaining__c element, so after
                ' a read it shows whether the element was present.
                Me.remaining__cFieldSpecified = value
                Me.RaisePropertyChanged("remaining__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property result_contractmonth__c() As System.Nullable(Of Double)
            Get
                ' Held as a Double, so a month count of 6 is read back as 6.0, and a fractional
                ' value such as 1.5 is kept as is.
                Return Me.result_contractmonth__cField
            End Get
            Set
                Me.result_contractmonth__cField = value
                Me.RaisePropertyChanged("result_contractmonth__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property result_contractmonth__cSpecified() As Boolean
            Get
                Return Me.result_contractmonth__cFieldSpecified
            End Get
            Set
                ' Controls only whether result_contractmonth__c is written; it leaves the stored
                ' count unchanged.
                Me.result_contractmonth__cFieldSpecified = value
                Me.RaisePropertyChanged("result_contractmonth__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=40)>  _
        Public Property result_serviceend__c() As System.Nullable(Of Date)
            Get
                ' Only the date part is serialized, so after a round trip through XML the value
                ' read back has its time set to midnight.
                Return Me.result_serviceend__cField
            End Get
            Set
                ' Example: a value holding some day at 17:30 goes out as that same day with the
                ' 17:30 dropped.
                Me.result_serviceend__cField = value
                Me.RaisePropertyChanged("result_serviceend__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property result_serviceend__cSpecified() As Boolean
            Get
                Return Me.result_serviceend__cFieldSpecified
            End Get
            Set
                ' As with the other flags, False omits result_serviceend__c entirely, while True
                ' with the value Nothing sends it as nil.
                Me.result_serviceend__cFieldSpecified = value
                Me.RaisePropertyChanged("result_serviceend__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=43)>  _
        Public Property seikyujyoho__r() As seikyu__c
            Get
                Return Me.seikyujyoho__rField
            End Get
            Set
                ' Stores the related seikyu__c object; seikyujyoho__c is not updated from it.
                Me.seikyujyoho__rField = value
                Me.RaisePropertyChanged("seikyujyoho__r")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=44)>  _
        Public Property seikyukingaku__c() As System.Nullable(Of Double)
            Get
                ' Returns the stored Double amount; whether this value went out in the last write
                ' depended on seikyukingaku__cSpecified, not on this getter.
                Return Me.seikyukingaku__cField
            End Get
            Set
                Me.seikyukingaku__cField = value
                Me.RaisePropertyChanged("seikyukingaku__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seikyukingaku__cSpecified() As Boolean
            Get
                Return Me.seikyukingaku__cFieldSpecified
            End Get
            Set
                ' Must be set True alongside seikyukingaku__c for an amount to be sent.
                Me.seikyukingaku__cFieldSpecified = value
                Me.RaisePropertyChanged("seikyukingaku__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
        Public Property tanka__c() As System.Nullable(Of Double)
            Get
                ' Binary floating point: a value such as 0.1 is not exactly representable, and
                ' XmlSerializer writes the shortest string that parses back to the same Double.
                Return Me.tanka__cField
            End Get
            Set
                Me.tanka__cField = value
                Me.RaisePropertyChanged("tanka__c")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tanka__cSpecified() As Boolean
            Get
                Return Me.tanka__cFieldSpecified
            End Get
            Set
                ' True with tanka__c Nothing sends a nil element; False sends nothing, whatever
                ' tanka__c holds.
                Me.tanka__cFieldSpecified = value
                Me.RaisePropertyChanged("tanka__cSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
        Public Property tanmatushurui__c() As String
            Get
                Return Me.tanmatushurui__cField
            End Get
            Set
                ' Stored before the notification below, matching every other setter, so handlers
                ' reading tanmatushurui__c see the new string.
                Me.tanmatushurui__cField = value
                ' The literal passed here must stay identical to the property name, since
                ' listeners receive this string and not the property itself.
                Me.RaisePropertyChanged("tanmatushurui__c")
            End Set
        End Property
    End Class
    
End Namespace
