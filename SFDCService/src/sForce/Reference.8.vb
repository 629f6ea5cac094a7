' Holds two record shapes exchanged as XML with a SOAP service in the sobject enterprise
' namespace: a rental task record and a history row that records one field change on such a
' record. Both derive from sObject and are plain property bags. Every setter stores the value and
' then calls the inherited RaisePropertyChanged with the property's own name, so observers hear
' about each assignment, even one that stores the same value again. XmlSerializer reads the Order
' attributes to fix the element sequence, and the paired Specified flags decide whether the
' nullable date and Boolean elements are written at all. Neither class validates, copies or
' cross-checks what it is given.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' Serializable lets runtime serialization carry the private fields, Specified flags included.
    ''' XmlTypeAttribute puts the type's XML name in the enterprise sobject namespace, so it lines
    ''' up with the service schema. DebuggerStepThrough makes the debugger step over these one-line
    ''' accessors, and DesignerCategory("code") opens the class as code rather than in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     Serializable()>  _
    Public Class rentalTask__c
        Inherits sObject
        
        ''' <summary>
        ''' Each QueryResult field only holds a reference to whatever the caller or the deserializer
        ''' supplies. No code in this class fills, merges or clears these collections, so an
        ''' instance built by hand leaves them Nothing until they are set.
        ''' </summary>
        Private attachedContentDocumentsField As QueryResult
        
        Private attachmentsField As QueryResult
        
        Private combinedAttachmentsField As QueryResult
        
        ''' <summary>
        ''' CreatedBy and CreatedById are kept in separate fields, and setting one never touches the
        ''' other. A caller that changes the Id and also sends the object must keep the two
        ''' consistent itself.
        ''' </summary>
        Private createdByField As User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Every nullable date or Boolean here has a companion Specified flag. Because a Boolean
        ''' field starts False, a newly constructed instance writes none of these elements until its
        ''' flag is set.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Stays False until code or the deserializer sets it. XmlSerializer sets it to True when
        ''' reading a message that contains the CreatedDate element.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private feedSubscriptionsForEntityField As QueryResult
        
        Private historiesField As QueryResult
        
        ''' <summary>
        ''' The field has three states (Nothing, True, False), and IsDeletedSpecified separately
        ''' decides whether any of them is sent.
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
        ''' The record's Name is stored exactly as given, with no length or content check.
        ''' </summary>
        Private nameField As String
        
        Private notesField As QueryResult
        
        Private notesAndAttachmentsField As QueryResult
        
        ''' <summary>
        ''' Owner is typed as Name, while CreatedBy and LastModifiedBy are typed as User. An owner
        ''' value must therefore be built from the Name type.
        ''' </summary>
        Private ownerField As Name
        
        Private ownerIdField As String
        
        Private processInstancesField As QueryResult
        
        Private processStepsField As QueryResult
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private userRecordAccessField As UserRecordAccess
        
        ''' <summary>
        ''' From here on the fields follow a double-underscore naming: __c for a plain value, __r
        ''' for a related object. They are serialized after the standard fields.
        ''' </summary>
        Private classification__cField As String
        
        Private customer__cField As String
        
        ''' <summary>
        ''' customer__r holds a kokyaku__c object and customer__c holds a string. The two are
        ''' independent fields, so assigning one leaves the other unchanged.
        ''' </summary>
        Private customer__rField As kokyaku__c
        
        Private detail__cField As String
        
        ''' <summary>
        ''' limitDate__c is written as a day-only date (see its property), unlike the standard
        ''' timestamps above.
        ''' </summary>
        Private limitDate__cField As System.Nullable(Of Date)
        
        Private limitDate__cFieldSpecified As Boolean
        
        Private mailTitle__cField As String
        
        Private questioner__cField As String
        
        Private remarks__cField As String
        
        Private requestDate__cField As System.Nullable(Of Date)
        
        Private requestDate__cFieldSpecified As Boolean
        
        Private responsible__cField As String
        
        ''' <summary>
        ''' responsible__r, typed support_workers__c, is paired with the string responsible__c in
        ''' the same independent way as the customer fields.
        ''' </summary>
        Private responsible__rField As support_workers__c
        
        ''' <summary>
        ''' Any string is accepted; no set of allowed status values is enforced in this class.
        ''' </summary>
        Private status__cField As String
        
        ''' <summary>
        ''' Order:=0 starts this class's own element sequence. XmlSerializer writes the base sObject
        ''' elements first, then these in ascending Order. Once any member carries an Order, all
        ''' serialized members must, so a new property needs the next unused number.
        ''' IsNullable:=true turns a Nothing value into an element marked xsi:nil instead of leaving
        ''' the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property AttachedContentDocuments() As QueryResult
            Get
                Return Me.attachedContentDocumentsField
            End Get
            Set
                ' The value is stored before the notification is raised, so a handler that reads
                ' AttachedContentDocuments already sees the new reference.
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
        ''' CreatedBy is a whole User object nested inside this record, and it is serialized as a
        ''' child element in its own right.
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
        ''' Output depends on CreatedDateSpecified together with the value. If the flag is False,
        ''' the element is omitted whatever the value. If the flag is True and the value is Nothing,
        ''' an xsi:nil element is written. If the flag is True with a value, a full dateTime is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                Return Me.createdDateField
            End Get
            Set
                ' Setting CreatedDate does not set CreatedDateSpecified. A caller sending a date
                ' must set both, or the value silently stays out of the XML.
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still pairs it with
        ''' CreatedDate by the name-plus-Specified pattern and consults it when writing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Assigning True without a CreatedDate value sends an explicit nil element rather
                ' than omitting it.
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
        ''' IsDeleted is only written when IsDeletedSpecified is True. A stored False with the flag
        ''' left False sends nothing at all.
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
        ''' Deserialization sets this flag to True whenever the IsDeleted element was present,
        ''' including when it carried xsi:nil.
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
        ''' LastModifiedBy and LastModifiedById have the same independence as the CreatedBy pair:
        ''' neither setter updates the other.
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
        ''' LastModifiedDate follows the same flag rule as CreatedDate. A value without
        ''' LastModifiedDateSpecified set to True is never sent.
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
        
        ''' <summary>
        ''' LastReferencedDate and LastViewedDate each need their own flag. Setting one flag has no
        ''' effect on the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' Notes and NotesAndAttachments are separate QueryResult references. Nothing here relates
        ''' their contents to Attachments or CombinedAttachments.
        ''' </summary>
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
        ''' Owner and OwnerId are kept in separate fields with no link between them. Changing
        ''' OwnerId leaves any stored Owner object as it was.
        ''' </summary>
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
        
        ''' <summary>
        ''' ProcessInstances and ProcessSteps are stored only as references and are written in Order
        ''' 19 and 20.
        ''' </summary>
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
        
        ''' <summary>
        ''' SystemModstamp is written only while SystemModstampSpecified is True, the same as the
        ''' other timestamps.
        ''' </summary>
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
        ''' UserRecordAccess is serialized as a nested element like any other object property, in
        ''' position 22.
        ''' </summary>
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
        
        ''' <summary>
        ''' The custom fields continue the numbering at 23, after UserRecordAccess. Inserting a
        ''' field in the middle means renumbering every later Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property classification__c() As String
            Get
                Return Me.classification__cField
            End Get
            Set
                Me.classification__cField = value
                Me.RaisePropertyChanged("classification__c")
            End Set
        End Property
        
        ''' <summary>
        ''' customer__c holds a string and is not checked against customer__r.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property customer__c() As String
            Get
                Return Me.customer__cField
            End Get
            Set
                Me.customer__cField = value
                Me.RaisePropertyChanged("customer__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a kokyaku__c object here does not fill customer__c. A caller that needs both
        ''' in the XML sets both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
        Public Property customer__r() As kokyaku__c
            Get
                Return Me.customer__rField
            End Get
            Set
                Me.customer__rField = value
                Me.RaisePropertyChanged("customer__r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property detail__c() As String
            Get
                Return Me.detail__cField
            End Get
            Set
                Me.detail__cField = value
                Me.RaisePropertyChanged("detail__c")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "date" writes only the calendar day. A Date carrying 15:30 as its time of day
        ''' is sent as its day alone and reads back at 00:00, so the time is lost in a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=27)>  _
        Public Property limitDate__c() As System.Nullable(Of Date)
            Get
                Return Me.limitDate__cField
            End Get
            Set
                Me.limitDate__cField = value
                Me.RaisePropertyChanged("limitDate__c")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the timestamps, limitDate__c is left out of the XML unless this flag is True,
        ''' even when a date is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property limitDate__cSpecified() As Boolean
            Get
                Return Me.limitDate__cFieldSpecified
            End Get
            Set
                Me.limitDate__cFieldSpecified = value
                Me.RaisePropertyChanged("limitDate__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' mailTitle__c, questioner__c and remarks__c are free strings. A Nothing value is still
        ''' written, as an xsi:nil element, because these have no Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property mailTitle__c() As String
            Get
                Return Me.mailTitle__cField
            End Get
            Set
                Me.mailTitle__cField = value
                Me.RaisePropertyChanged("mailTitle__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
        Public Property questioner__c() As String
            Get
                Return Me.questioner__cField
            End Get
            Set
                Me.questioner__cField = value
                Me.RaisePropertyChanged("questioner__c")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
        Public Property remarks__c() As String
            Get
                Return Me.remarks__cField
            End Get
            Set
                Me.remarks__cField = value
                Me.RaisePropertyChanged("remarks__c")
            End Set
        End Property
        
        ''' <summary>
        ''' requestDate__c is day-only in the same way as limitDate__c. Any time of day is dropped
        ''' on serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=31)>  _
        Public Property requestDate__c() As System.Nullable(Of Date)
            Get
                Return Me.requestDate__cField
            End Get
            Set
                Me.requestDate__cField = value
                Me.RaisePropertyChanged("requestDate__c")
            End Set
        End Property
        
        ''' <summary>
        ''' requestDate__cSpecified must be True for requestDate__c to be written, and
        ''' deserialization sets it when the element arrives.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property requestDate__cSpecified() As Boolean
            Get
                Return Me.requestDate__cFieldSpecified
            End Get
            Set
                Me.requestDate__cFieldSpecified = value
                Me.RaisePropertyChanged("requestDate__cSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' responsible__c is independent of responsible__r, and neither setter updates the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
        Public Property responsible__c() As String
            Get
                Return Me.responsible__cField
            End Get
            Set
                Me.responsible__cField = value
                Me.RaisePropertyChanged("responsible__c")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a support_workers__c object here serializes the whole nested object at Order
        ''' 33.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
        Public Property responsible__r() As support_workers__c
            Get
                Return Me.responsible__rField
            End Get
            Set
                Me.responsible__rField = value
                Me.RaisePropertyChanged("responsible__r")
            End Set
        End Property
        
        ''' <summary>
        ''' status__c is the last element, at Order 34. A new custom field added after it would take
        ''' Order 35.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=34)>  _
        Public Property status__c() As String
            Get
                Return Me.status__cField
            End Get
            Set
                ' As in every setter, the value is stored first and the change notification is
                ' raised second.
                Me.status__cField = value
                Me.RaisePropertyChanged("status__c")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' rentalTask__History is a second sObject type in the same namespace. Its own Order numbering
    ''' starts again at 0, independent of rentalTask__c.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class rentalTask__History
        Inherits sObject
        
        ''' <summary>
        ''' Unlike rentalTask__c, CreatedBy here is typed Name rather than User, so a User object
        ''' cannot be assigned.
        ''' </summary>
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Field, OldValue and NewValue are stored independently. Nothing checks that the values
        ''' belong to, or fit the type of, the field named here.
        ''' </summary>
        Private fieldField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' NewValue and OldValue are typed Object. XmlSerializer writes a primitive value such as a
        ''' String, Date or Boolean with an xsi:type attribute, and throws an
        ''' InvalidOperationException for a runtime type it was not told about.
        ''' </summary>
        Private newValueField As Object
        
        Private oldValueField As Object
        
        ''' <summary>
        ''' Parent holds a full rentalTask__c, while ParentId holds a separate string. Setting one
        ''' does not fill in or check the other.
        ''' </summary>
        Private parentField As rentalTask__c
        
        Private parentIdField As String
        
        ''' <summary>
        ''' History rows have no Specified flags for their reference properties, so a Nothing
        ''' CreatedBy is still written as an xsi:nil element.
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
        ''' CreatedDate on a history row is written only when CreatedDateSpecified is True, as in
        ''' rentalTask__c.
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
        ''' IsDeleted here behaves like the task's IsDeleted: three states, gated by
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
        ''' On reading, an element whose xsi:type names a known primitive becomes that type. An
        ''' element without xsi:type becomes an array of XmlNode, so callers should check the
        ''' runtime type before casting.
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
        ''' OldValue behaves the same way as NewValue, and the two are not compared or validated
        ''' against each other.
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
        ''' Parent nests a whole rentalTask__c, with all its own elements, inside the history row
        ''' when it is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Parent() As rentalTask__c
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        ''' <summary>
        ''' ParentId is the last element, at Order 8. Any new history property would take Order 9.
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
