' Holds two record classes, mm_kamoku__c and seikyu__c, that XmlSerializer maps to and from
' elements in the SOAP namespace set by each XmlType attribute, both inheriting from sObject.
' Every property is a backing field with a setter that stores the value and then calls the
' inherited RaisePropertyChanged with the property's own name, so bound listeners hear of each
' assignment. Nullable Date and Boolean members travel with a companion XmlIgnore flag named after
' them plus Specified, which decides whether their element is written at all. String and object
' members have no such flag and are written as xsi:nil elements when Nothing. Related records
' appear either as single nested objects or as QueryResult sets, and the Order values fix the
' element sequence within each class.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel



''' <summary>
''' Carries one mm_kamoku__c record between the program and the SOAP service: 32 serialized elements
''' with Order 0 through 31, plus seven XmlIgnore flags that gate the nullable value elements. No
''' property validates or converts its input, so whatever is assigned is what gets written, and
''' whatever arrives in the XML is what callers read back. DebuggerStepThrough makes the debugger
''' step over these accessors instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class mm_kamoku__c
    Inherits sObject
    
    ''' <summary>
    ''' Child record sets such as this stay Nothing unless the service returned one or a caller
    ''' assigned one; because the element is nullable, a Nothing value is still written as an
    ''' xsi:nil element rather than left out.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Holds the nested User record for the creator, kept apart from createdByIdField; assigning
    ''' one never updates the other, so code that needs both in step must set both.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable so an absent date reads as Nothing rather than Date.MinValue; whether it is written
    ''' depends on createdDateFieldSpecified, not on HasValue.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts False, so a newly built object writes no CreatedDate element until this flag is set;
    ''' the serializer sets it True when it reads XML that contains the element.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    Private historiesField As QueryResult
    
    ''' <summary>
    ''' Three states, True, False or Nothing; Nothing with the Specified flag set is written as a
    ''' nil element, which differs from leaving the element out.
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
    ''' Strings carry no Specified flag, so a Nothing name is always written as a nil element, while
    ''' an empty string is written as an empty element.
    ''' </summary>
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Typed as the Name class, not String, so the owner arrives as a nested object; ownerIdField
    ''' is a separate string that this class never derives from it.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    Private wORK_mm__rField As QueryResult
    
    Private amount_kbn__cField As String
    
    Private billing_remarks__cField As String
    
    Private fee_name__cField As String
    
    ''' <summary>
    ''' The only custom member of this class whose presence in the XML is gated by a Specified flag;
    ''' every other custom member is a String or QueryResult.
    ''' </summary>
    Private result_output__cField As System.Nullable(Of Boolean)
    
    Private result_output__cFieldSpecified As Boolean
    
    Private search_key__cField As String
    
    ''' <summary>
    ''' Like every QueryResult field here, this is stored exactly as received or assigned and never
    ''' read by the class itself.
    ''' </summary>
    Private seikyumeisais_kamoku__rField As QueryResult
    
    Private ssid_service_name__cField As String
    
    Private ssis_cd__cField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' Returns the stored reference itself, so editing the returned QueryResult in place
            ' changes this object's data without raising any change notification.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            ' Raised after the field is written, so a handler that reads AttachedContentDocuments
            ' sees the new value; there is no equality check, so assigning the same reference
            ' again still raises the event.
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
            ' The string passed here must match the property name exactly; listeners that filter
            ' by name would miss the change if the two drifted apart, and the compiler does not
            ' check the string.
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
            ' Order 3 places CreatedBy after CombinedAttachments and before CreatedById in the
            ' written XML; since Order appears on one serialized member it must appear on all of
            ' them, so a new property needs its own Order value or building the serializer throws.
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
            ' Set independently of CreatedBy; reading CreatedById never looks inside the nested
            ' User object.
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
            ' Returns the nullable as stored; callers should test HasValue, since an element sent
            ' as xsi:nil deserializes to Nothing here while CreatedDateSpecified becomes True.
            Return Me.createdDateField
        End Get
        Set
            ' Assigning here does not touch CreatedDateSpecified. For example, setting CreatedDate
            ' alone and serializing writes no CreatedDate element; setting CreatedDateSpecified
            ' True as well writes it; setting only the flag while CreatedDate is Nothing writes an
            ' xsi:nil element.
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML, yet the serializer still finds it by its
            ' exact name, CreatedDate plus Specified, so renaming either property silently breaks
            ' the pairing.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Raises its own notification, separate from CreatedDate's, so setting the value and
            ' the flag produces two events in the order they are assigned.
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
            Return Me.isDeletedField
        End Get
        Set
            ' IsDeletedSpecified must be True for this value, False included, to be written; with
            ' the flag False the element is omitted whatever the value.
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
            Return Me.lastModifiedDateField
        End Get
        Set
            ' LastModifiedDate follows the same rule as CreatedDate: writing a value needs
            ' LastModifiedDateSpecified True, and the flag keeps its state when the date is later
            ' changed.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            ' LastReferencedDate and LastViewedDate use the default dateTime mapping, so the time
            ' of day is kept, unlike use_years__c in seikyu__c, which is mapped as a date only.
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property Owner() As Name
        Get
            ' Returns the nested Name object as received; an owner element sent as nil leaves this
            ' Nothing even when OwnerId has a value.
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' When the element is absent, deserializing leaves SystemModstamp Nothing and
            ' SystemModstampSpecified False, so a missing value and a never-set one look the same
            ' to callers.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            ' UserRecordAccess is a single nested object, not a set; Order 22 keeps it between
            ' SystemModstamp and WORK_mm__r.
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property WORK_mm__r() As QueryResult
        Get
            ' No ElementName is given, so the element name is the property name WORK_mm__r
            ' verbatim, case included; renaming the property changes the XML it reads and writes.
            Return Me.wORK_mm__rField
        End Get
        Set
            Me.wORK_mm__rField = value
            Me.RaisePropertyChanged("WORK_mm__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property amount_kbn__c() As String
        Get
            ' Kept as a plain string with no parsing or range check, so any text the service sends
            ' is exposed unchanged.
            Return Me.amount_kbn__cField
        End Get
        Set
            Me.amount_kbn__cField = value
            Me.RaisePropertyChanged("amount_kbn__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property billing_remarks__c() As String
        Get
            Return Me.billing_remarks__cField
        End Get
        Set
            Me.billing_remarks__cField = value
            Me.RaisePropertyChanged("billing_remarks__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property fee_name__c() As String
        Get
            Return Me.fee_name__cField
        End Get
        Set
            Me.fee_name__cField = value
            Me.RaisePropertyChanged("fee_name__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property result_output__c() As System.Nullable(Of Boolean)
        Get
            Return Me.result_output__cField
        End Get
        Set
            ' result_output__c is written only when result_output__cSpecified is True; reading XML
            ' that lacks the element leaves this Nothing and the flag False.
            Me.result_output__cField = value
            Me.RaisePropertyChanged("result_output__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property result_output__cSpecified() As Boolean
        Get
            Return Me.result_output__cFieldSpecified
        End Get
        Set
            ' Setting this flag True while result_output__c is Nothing writes a nil element
            ' instead of True or False.
            Me.result_output__cFieldSpecified = value
            Me.RaisePropertyChanged("result_output__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property search_key__c() As String
        Get
            Return Me.search_key__cField
        End Get
        Set
            Me.search_key__cField = value
            Me.RaisePropertyChanged("search_key__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property seikyumeisais_kamoku__r() As QueryResult
        Get
            Return Me.seikyumeisais_kamoku__rField
        End Get
        Set
            Me.seikyumeisais_kamoku__rField = value
            Me.RaisePropertyChanged("seikyumeisais_kamoku__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property ssid_service_name__c() As String
        Get
            Return Me.ssid_service_name__cField
        End Get
        Set
            Me.ssid_service_name__cField = value
            Me.RaisePropertyChanged("ssid_service_name__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property ssis_cd__c() As String
        Get
            ' ssis_cd__c carries Order 31, the last element of this class; a property added after
            ' it needs Order 32 to be written after it.
            Return Me.ssis_cd__cField
        End Get
        Set
            Me.ssis_cd__cField = value
            Me.RaisePropertyChanged("ssis_cd__c")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class seikyu__c
    Inherits sObject
    
    ''' <summary>
    ''' seikyu__c repeats the same standard members as mm_kamoku__c at the same Order numbers 0 to
    ''' 22, then adds its own members from Order 23 to 38; the two classes share no code, so a
    ''' change to the common members has to be made in both.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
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
    
    Private ownerField As Name
    
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' Child set at Order 23, the position WORK_mm__r takes in mm_kamoku__c.
    ''' </summary>
    Private wORK_seikyuHeder__rField As QueryResult
    
    ''' <summary>
    ''' kokyakumei__cField and kokyakumei__rField pair a string with a nested kokyaku__c object;
    ''' they are set and read separately and nothing keeps them consistent.
    ''' </summary>
    Private kokyakumei__cField As String
    
    Private kokyakumei__rField As kokyaku__c
    
    ''' <summary>
    ''' The result_ strings from Order 26 to 35 are plain text; result_accrued_ym__c is a String,
    ''' not a Date, so whatever format it holds passes through unparsed.
    ''' </summary>
    Private result_accrued_ym__cField As String
    
    Private result_billingfrom__cField As String
    
    Private result_itemid__cField As String
    
    Private result_ordername__cField As String
    
    Private result_orderstatus__cField As String
    
    Private result_pjcode__cField As String
    
    Private result_pjname__cField As String
    
    Private result_serviceclass1__cField As String
    
    Private result_serviceclass2__cField As String
    
    Private result_serviceclass3__cField As String
    
    Private seikyumeisais__rField As QueryResult
    
    ''' <summary>
    ''' The only member in this file mapped with DataType date, which changes how its value is
    ''' written and read; see use_years__c.
    ''' </summary>
    Private use_years__cField As System.Nullable(Of Date)
    
    Private use_years__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' A separate string with no link to use_years__c; updating one does not change the other.
    ''' </summary>
    Private use_years_rpt__cField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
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
            Return Me.createdDateFieldSpecified
        End Get
        Set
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property WORK_seikyuHeder__r() As QueryResult
        Get
            Return Me.wORK_seikyuHeder__rField
        End Get
        Set
            Me.wORK_seikyuHeder__rField = value
            Me.RaisePropertyChanged("WORK_seikyuHeder__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property kokyakumei__c() As String
        Get
            Return Me.kokyakumei__cField
        End Get
        Set
            Me.kokyakumei__cField = value
            Me.RaisePropertyChanged("kokyakumei__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property kokyakumei__r() As kokyaku__c
        Get
            Return Me.kokyakumei__rField
        End Get
        Set
            ' Assigning a kokyaku__c here writes it as a nested element of that type; a Nothing
            ' value is written as nil, not omitted.
            Me.kokyakumei__rField = value
            Me.RaisePropertyChanged("kokyakumei__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property result_accrued_ym__c() As String
        Get
            Return Me.result_accrued_ym__cField
        End Get
        Set
            Me.result_accrued_ym__cField = value
            Me.RaisePropertyChanged("result_accrued_ym__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property result_billingfrom__c() As String
        Get
            Return Me.result_billingfrom__cField
        End Get
        Set
            Me.result_billingfrom__cField = value
            Me.RaisePropertyChanged("result_billingfrom__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property result_itemid__c() As String
        Get
            Return Me.result_itemid__cField
        End Get
        Set
            Me.result_itemid__cField = value
            Me.RaisePropertyChanged("result_itemid__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property result_ordername__c() As String
        Get
            Return Me.result_ordername__cField
        End Get
        Set
            Me.result_ordername__cField = value
            Me.RaisePropertyChanged("result_ordername__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property result_orderstatus__c() As String
        Get
            Return Me.result_orderstatus__cField
        End Get
        Set
            Me.result_orderstatus__cField = value
            Me.RaisePropertyChanged("result_orderstatus__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property result_pjcode__c() As String
        Get
            Return Me.result_pjcode__cField
        End Get
        Set
            Me.result_pjcode__cField = value
            Me.RaisePropertyChanged("result_pjcode__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property result_pjname__c() As String
        Get
            Return Me.result_pjname__cField
        End Get
        Set
            Me.result_pjname__cField = value
            Me.RaisePropertyChanged("result_pjname__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property result_serviceclass1__c() As String
        Get
            Return Me.result_serviceclass1__cField
        End Get
        Set
            Me.result_serviceclass1__cField = value
            Me.RaisePropertyChanged("result_serviceclass1__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
    Public Property result_serviceclass2__c() As String
        Get
            Return Me.result_serviceclass2__cField
        End Get
        Set
            Me.result_serviceclass2__cField = value
            Me.RaisePropertyChanged("result_serviceclass2__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property result_serviceclass3__c() As String
        Get
            Return Me.result_serviceclass3__cField
        End Get
        Set
            Me.result_serviceclass3__cField = value
            Me.RaisePropertyChanged("result_serviceclass3__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property seikyumeisais__r() As QueryResult
        Get
            Return Me.seikyumeisais__rField
        End Get
        Set
            Me.seikyumeisais__rField = value
            Me.RaisePropertyChanged("seikyumeisais__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=37)>  _
    Public Property use_years__c() As System.Nullable(Of Date)
        Get
            ' Because the element is mapped as xs:date, a value read from XML has its time of day
            ' at midnight.
            Return Me.use_years__cField
        End Get
        Set
            ' When written, only the year, month and day of the assigned value go into the
            ' element, so any time of day is dropped; use_years__cSpecified must also be True for
            ' the element to appear at all.
            Me.use_years__cField = value
            Me.RaisePropertyChanged("use_years__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property use_years__cSpecified() As Boolean
        Get
            Return Me.use_years__cFieldSpecified
        End Get
        Set
            ' Like every Specified flag here, this one is never changed by its value's setter;
            ' clearing use_years__c to Nothing without clearing this flag writes a nil element.
            Me.use_years__cFieldSpecified = value
            Me.RaisePropertyChanged("use_years__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property use_years_rpt__c() As String
        Get
            ' Order 38 makes use_years_rpt__c the last element written for seikyu__c.
            Return Me.use_years_rpt__cField
        End Get
        Set
            Me.use_years_rpt__cField = value
            Me.RaisePropertyChanged("use_years_rpt__c")
        End Set
    End Property
End Class
