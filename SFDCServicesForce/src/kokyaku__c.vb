' Holds one record of a custom object exchanged through the Salesforce enterprise SOAP API, shaped
' so XmlSerializer can read and write it under the namespace
' urn:sobject.enterprise.soap.sforce.com. Every private field backs one public property: the
' getter returns the field as stored, and the setter stores the value and then calls
' RaisePropertyChanged with that property's own name. Each Nullable value field is paired with a
' Boolean XxxSpecified flag, which XmlSerializer reads when writing and sets when reading, so a
' caller must set both to send a value. Related records appear as a string Id next to a typed
' object or a QueryResult, and these are filled only when the XML carried that element. Elements
' are written in the sequence given by the Order numbers 0 through 56.
Imports System.ComponentModel
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class kokyaku__c
    Inherits sObject
    
    ''' <summary>
    ''' The QueryResult fields hold nested child rows. Deserialization assigns them only when the
    ''' response contains the matching element, so code reading them must allow for Nothing whenever
    ''' the query did not ask for that relationship.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' The User object sits beside createdByIdField, which is the plain Id. The object is filled
    ''' only when the XML carries a nested CreatedBy element, so an Id can be present while this
    ''' stays Nothing.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' A Nothing value here cannot tell "never sent" apart from "sent as nil". The companion
    ''' createdDateFieldSpecified flag below records whether the element is written or was read at
    ''' all.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' False by default, so a fresh instance writes no CreatedDate element even after CreatedDate
    ''' is given a value, unless this flag is also set.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private historiesField As QueryResult
    
    ''' <summary>
    ''' A tri-state flag: True, False, or Nothing for absent or nil. It pairs with
    ''' isDeletedFieldSpecified, following the same pattern as the dates.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like every String field here, this has no Specified companion. When it is Nothing,
    ''' IsNullable on its property makes XmlSerializer write an element marked xsi:nil instead of
    ''' leaving it out.
    ''' </summary>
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
    
    ''' <summary>
    ''' This is typed as Name, not User, unlike createdByField and lastModifiedByField. The nested
    ''' owner element therefore maps onto whatever shape that type declares.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    ''' <summary>
    ''' This is the Id half of a lookup pair. policy_term__rField below holds the related
    ''' policy_year__c object when the response includes it. Setting only one of the pair does not
    ''' change the other.
    ''' </summary>
    Private policy_term__cField As String
    
    ''' <summary>
    ''' The related object is not kept in step with policy_term__cField. Replacing either one leaves
    ''' the other as it was, and both are serialized independently.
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
    ''' This holds the related BPO_Price__c record for the Id in anshin_item__cField. It is an
    ''' object reference assigned as given, with no lookup made here.
    ''' </summary>
    Private anshin_item__rField As BPO_Price__c
    
    Private anshin_op__cField As System.Nullable(Of Boolean)
    
    Private anshin_op__cFieldSpecified As Boolean
    
    Private anshin_op_kbn__cField As String
    
    Private billing_cds__rField As QueryResult
    
    Private billing_div__cField As System.Nullable(Of Boolean)
    
    Private billing_div__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' A numeric field is carried as Double even when it holds whole numbers. A count of 3 arrives
    ''' as 3.0, so callers that need an Integer must convert and round themselves.
    ''' </summary>
    Private billing_div_num__cField As System.Nullable(Of Double)
    
    Private billing_div_num__cFieldSpecified As Boolean
    
    Private bposvc__cField As String
    
    Private charge__cField As System.Nullable(Of Double)
    
    Private charge__cFieldSpecified As Boolean
    
    Private customers__rField As QueryResult
    
    Private dairitencd__cField As String
    
    Private eigyou_email__cField As String
    
    Private eigyoutantou__cField As String
    
    ''' <summary>
    ''' Its property is marked DataType "date", so only the calendar-date part is written. Any time
    ''' of day stored here is dropped on output, and values read back have a midnight time
    ''' component.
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
    ''' Also a Double with a Specified companion. Reading 0 with tanmatusu__cFieldSpecified False
    ''' means the element was absent, not that a zero was sent.
    ''' </summary>
    Private tanmatusu__cField As System.Nullable(Of Double)
    
    Private tanmatusu__cFieldSpecified As Boolean
    
    Private tatemonomei__cField As String
    
    Private tax_kind__cField As String
    
    Private tesuryomenjoflg__cField As System.Nullable(Of Boolean)
    
    Private tesuryomenjoflg__cFieldSpecified As Boolean
    
    Private todoufuken__cField As String
    
    ''' <summary>
    ''' This is the last backing field. Its property carries Order 56, the highest sequence number
    ''' in the class.
    ''' </summary>
    Private tokki__cField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' The getter is a plain field read with no lazy loading or query. A relationship that
            ' was not fetched returns Nothing, not an empty QueryResult.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            ' The value is stored before notification, so a listener reading the property from
            ' inside the change handler already sees the new value.
            Me.attachedContentDocumentsField = value
            ' The notification fires on every assignment, including one that repeats the current
            ' value. The string must match the property name exactly for listeners that filter by
            ' name.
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
            ' This returns the stored Nullable as is. Check HasValue before using .Value, because
            ' a record whose response lacked or nulled this element holds Nothing.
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
            ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it by its name
            ' suffix and uses it to decide whether CreatedDate is written.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' On deserialization XmlSerializer sets this True when a CreatedDate element is
            ' present, even one marked nil. Setting it by hand to True with CreatedDate as Nothing
            ' writes an xsi:nil element.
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
            ' With IsDeletedSpecified True and this Nothing, the output contains a nil IsDeleted
            ' element. With IsDeletedSpecified False, the element is left out whatever this holds.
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
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property KUIC__c() As String
        Get
            ' This is a custom string field with no validation or trimming. An empty string is
            ' written as an empty element, while Nothing is written as nil.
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
            ' The setter does not look at Owner or any other member. Each property in the class
            ' changes only its own backing field.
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
            ' Owner and OwnerId are independent. Assigning an object here does not fill OwnerId,
            ' and a write that needs the Id must set OwnerId directly.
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
            ' Order 20 places this element just before Policy_term__r. Every element property in
            ' the class carries an explicit Order, which XmlSerializer requires once any one of
            ' them does.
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
            ' This returns the related object as last assigned or read, not a copy. Changes made
            ' through the returned reference are visible to every holder of this record.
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
            ' This follows the same Nullable plus Specified pattern as CreatedDate. Its Specified
            ' partner must be True for a value here to appear in the output.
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
            ' A Nullable Boolean whose Specified flag separates three outcomes on write: element
            ' left out, element with a nil marker, or element with true or false.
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
            ' A child relationship result. When present, its nested records come back inside this
            ' QueryResult, not as separate properties on this class.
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
            ' Here is a worked case. Setting billing_div_num__c to 2 and
            ' billing_div_num__cSpecified to True writes the element with value 2. Setting only
            ' the value leaves the element out of the request.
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
            ' This reads back exactly the Double that was stored. No rounding or currency handling
            ' is done here, so fractional amounts pass through unchanged.
            Return Me.charge__cField
        End Get
        Set
            ' Assigning a value does not touch charge__cSpecified. For example, charge__c = 1500
            ' with the flag still False produces no charge__c element when serialized.
            Me.charge__cField = value
            Me.RaisePropertyChanged("charge__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property charge__cSpecified() As Boolean
        Get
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
            ' For a read record, HasValue is False when the element was missing or nil.
            ' first_nouhinbi__cSpecified tells those two cases apart.
            Return Me.first_nouhinbi__cField
        End Get
        Set
            ' Any time portion assigned here survives in memory, but because of the "date"
            ' DataType it is not written out. Two values that differ only by time serialize
            ' identically.
            Me.first_nouhinbi__cField = value
            Me.RaisePropertyChanged("first_nouhinbi__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property first_nouhinbi__cSpecified() As Boolean
        Get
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
            ' Like the other Boolean flags, Nothing here is distinct from False. Code that treats
            ' a missing flag as False must do so explicitly.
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
            ' A count is read back as Double. Compare it with a tolerance or convert it, rather
            ' than testing equality against an Integer after arithmetic.
            Return Me.tanmatusu__cField
        End Get
        Set
            ' As with every Specified pair, the flag is separate state. Clearing this value to
            ' Nothing while tanmatusu__cSpecified stays True sends an explicit nil.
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
            ' This follows the same tri-state pattern as seikyuflg__c. tesuryomenjoflg__cSpecified
            ' decides whether the element is written at all.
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
            ' This is a free-text String returned without any length check or truncation.
            Return Me.tokki__cField
        End Get
        Set
            Me.tokki__cField = value
            ' The final notification uses the same exact-name convention as every setter above.
            ' Renaming the property without changing this string would break listeners that match
            ' by name.
            Me.RaisePropertyChanged("tokki__c")
        End Set
    End Property
End Class
