' Rentalitem__c carries one record of a custom object between .NET code and the Salesforce
' enterprise SOAP API, serialized by XmlSerializer in the enterprise sObject namespace. Each
' property stores into one private field and then calls the inherited RaisePropertyChanged with
' its own property name, so listeners hear of every assignment. XmlSerializer writes and reads the
' child elements in the sequence set by each Order value, from 0 to 32. Each nullable Boolean and
' Date property has a companion Specified flag that decides whether its element is emitted at all,
' and callers must set that flag themselves. String and object properties have no flag and are
' written as nil elements when they hold Nothing.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class Rentalitem__c
    Inherits sObject
    
    ''' <summary>
    ''' Each backing field is read and written by its matching property, whose setter also raises
    ''' the change notification, so assigning through the property rather than the field keeps
    ''' listeners in step.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    ''' <summary>
    ''' A nullable Boolean paired with a Specified field: XmlSerializer looks at the Specified flag,
    ''' not HasValue, when deciding whether to write this element.
    ''' </summary>
    Private bPO_anshin_OP__cField As System.Nullable(Of Boolean)
    
    Private bPO_anshin_OP__cFieldSpecified As Boolean
    
    Private bPOitem__cField As String
    
    Private bPOuseFlg__cField As System.Nullable(Of Boolean)
    
    Private bPOuseFlg__cFieldSpecified As Boolean
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' The related User object and the CreatedById string are stored separately; assigning one
    ''' never updates the other, so a caller that needs both must set both.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Dates follow the same value-plus-Specified pattern as the Booleans, so an unset Specified
    ''' leaves the date out of the outgoing XML even when it has a value.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private externalIdRentalSyouhin__cField As String
    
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
    ''' Owner holds a Name object while OwnerId holds a string, and the two are independent fields
    ''' with no syncing between them.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    Private capacity__cField As String
    
    ''' <summary>
    ''' Fields ending in __r hold QueryResult objects for related records; they stay Nothing unless
    ''' a response contains that element.
    ''' </summary>
    Private devicePrice_item__rField As QueryResult
    
    Private item_BPO__rField As QueryResult
    
    Private memo__cField As String
    
    Private mini_name__cField As String
    
    Private model_kind__cField As String
    
    Private rentalitem_rb1__rField As QueryResult
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' The getter hands back the stored reference itself, so changes made inside the
            ' returned QueryResult raise no notification on this record.
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            ' The notification is raised after the assignment, so a listener that reads the
            ' property back during the event already sees the new value.
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    ''' <summary>
    ''' Order values count from zero, so Order:=1 makes Attachments the second child element written
    ''' and the second one expected when reading.
    ''' </summary>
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
    
    ''' <summary>
    ''' IsNullable lets a Nothing value go out as an explicit nil element, but only when
    ''' BPO_anshin_OP__cSpecified is True; otherwise nothing is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property BPO_anshin_OP__c() As System.Nullable(Of Boolean)
        Get
            Return Me.bPO_anshin_OP__cField
        End Get
        Set
            ' Assigning a value here leaves BPO_anshin_OP__cSpecified untouched, so setting True
            ' while the flag stays False still sends no element.
            Me.bPO_anshin_OP__cField = value
            Me.RaisePropertyChanged("BPO_anshin_OP__c")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer reads it by naming
    ''' convention: for a member X it checks XSpecified before writing X.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BPO_anshin_OP__cSpecified() As Boolean
        Get
            Return Me.bPO_anshin_OP__cFieldSpecified
        End Get
        Set
            ' When XML containing this element is read, XmlSerializer sets the flag to True, so a
            ' round-tripped record keeps sending the field back.
            Me.bPO_anshin_OP__cFieldSpecified = value
            Me.RaisePropertyChanged("BPO_anshin_OP__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A string needs no Specified flag: Nothing is written as a nil element because IsNullable is
    ''' True, and any other value, including an empty string, is written as text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property BPOitem__c() As String
        Get
            Return Me.bPOitem__cField
        End Get
        Set
            Me.bPOitem__cField = value
            Me.RaisePropertyChanged("BPOitem__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Same value-plus-flag pattern as BPO_anshin_OP__c. For example, after BPOuseFlg__c = False
    ''' and BPOuseFlg__cSpecified = True, the element is written with the text false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property BPOuseFlg__c() As System.Nullable(Of Boolean)
        Get
            Return Me.bPOuseFlg__cField
        End Get
        Set
            Me.bPOuseFlg__cField = value
            Me.RaisePropertyChanged("BPOuseFlg__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BPOuseFlg__cSpecified() As Boolean
        Get
            Return Me.bPOuseFlg__cFieldSpecified
        End Get
        Set
            Me.bPOuseFlg__cFieldSpecified = value
            Me.RaisePropertyChanged("BPOuseFlg__cSpecified")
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
    
    ''' <summary>
    ''' CreatedBy and CreatedById take adjacent Order slots 6 and 7, so reordering properties in
    ''' source does not change the XML order; only these numbers do.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' To send CreatedDate, assign the date and also set CreatedDateSpecified to True; with only
    ''' the first step the element is omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
    ''' Set by XmlSerializer when a CreatedDate element is read, so after reading a record this flag
    ''' shows whether the response carried the date.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property ExternalIdRentalSyouhin__c() As String
        Get
            Return Me.externalIdRentalSyouhin__cField
        End Get
        Set
            Me.externalIdRentalSyouhin__cField = value
            Me.RaisePropertyChanged("ExternalIdRentalSyouhin__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    ''' IsDeleted keeps three states: Nothing, True and False. Whether it is written at all still
    ''' depends on IsDeletedSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
    ''' Clearing this flag drops the IsDeleted element from output even if IsDeleted holds True.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
    ''' The XML element name comes from the property name as written, so renaming this property
    ''' would change the element it reads and writes.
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
    
    ''' <summary>
    ''' Owner is typed Name while the record also has a string Name property. They are separate
    ''' members, sharing only the word in the source.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' SystemModstamp uses the same value-plus-Specified pattern as the other dates, at Order 24.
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
    ''' Like every Specified flag here, this one raises its own change notification under the name
    ''' SystemModstampSpecified, separate from the value's notification.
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
    ''' UserRecordAccess is at Order 25, the last of the capitalized properties; the lower-case
    ''' custom properties come after it, at Order 26 to 32.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
    ''' Element names are case-sensitive in XML, so the lower-case capacity__c must keep its
    ''' spelling to match the incoming element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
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
    ''' Like the other __r members, this holds a QueryResult reference and has no Specified flag;
    ''' Nothing is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property devicePrice_item__r() As QueryResult
        Get
            Return Me.devicePrice_item__rField
        End Get
        Set
            Me.devicePrice_item__rField = value
            Me.RaisePropertyChanged("devicePrice_item__r")
        End Set
    End Property
    
    ''' <summary>
    ''' item_BPO__r is at Order 28, between devicePrice_item__r and memo__c; moving it means
    ''' renumbering, not only moving the code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property item_BPO__r() As QueryResult
        Get
            Return Me.item_BPO__rField
        End Get
        Set
            Me.item_BPO__rField = value
            Me.RaisePropertyChanged("item_BPO__r")
        End Set
    End Property
    
    ''' <summary>
    ''' memo__c is a plain string at Order 29 with no flag, so a caller clears it on the wire by
    ''' assigning Nothing, which goes out as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property memo__c() As String
        Get
            Return Me.memo__cField
        End Get
        Set
            Me.memo__cField = value
            Me.RaisePropertyChanged("memo__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property mini_name__c() As String
        Get
            Return Me.mini_name__cField
        End Get
        Set
            Me.mini_name__cField = value
            Me.RaisePropertyChanged("mini_name__c")
        End Set
    End Property
    
    ''' <summary>
    ''' model_kind__c follows mini_name__c at Order 31. A new property inserted between them would
    ''' need the later numbers shifted so each value stays unique.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property model_kind__c() As String
        Get
            Return Me.model_kind__cField
        End Get
        Set
            Me.model_kind__cField = value
            Me.RaisePropertyChanged("model_kind__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 32 is the highest value in use. XmlSerializer requires an Order on every element
    ''' member once any member has one, so a new property needs Order 33 or a free slot.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property rentalitem_rb1__r() As QueryResult
        Get
            Return Me.rentalitem_rb1__rField
        End Get
        Set
            Me.rentalitem_rb1__rField = value
            ' The notification name here uses the lower-case spelling of the property, so
            ' listeners filtering by property name must match that case exactly.
            Me.RaisePropertyChanged("rentalitem_rb1__r")
        End Set
    End Property
End Class
