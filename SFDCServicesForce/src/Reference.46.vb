Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class Lot__History
    Inherits sObject
    
    ''' <summary>
    ''' Backing field for CreatedBy. Here it is typed Name, while Lot__c's CreatedBy is typed User,
    ''' so code that fills both classes from one source has to handle the two types separately.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Holds the value itself. The flag below, not whether this field is Nothing, decides whether
    ''' XmlSerializer emits the element.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts False, so a new object leaves CreatedDate out of serialized output even after
    ''' CreatedDate is assigned, until this flag is set True.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private fieldField As String
    
    ''' <summary>
    ''' Tri-state storage: True, False or Nothing. Emission is governed separately by
    ''' isDeletedFieldSpecified.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed Object so it can carry a value of whatever type the changed field had. The serializer
    ''' records the runtime type in an xsi:type attribute, and that attribute is how the type is
    ''' restored on read.
    ''' </summary>
    Private newValueField As Object
    
    Private oldValueField As Object
    
    ''' <summary>
    ''' Object form of the parent link, while parentIdField carries the same link as a bare id
    ''' string. No code in this class keeps the two in step.
    ''' </summary>
    Private parentField As Lot__c
    
    Private parentIdField As String
    
    ''' <summary>
    ''' Order:=0 starts this class's element sequence. IsNullable:=true means a Nothing value is
    ''' written as an element marked xsi:nil instead of being dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            ' Runs after the assignment, so a handler reading CreatedBy sees the new value. There
            ' is no equality check, so assigning the same value again still notifies.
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
    ''' When CreatedDateSpecified is True and the value is Nothing, the element goes out marked
    ''' xsi:nil. When the flag is False, the element is skipped whatever the value is.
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
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. On deserialization XmlSerializer sets it
    ''' True when a CreatedDate element is present, which lets readers tell a missing element from
    ''' one that arrived.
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
    ''' String with no Specified partner, so a Nothing value is still written, as a nil element,
    ''' because IsNullable is true.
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
    ''' Setting IsDeleted does not set IsDeletedSpecified. Assigning False without also setting the
    ''' flag sends nothing for this element.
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
    ''' The serializer writes the runtime type of the assigned object. Assigning an instance of a
    ''' class the serializer has not been told about makes serialization raise an error.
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
    ''' Declared with Order 6, right after NewValue, so the new value precedes the old one in the
    ''' output element sequence.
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
    ''' Order 7 and 8 place this object reference ahead of ParentId in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As Lot__c
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting ParentId leaves Parent untouched. If both are sent, update or clear the other one so
    ''' they do not name different records.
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class Lot__c
    Inherits sObject
    
    ''' <summary>
    ''' Related-record collections in this class are held as QueryResult objects rather than arrays.
    ''' Each starts as Nothing and, being IsNullable, serializes as a nil element when left that
    ''' way.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' User-typed reference, unlike the Name-typed CreatedBy in Lot__History. createdByIdField
    ''' below holds the id separately.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' QueryResult collection like the attachment fields above. It has no Specified flag because
    ''' reference types are emitted or nil-marked directly.
    ''' </summary>
    Private feedSubscriptionsForEntityField As QueryResult
    
    ''' <summary>
    ''' Holds related history records as a QueryResult. Nothing here ties its contents to the
    ''' Lot__History class's Parent field.
    ''' </summary>
    Private historiesField As QueryResult
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with lastModifiedByIdField. The two are stored separately and neither setter updates
    ''' the other.
    ''' </summary>
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each Nullable(Of Date) field from here on has its own Specified flag directly after it, and
    ''' the two must be set together for the value to be sent.
    ''' </summary>
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backing field for the String property Name, which is unrelated to the Name type used by
    ''' Lot__History.CreatedBy.
    ''' </summary>
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Plain String fields like this one need no Specified flag, since Nothing is expressed as nil.
    ''' </summary>
    Private pJName__cField As String
    
    Private pJNo__cField As String
    
    ''' <summary>
    ''' Object form of the PJNo__c link. The __c string and this __r object are independent fields,
    ''' and assigning one does not change the other.
    ''' </summary>
    Private pJNo__rField As kittinganken__c
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference-typed field with no Specified partner, serialized at Order 23.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess
    
    ''' <summary>
    ''' QueryResult collection serialized at Order 24, after the standard fields and ahead of the
    ''' lowercase custom numeric fields.
    ''' </summary>
    Private iPadkitingmanagement__rField As QueryResult
    
    ''' <summary>
    ''' The numeric fields from here down are Nullable(Of Double), so whole numbers arrive as Double
    ''' values. Converting with CInt rounds to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Private jyuryoudaisu__cField As System.Nullable(Of Double)
    
    Private jyuryoudaisu__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each numeric value field has a _hidden__c counterpart with its own value and Specified flag.
    ''' Nothing in this class copies between the pair, so each must be set on its own.
    ''' </summary>
    Private jyuryoudaisu_hidden__cField As System.Nullable(Of Double)
    
    Private jyuryoudaisu_hidden__cFieldSpecified As Boolean
    
    Private kakunindaisu__cField As System.Nullable(Of Double)
    
    Private kakunindaisu__cFieldSpecified As Boolean
    
    Private kakunindaisu_hidden__cField As System.Nullable(Of Double)
    
    Private kakunindaisu_hidden__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored as Double, so a value of 12 reads back as 12.0, and ToString formats it as "12".
    ''' Whole numbers stay exact only up to 2^53.
    ''' </summary>
    Private lotNo__cField As System.Nullable(Of Double)
    
    Private lotNo__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' String with no Specified flag, serialized at Order 30 between lotNo__c and
    ''' nouhinDaisuJisseki__c.
    ''' </summary>
    Private lot_ExternalID__cField As String
    
    Private nouhinDaisuJisseki__cField As System.Nullable(Of Double)
    
    Private nouhinDaisuJisseki__cFieldSpecified As Boolean
    
    Private nouhinDaisuJisseki_hidden__cField As System.Nullable(Of Double)
    
    Private nouhinDaisuJisseki_hidden__cFieldSpecified As Boolean
    
    Private nouhinDaisuYotei__cField As System.Nullable(Of Double)
    
    Private nouhinDaisuYotei__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored as a full Date, but its property's DataType:="date" makes only the calendar date
    ''' reach the XML.
    ''' </summary>
    Private nouhinYoteibi__cField As System.Nullable(Of Date)
    
    Private nouhinYoteibi__cFieldSpecified As Boolean
    
    Private sagyotyudaisu__cField As System.Nullable(Of Double)
    
    Private sagyotyudaisu__cFieldSpecified As Boolean
    
    Private sagyotyudaisu_hidden__cField As System.Nullable(Of Double)
    
    Private sagyotyudaisu_hidden__cFieldSpecified As Boolean
    
    Private setteidaisu__cField As System.Nullable(Of Double)
    
    Private setteidaisu__cFieldSpecified As Boolean
    
    Private setteidaisu_hidden__cField As System.Nullable(Of Double)
    
    Private setteidaisu_hidden__cFieldSpecified As Boolean
    
    Private siwakedaisu__cField As System.Nullable(Of Double)
    
    Private siwakedaisu__cFieldSpecified As Boolean
    
    Private siwakedaisu_hidden__cField As System.Nullable(Of Double)
    
    Private siwakedaisu_hidden__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Last value and flag pair declared in the class. Its hidden twin follows and is the final
    ''' serialized element, at Order 42.
    ''' </summary>
    Private syukkadaisu__cField As System.Nullable(Of Double)
    
    Private syukkadaisu__cFieldSpecified As Boolean
    
    Private syukkadaisu_hidden__cField As System.Nullable(Of Double)
    
    Private syukkadaisu_hidden__cFieldSpecified As Boolean
    
    ''' <summary>
    ''' Lot__c's own Order sequence restarts at 0 and runs through 42. Inserting a serialized
    ''' property means renumbering the ones after it to keep the intended element sequence.
    ''' </summary>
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
    ''' Order 3 here, versus Order 0 for CreatedBy in Lot__History, because each class numbers its
    ''' own elements.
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
    ''' Same pattern as Lot__History.CreatedDate: the value is only emitted when
    ''' CreatedDateSpecified is True.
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
    ''' Flag for CreatedDate. Leave it False to omit the element, for example when building an
    ''' object to send where the value should not be included.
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
    ''' User object form of the last modifier. LastModifiedById at Order 10 follows it in the
    ''' output.
    ''' </summary>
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
    
    ''' <summary>
    ''' Requires LastModifiedDateSpecified set True to reach the XML. Assigning a value alone leaves
    ''' the element out.
    ''' </summary>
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
    ''' String with no Specified flag, so a Nothing name is written as nil rather than omitted.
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
    ''' Order 17. Setting it does not affect PJNo__c or PJNo__r.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property PJName__c() As String
        Get
            Return Me.pJName__cField
        End Get
        Set
            Me.pJName__cField = value
            Me.RaisePropertyChanged("PJName__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property PJNo__c() As String
        Get
            Return Me.pJNo__cField
        End Get
        Set
            Me.pJNo__cField = value
            Me.RaisePropertyChanged("PJNo__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Carries a kittinganken__c object at Order 19, immediately after the PJNo__c string that
    ''' holds the same link as text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property PJNo__r() As kittinganken__c
        Get
            Return Me.pJNo__rField
        End Get
        Set
            Me.pJNo__rField = value
            Me.RaisePropertyChanged("PJNo__r")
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
    ''' Another nullable date with a separate flag. After deserialization, SystemModstampSpecified
    ''' tells whether the element was present at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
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
    ''' Set by XmlSerializer on read when the SystemModstamp element exists. When building outgoing
    ''' objects it must be set by hand.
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
    ''' Order 23. No Specified flag, because the type is a reference type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
    ''' Name starts lowercase, unlike the standard properties above, and is kept as is because the
    ''' element name in the XML is taken from the property name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property iPadkitingmanagement__r() As QueryResult
        Get
            Return Me.iPadkitingmanagement__rField
        End Get
        Set
            Me.iPadkitingmanagement__rField = value
            Me.RaisePropertyChanged("iPadkitingmanagement__r")
        End Set
    End Property
    
    ''' <summary>
    ''' First of the custom numeric properties. Each value property is followed by its Specified
    ''' flag and then its _hidden__c twin with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property jyuryoudaisu__c() As System.Nullable(Of Double)
        Get
            Return Me.jyuryoudaisu__cField
        End Get
        Set
            Me.jyuryoudaisu__cField = value
            Me.RaisePropertyChanged("jyuryoudaisu__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for jyuryoudaisu__c to be sent, including when the value is Nothing and should
    ''' go out as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property jyuryoudaisu__cSpecified() As Boolean
        Get
            Return Me.jyuryoudaisu__cFieldSpecified
        End Get
        Set
            Me.jyuryoudaisu__cFieldSpecified = value
            Me.RaisePropertyChanged("jyuryoudaisu__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of jyuryoudaisu__c. Setting one leaves the other and its flag unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property jyuryoudaisu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.jyuryoudaisu_hidden__cField
        End Get
        Set
            Me.jyuryoudaisu_hidden__cField = value
            Me.RaisePropertyChanged("jyuryoudaisu_hidden__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property jyuryoudaisu_hidden__cSpecified() As Boolean
        Get
            Return Me.jyuryoudaisu_hidden__cFieldSpecified
        End Get
        Set
            Me.jyuryoudaisu_hidden__cFieldSpecified = value
            Me.RaisePropertyChanged("jyuryoudaisu_hidden__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same value, flag and hidden-twin arrangement as jyuryoudaisu__c, at Order 27 and 28.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property kakunindaisu__c() As System.Nullable(Of Double)
        Get
            Return Me.kakunindaisu__cField
        End Get
        Set
            Me.kakunindaisu__cField = value
            Me.RaisePropertyChanged("kakunindaisu__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kakunindaisu__cSpecified() As Boolean
        Get
            Return Me.kakunindaisu__cFieldSpecified
        End Get
        Set
            Me.kakunindaisu__cFieldSpecified = value
            Me.RaisePropertyChanged("kakunindaisu__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property kakunindaisu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.kakunindaisu_hidden__cField
        End Get
        Set
            Me.kakunindaisu_hidden__cField = value
            Me.RaisePropertyChanged("kakunindaisu_hidden__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kakunindaisu_hidden__cSpecified() As Boolean
        Get
            Return Me.kakunindaisu_hidden__cFieldSpecified
        End Get
        Set
            Me.kakunindaisu_hidden__cFieldSpecified = value
            Me.RaisePropertyChanged("kakunindaisu_hidden__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Double-typed, so the caveats on whole numbers and CInt rounding apply when turning it into
    ''' an integer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property lotNo__c() As System.Nullable(Of Double)
        Get
            Return Me.lotNo__cField
        End Get
        Set
            Me.lotNo__cField = value
            Me.RaisePropertyChanged("lotNo__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for lotNo__c. It raises its own change notification, separate from the value's.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lotNo__cSpecified() As Boolean
        Get
            Return Me.lotNo__cFieldSpecified
        End Get
        Set
            Me.lotNo__cFieldSpecified = value
            Me.RaisePropertyChanged("lotNo__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike its numeric neighbours it has no Specified flag, so it is emitted as nil whenever it
    ''' is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property lot_ExternalID__c() As String
        Get
            Return Me.lot_ExternalID__cField
        End Get
        Set
            Me.lot_ExternalID__cField = value
            Me.RaisePropertyChanged("lot_ExternalID__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 31. Its hidden twin follows at Order 32 with a separate flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property nouhinDaisuJisseki__c() As System.Nullable(Of Double)
        Get
            Return Me.nouhinDaisuJisseki__cField
        End Get
        Set
            Me.nouhinDaisuJisseki__cField = value
            Me.RaisePropertyChanged("nouhinDaisuJisseki__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nouhinDaisuJisseki__cSpecified() As Boolean
        Get
            Return Me.nouhinDaisuJisseki__cFieldSpecified
        End Get
        Set
            Me.nouhinDaisuJisseki__cFieldSpecified = value
            Me.RaisePropertyChanged("nouhinDaisuJisseki__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property nouhinDaisuJisseki_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.nouhinDaisuJisseki_hidden__cField
        End Get
        Set
            Me.nouhinDaisuJisseki_hidden__cField = value
            Me.RaisePropertyChanged("nouhinDaisuJisseki_hidden__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nouhinDaisuJisseki_hidden__cSpecified() As Boolean
        Get
            Return Me.nouhinDaisuJisseki_hidden__cFieldSpecified
        End Get
        Set
            Me.nouhinDaisuJisseki_hidden__cFieldSpecified = value
            Me.RaisePropertyChanged("nouhinDaisuJisseki_hidden__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 33 value with its own flag. There is no hidden twin, so the next element is the date
    ''' at Order 34.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property nouhinDaisuYotei__c() As System.Nullable(Of Double)
        Get
            Return Me.nouhinDaisuYotei__cField
        End Get
        Set
            Me.nouhinDaisuYotei__cField = value
            Me.RaisePropertyChanged("nouhinDaisuYotei__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nouhinDaisuYotei__cSpecified() As Boolean
        Get
            Return Me.nouhinDaisuYotei__cFieldSpecified
        End Get
        Set
            Me.nouhinDaisuYotei__cFieldSpecified = value
            Me.RaisePropertyChanged("nouhinDaisuYotei__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType:="date" makes the serializer write only the date part, in yyyy-MM-dd form. A value
    ''' holding an afternoon time loses that time, and on read the time comes back as midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=34)>  _
    Public Property nouhinYoteibi__c() As System.Nullable(Of Date)
        Get
            Return Me.nouhinYoteibi__cField
        End Get
        Set
            Me.nouhinYoteibi__cField = value
            Me.RaisePropertyChanged("nouhinYoteibi__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Needed for nouhinYoteibi__c to be written, just as for the dateTime fields.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nouhinYoteibi__cSpecified() As Boolean
        Get
            Return Me.nouhinYoteibi__cFieldSpecified
        End Get
        Set
            Me.nouhinYoteibi__cFieldSpecified = value
            Me.RaisePropertyChanged("nouhinYoteibi__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 35. Set sagyotyudaisu__cSpecified as well, or the value is not serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property sagyotyudaisu__c() As System.Nullable(Of Double)
        Get
            Return Me.sagyotyudaisu__cField
        End Get
        Set
            Me.sagyotyudaisu__cField = value
            Me.RaisePropertyChanged("sagyotyudaisu__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sagyotyudaisu__cSpecified() As Boolean
        Get
            Return Me.sagyotyudaisu__cFieldSpecified
        End Get
        Set
            Me.sagyotyudaisu__cFieldSpecified = value
            Me.RaisePropertyChanged("sagyotyudaisu__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden twin at Order 36, stored and notified independently of sagyotyudaisu__c.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=36)>  _
    Public Property sagyotyudaisu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.sagyotyudaisu_hidden__cField
        End Get
        Set
            Me.sagyotyudaisu_hidden__cField = value
            Me.RaisePropertyChanged("sagyotyudaisu_hidden__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sagyotyudaisu_hidden__cSpecified() As Boolean
        Get
            Return Me.sagyotyudaisu_hidden__cFieldSpecified
        End Get
        Set
            Me.sagyotyudaisu_hidden__cFieldSpecified = value
            Me.RaisePropertyChanged("sagyotyudaisu_hidden__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 37. Follows the same value, flag and twin pattern as the other numeric properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=37)>  _
    Public Property setteidaisu__c() As System.Nullable(Of Double)
        Get
            Return Me.setteidaisu__cField
        End Get
        Set
            Me.setteidaisu__cField = value
            Me.RaisePropertyChanged("setteidaisu__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property setteidaisu__cSpecified() As Boolean
        Get
            Return Me.setteidaisu__cFieldSpecified
        End Get
        Set
            Me.setteidaisu__cFieldSpecified = value
            Me.RaisePropertyChanged("setteidaisu__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=38)>  _
    Public Property setteidaisu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.setteidaisu_hidden__cField
        End Get
        Set
            Me.setteidaisu_hidden__cField = value
            Me.RaisePropertyChanged("setteidaisu_hidden__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property setteidaisu_hidden__cSpecified() As Boolean
        Get
            Return Me.setteidaisu_hidden__cFieldSpecified
        End Get
        Set
            Me.setteidaisu_hidden__cFieldSpecified = value
            Me.RaisePropertyChanged("setteidaisu_hidden__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 39. Its hidden twin at Order 40 carries its own value and flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=39)>  _
    Public Property siwakedaisu__c() As System.Nullable(Of Double)
        Get
            Return Me.siwakedaisu__cField
        End Get
        Set
            Me.siwakedaisu__cField = value
            Me.RaisePropertyChanged("siwakedaisu__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property siwakedaisu__cSpecified() As Boolean
        Get
            Return Me.siwakedaisu__cFieldSpecified
        End Get
        Set
            Me.siwakedaisu__cFieldSpecified = value
            Me.RaisePropertyChanged("siwakedaisu__cSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=40)>  _
    Public Property siwakedaisu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.siwakedaisu_hidden__cField
        End Get
        Set
            Me.siwakedaisu_hidden__cField = value
            Me.RaisePropertyChanged("siwakedaisu_hidden__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property siwakedaisu_hidden__cSpecified() As Boolean
        Get
            Return Me.siwakedaisu_hidden__cFieldSpecified
        End Get
        Set
            Me.siwakedaisu_hidden__cFieldSpecified = value
            Me.RaisePropertyChanged("siwakedaisu_hidden__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 41, the last non-hidden numeric property in the sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=41)>  _
    Public Property syukkadaisu__c() As System.Nullable(Of Double)
        Get
            Return Me.syukkadaisu__cField
        End Get
        Set
            Me.syukkadaisu__cField = value
            Me.RaisePropertyChanged("syukkadaisu__c")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property syukkadaisu__cSpecified() As Boolean
        Get
            Return Me.syukkadaisu__cFieldSpecified
        End Get
        Set
            Me.syukkadaisu__cFieldSpecified = value
            Me.RaisePropertyChanged("syukkadaisu__cSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 42, the final serialized element of Lot__c.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=42)>  _
    Public Property syukkadaisu_hidden__c() As System.Nullable(Of Double)
        Get
            Return Me.syukkadaisu_hidden__cField
        End Get
        Set
            Me.syukkadaisu_hidden__cField = value
            Me.RaisePropertyChanged("syukkadaisu_hidden__c")
        End Set
    End Property
    
    ''' <summary>
    ''' Last flag in the class. Like every Specified property here, XmlIgnore keeps it out of the
    ''' XML, and its setter only stores and notifies.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property syukkadaisu_hidden__cSpecified() As Boolean
        Get
            Return Me.syukkadaisu_hidden__cFieldSpecified
        End Get
        Set
            Me.syukkadaisu_hidden__cFieldSpecified = value
            Me.RaisePropertyChanged("syukkadaisu_hidden__cSpecified")
        End Set
    End Property
End Class
