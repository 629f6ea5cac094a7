' Declares three record classes for the SOAP namespace urn:sobject.enterprise.soap.sforce.com,
' each deriving from sObject, so XmlSerializer can turn each record to and from XML. Each public
' property is a thin wrapper over one private field: the getter returns the field, and the setter
' stores the value and then calls the inherited RaisePropertyChanged with the property's own name.
' Each nullable value-typed property has a companion XmlIgnore'd Specified Boolean that the
' serializer reads to decide whether the element is written, and that it sets when the element is
' read back. Nothing in these classes keeps the pairs consistent, so callers must set a value and
' its Specified flag together. Option Strict Off lets narrowing and late-bound conversions
' compile, so a wrong type reaching a typed property surfaces only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


<System.Serializable()>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class device_price__c
    Inherits sObject
    
    ''' <summary>
    ''' This is the first of several QueryResult fields in this class, each holding a whole related
    ''' result set as one object; it stays Nothing unless a caller or the deserializer assigns it,
    ''' so code walking it must test for Nothing first.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' The User object and the CreatedById string below are stored independently; assigning one
    ''' never updates the other, so a record can carry an id with no object or an object whose id
    ''' differs.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable(Of Date) gives three states (Nothing, or a date), but whether the element is sent
    ''' depends on createdDateFieldSpecified, not on whether this holds a value.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Defaults to False, so a newly constructed record omits CreatedDate from its XML even after a
    ''' date is assigned, until this flag is set to True.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    ''' <summary>
    ''' Tri-state: Nothing, True or False; on its own Nothing is not written as false, and with the
    ''' flag below left False the element is left out entirely.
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
    ''' A plain String with no Specified flag: the serializer writes it whenever it is not Nothing,
    ''' and IsNullable:=true on the property writes an xsi:nil element when it is Nothing.
    ''' </summary>
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    ''' <summary>
    ''' Holds a String reference, while rentalitem__rField below holds a typed Rentalitem__c object;
    ''' the class never reconciles the two, so a caller updating one must decide whether to update
    ''' the other.
    ''' </summary>
    Private rentalitem__cField As String
    
    ''' <summary>
    ''' Typed as Rentalitem__c, so a deserialized reply can fill in the nested object's own
    ''' properties here, independent of the string in rentalitem__cField.
    ''' </summary>
    Private rentalitem__rField As Rentalitem__c
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Single nested object, not a QueryResult; Nothing unless supplied by the XML or a caller.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' Nothing, True and False are distinct here; a caller wanting to send False must both assign
    ''' False and set default_price__cFieldSpecified to True, or the element is dropped.
    ''' </summary>
    Private default_price__cField As System.Nullable(Of Boolean)
    
    Private default_price__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' This and the next four Double fields use the same value-plus-flag pattern; a Double value of
    ''' 0 is a real value and is only written when its flag is True.
    ''' </summary>
    Private device_lose2__cField As System.Nullable(Of Double)
    
    Private device_lose2__cFieldSpecified As Boolean
    
    Private device_lose__cField As System.Nullable(Of Double)
    
    Private device_lose__cFieldSpecified As Boolean
    
    Private device_mon_price2__cField As System.Nullable(Of Double)
    
    Private device_mon_price2__cFieldSpecified As Boolean
    
    Private device_mon_price__cField As System.Nullable(Of Double)
    
    Private device_mon_price__cFieldSpecified As Boolean
    
    Private fault_price__cField As System.Nullable(Of Double)
    
    Private fault_price__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Free text with no flag; an empty string is written as an empty element, while Nothing
    ''' becomes xsi:nil.
    ''' </summary>
    Private memo__cField As String
    
    ''' <summary>
    ''' Paired with policy_year__rField the same way as the Rentalitem fields: a String here and a
    ''' typed policy_year__c object there, never synchronized by this class.
    ''' </summary>
    Private policy_year__cField As String
    
    Private policy_year__rField As policy_year__c
    
    ''' <summary>
    ''' Stored exactly as assigned; the class does no uniqueness, trimming or length check, so any
    ''' such rule has to be enforced by the caller or the server.
    ''' </summary>
    Private unique__cField As String
    
    ''' <summary>
    ''' Last of the 13 nullable value fields in this class; each of the 13 has its own Specified
    ''' Boolean.
    ''' </summary>
    Private yet_device_price__cField As System.Nullable(Of Double)
    
    Private yet_device_price__cFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' Returns the stored reference rather than a copy, so changing the returned
            ' QueryResult changes this record's state without running the setter or raising a
            ' change notification.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            ' Assigns without validation or equality check; Nothing is accepted, and assigning the
            ' same instance again still goes on to raise the notification.
            Me.attachedContentDocumentsField = value
            ' Called after the field is stored, so a handler that reads AttachedContentDocuments
            ' back gets the new value; the literal name must be edited if the property is renamed.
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
            ' Returns the shared User instance; two records assigned the same User object see each
            ' other's changes to it.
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
            ' Only the date is stored; CreatedDateSpecified is untouched, so assigning a date to a
            ' fresh record leaves it unsent until the flag is set too.
            Me.createdDateField = value
            ' Notifies for CreatedDate only; the Specified flag raises its own separate
            ' notification when it is set.
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' XmlSerializer reads this before writing CreatedDate: False omits the element, and
            ' True writes it, as xsi:nil if the date is Nothing.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' On deserialization the serializer sets this True when a CreatedDate element is
            ' present, so after a read it tells whether the reply carried the field at all.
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
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            ' A Nothing result means no value was received or assigned; with IsDeletedSpecified
            ' True and Nothing here, the element goes out as xsi:nil rather than false.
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
            ' Each of the XmlIgnore'd Specified properties follows the same name-plus-Specified
            ' pattern, which is how XmlSerializer matches them to their value; renaming either
            ' side breaks the link silently.
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            ' Like CreatedDate, this needs LastModifiedDateSpecified set True to appear in
            ' outgoing XML.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            ' Returns the stored Nullable by value; changing the returned copy does not change
            ' this record.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            ' No relation to LastReferencedDate is enforced; both dates are set independently.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Name() As String
        Get
            ' Element Order 13 within this class; the serializer writes elements in ascending
            ' Order, so Name comes after LastViewedDate (12) and before Notes (14).
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Notes() As QueryResult
        Get
            ' Null-check before use; like the other QueryResult properties this is Nothing unless
            ' assigned.
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("Notes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            ' ProcessInstances (Order 16) and ProcessSteps (Order 17) are separate result sets
            ' with no link kept between them here.
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
            Me.RaisePropertyChanged("ProcessInstances")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property Rentalitem__c() As String
        Get
            ' Returns only the stored string; it is not derived from Rentalitem__r, which may hold
            ' Nothing or a different record.
            Return Me.rentalitem__cField
        End Get
        Set
            ' Changing the string leaves rentalitem__rField as it was; clear or replace that too
            ' if the two must agree.
            Me.rentalitem__cField = value
            Me.RaisePropertyChanged("Rentalitem__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property Rentalitem__r() As Rentalitem__c
        Get
            ' Returns the nested Rentalitem__c object by reference, so edits to it are seen
            ' through this record.
            Return Me.rentalitem__rField
        End Get
        Set
            ' Setting Nothing here does not clear Rentalitem__c, and setting an object does not
            ' fill it.
            Me.rentalitem__rField = value
            Me.RaisePropertyChanged("Rentalitem__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Returns Nothing unless a value was read or assigned; SystemModstampSpecified governs
            ' whether it is sent.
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
            ' Setting this True while SystemModstamp is Nothing makes the serializer write an
            ' explicit xsi:nil element instead of leaving it out.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            ' Order 21 here; once any element in a class has an Order, XmlSerializer needs one on
            ' every serialized element of that class, so a new property must get the next number,
            ' here 33.
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property default_price__c() As System.Nullable(Of Boolean)
        Get
            ' Three states: Nothing, True, False; code treating Nothing as False must do that
            ' mapping itself.
            Return Me.default_price__cField
        End Get
        Set
            ' Storing False still leaves default_price__cSpecified as it was, so with a False flag
            ' the False is never sent.
            Me.default_price__cField = value
            Me.RaisePropertyChanged("default_price__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property default_price__cSpecified() As Boolean
        Get
            Return Me.default_price__cFieldSpecified
        End Get
        Set
            ' Example: after default_price__c = False and this set True, the element is written
            ' with value false; with this False it is left out.
            Me.default_price__cFieldSpecified = value
            Me.RaisePropertyChanged("default_price__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property device_lose2__c() As System.Nullable(Of Double)
        Get
            ' device_lose2__c (Order 23) comes before device_lose__c (Order 24) in the XML,
            ' despite their names.
            Return Me.device_lose2__cField
        End Get
        Set
            ' Any Double is stored, including negatives, NaN and infinities; this class checks no
            ' range.
            Me.device_lose2__cField = value
            Me.RaisePropertyChanged("device_lose2__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property device_lose2__cSpecified() As Boolean
        Get
            Return Me.device_lose2__cFieldSpecified
        End Get
        Set
            Me.device_lose2__cFieldSpecified = value
            Me.RaisePropertyChanged("device_lose2__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property device_lose__c() As System.Nullable(Of Double)
        Get
            ' Read after deserialization together with device_lose__cSpecified to tell a missing
            ' element from a present one.
            Return Me.device_lose__cField
        End Get
        Set
            Me.device_lose__cField = value
            Me.RaisePropertyChanged("device_lose__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property device_lose__cSpecified() As Boolean
        Get
            Return Me.device_lose__cFieldSpecified
        End Get
        Set
            Me.device_lose__cFieldSpecified = value
            Me.RaisePropertyChanged("device_lose__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property device_mon_price2__c() As System.Nullable(Of Double)
        Get
            ' Independent of device_mon_price__c; no arithmetic or consistency between the two is
            ' done here.
            Return Me.device_mon_price2__cField
        End Get
        Set
            Me.device_mon_price2__cField = value
            Me.RaisePropertyChanged("device_mon_price2__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property device_mon_price2__cSpecified() As Boolean
        Get
            Return Me.device_mon_price2__cFieldSpecified
        End Get
        Set
            Me.device_mon_price2__cFieldSpecified = value
            Me.RaisePropertyChanged("device_mon_price2__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property device_mon_price__c() As System.Nullable(Of Double)
        Get
            ' Worked case: assign 1200.0 and leave device_mon_price__cSpecified False, and the
            ' outgoing XML has no device_mon_price__c element; set the flag True and 1200 is
            ' written.
            Return Me.device_mon_price__cField
        End Get
        Set
            ' Assigning Nothing here while the flag is True sends xsi:nil, which is different from
            ' omitting the element when the flag is False.
            Me.device_mon_price__cField = value
            Me.RaisePropertyChanged("device_mon_price__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property device_mon_price__cSpecified() As Boolean
        Get
            Return Me.device_mon_price__cFieldSpecified
        End Get
        Set
            Me.device_mon_price__cFieldSpecified = value
            ' Raised with the Specified property's own name, so listeners see a flag change as a
            ' separate event from a value change.
            Me.RaisePropertyChanged("device_mon_price__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property fault_price__c() As System.Nullable(Of Double)
        Get
            ' Same value-plus-flag rule as the other Double properties; fault_price__cSpecified
            ' decides whether it is written.
            Return Me.fault_price__cField
        End Get
        Set
            Me.fault_price__cField = value
            Me.RaisePropertyChanged("fault_price__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property fault_price__cSpecified() As Boolean
        Get
            Return Me.fault_price__cFieldSpecified
        End Get
        Set
            Me.fault_price__cFieldSpecified = value
            Me.RaisePropertyChanged("fault_price__cSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property memo__c() As String
        Get
            ' Returned as stored; no trimming or length limit is applied here.
            Return Me.memo__cField
        End Get
        Set
            Me.memo__cField = value
            Me.RaisePropertyChanged("memo__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property policy_year__c() As String
        Get
            ' String only; the related object lives in policy_year__r, and reading one does not
            ' reflect changes to the other.
            Return Me.policy_year__cField
        End Get
        Set
            Me.policy_year__cField = value
            Me.RaisePropertyChanged("policy_year__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property policy_year__r() As policy_year__c
        Get
            ' Typed as policy_year__c; Nothing unless assigned or filled from XML.
            Return Me.policy_year__rField
        End Get
        Set
            Me.policy_year__rField = value
            Me.RaisePropertyChanged("policy_year__r")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property unique__c() As String
        Get
            ' Order 31, written after policy_year__r (30) and before yet_device_price__c (32).
            Return Me.unique__cField
        End Get
        Set
            Me.unique__cField = value
            Me.RaisePropertyChanged("unique__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property yet_device_price__c() As System.Nullable(Of Double)
        Get
            ' Last ordered element of this class, Order 32, giving 33 ordered elements numbered 0
            ' through 32.
            Return Me.yet_device_price__cField
        End Get
        Set
            Me.yet_device_price__cField = value
            Me.RaisePropertyChanged("yet_device_price__c")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property yet_device_price__cSpecified() As Boolean
        Get
            ' Closes the set of 13 Specified properties in this class, one for each nullable
            ' value-typed property.
            Return Me.yet_device_price__cFieldSpecified
        End Get
        Set
            ' As with the others, this flag is never changed by the value setter, so both must be
            ' set by the caller.
            Me.yet_device_price__cFieldSpecified = value
            Me.RaisePropertyChanged("yet_device_price__cSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.Serializable()>  _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class device_kind__c
    Inherits sObject
    
    ''' <summary>
    ''' Same field layout as the preceding class for the shared QueryResult, User and date fields,
    ''' but this class adds owner fields and model__c and has no pricing fields.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Typed User here, whereas the history class below types its createdByField as Name.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Paired with createdDateFieldSpecified; this class has 6 nullable value fields, each with
    ''' such a flag.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private feedSubscriptionsForEntityField As QueryResult
    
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
    ''' Typed Name, stored separately from the ownerIdField string; neither is derived from the
    ''' other.
    ''' </summary>
    Private ownerField As Name
    
    ''' <summary>
    ''' Plain string with no flag, so it is written whenever not Nothing.
    ''' </summary>
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' The only field in this class not shared with device_price__c; a plain String with no
    ''' Specified flag.
    ''' </summary>
    Private model__cField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' Returns the stored reference; changes to it bypass the setter and its notification.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            ' Field is stored before notifying, so handlers reading the property see the new
            ' value.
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
            ' The date is stored without touching CreatedDateSpecified; set both for the value to
            ' be sent.
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' False by default, which keeps CreatedDate out of the XML for a new record.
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
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            ' Nothing, True and False are kept apart; the flag below decides whether any of them
            ' is written.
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Name() As String
        Get
            ' Order 13, the same position it has in device_price__c; the numbering is per class
            ' and continues differently from 16 onward.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property Owner() As Name
        Get
            ' Returns the Name object; it is not looked up from OwnerId.
            Return Me.ownerField
        End Get
        Set
            ' Assigning here leaves OwnerId unchanged; update both if they must match.
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property OwnerId() As String
        Get
            ' Order 17; inserting Owner and OwnerId at 16 and 17 shifts ProcessInstances and
            ' ProcessSteps to 18 and 19 in this class.
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Needs SystemModstampSpecified True to be written, as xsi:nil when Nothing.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            ' Order 21, then model__c at 22, giving 23 ordered elements numbered 0 through 22.
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property model__c() As String
        Get
            ' Returned as stored, Nothing if never assigned or not in the XML.
            Return Me.model__cField
        End Get
        Set
            ' Stores any string, including empty; no validation is done here.
            Me.model__cField = value
            Me.RaisePropertyChanged("model__c")
        End Set
    End Property
End Class

'''<remarks/>
<System.Serializable()>  _
<System.ComponentModel.DesignerCategoryAttribute("code")>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408")>  _
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class billing_cd__History
    Inherits sObject
    
    ''' <summary>
    ''' Typed Name, not User as in the two classes above, so code handling creators across these
    ''' classes cannot treat the property as one type.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' One of only two nullable value fields in this class, each with its own Specified flag.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain String naming which value changed; the class does not check it against any list of
    ''' names.
    ''' </summary>
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Declared As Object, so XmlSerializer writes the runtime type with xsi:type and the type read
    ''' back depends on the XML; callers must test the type before converting.
    ''' </summary>
    Private newValueField As Object
    
    ''' <summary>
    ''' Same Object typing as newValueField; the two are independent, and nothing compares or
    ''' requires them to differ.
    ''' </summary>
    Private oldValueField As Object
    
    ''' <summary>
    ''' Typed billing_cd__c and kept apart from parentIdField; neither setter updates the other.
    ''' </summary>
    Private parentField As billing_cd__c
    
    ''' <summary>
    ''' String reference to the parent, written whenever it is not Nothing.
    ''' </summary>
    Private parentIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As Name
        Get
            ' Returns a Name object; Order 0 makes it the first element of this class's XML.
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Date only; CreatedDateSpecified must also be True for it to be written.
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' Set True by the serializer when CreatedDate was present in the XML read.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Field() As String
        Get
            ' Returns the string exactly as stored, Nothing if the element was absent or xsi:nil.
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
            Me.RaisePropertyChanged("Field")
        End Set
    End Property
    
    '''<remarks/>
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property NewValue() As Object
        Get
            ' Because the type is Object, Option Strict Off lets a caller assign this result
            ' straight to a typed variable; a mismatch then throws at run time, not at compile
            ' time.
            Return Me.newValueField
        End Get
        Set
            ' Any object is accepted; a type XmlSerializer was not told about can make
            ' serialization fail when the record is written.
            Me.newValueField = value
            Me.RaisePropertyChanged("NewValue")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property OldValue() As Object
        Get
            ' Handle exactly as NewValue: check for Nothing and test the runtime type before use.
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
            Me.RaisePropertyChanged("OldValue")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As billing_cd__c
        Get
            ' Returns the billing_cd__c object by reference; it is not loaded from ParentId.
            Return Me.parentField
        End Get
        Set
            ' Setting Parent leaves ParentId as it was; set both if they must agree.
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property ParentId() As String
        Get
            ' Order 8, the last of the nine ordered elements in this class, numbered 0 through 8.
            Return Me.parentIdField
        End Get
        Set
            ' Stored then announced under the name ParentId, the last notification this class can
            ' raise.
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
End Class
