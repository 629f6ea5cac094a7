
''' <summary>
''' Defines four record shapes for the enterprise SOAP namespace: ProcessInstanceHistory,
''' Pricebook2History, Pricebook2 and PermissionSetLicenseAssign. Each derives from sObject and is a
''' field-backed data class that XmlSerializer turns into XML elements and back. Every property
''' setter stores its value first and then calls the inherited RaisePropertyChanged with the
''' property's own name, so bound listeners hear about each change. Value-typed fields are Nullable
''' and paired with an XmlIgnore'd Boolean named after the property plus Specified. XmlSerializer
''' reads that flag to decide whether the element is written at all, so callers must set both the
''' value and its flag. Order numbers on the elements fix the sequence in which they are written and
''' expected when read.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class ProcessInstanceHistory
    Inherits sObject
    
    ''' <summary>
    ''' Related record held as a Name object, while actorIdField keeps the Id as a plain string;
    ''' nothing in this class keeps the two in step, so assigning Actor leaves ActorId as it was,
    ''' and the reverse.
    ''' </summary>
    Private actorField As Name
    
    Private actorIdField As String
    
    ''' <summary>
    ''' Free text with no length or content check here; Nothing is accepted and, because the element
    ''' is marked IsNullable, goes out as a nil element rather than being left out.
    ''' </summary>
    Private commentsField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable so the record can hold no date at all, but whether the element is written is
    ''' decided by createdDateFieldSpecified, not by whether this has a value.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts False on construction, so a new record sends no CreatedDate element until a caller
    ''' sets CreatedDateSpecified to True; when XmlSerializer reads XML that contains the element,
    ''' it sets this flag itself.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private isPendingField As System.Nullable(Of Boolean)
    
    Private isPendingFieldSpecified As Boolean
    
    ''' <summary>
    ''' A second Name-typed reference kept apart from actorField; the two may refer to different
    ''' records, and nothing here compares them.
    ''' </summary>
    Private originalActorField As Name
    
    Private originalActorIdField As String
    
    Private processInstanceField As ProcessInstance
    
    Private processInstanceIdField As String
    
    ''' <summary>
    ''' Worked case: RemindersSent = 3 with RemindersSentSpecified False writes no element; with the
    ''' flag True it writes 3; with the flag True and the value Nothing it writes a nil element.
    ''' </summary>
    Private remindersSentField As System.Nullable(Of Integer)
    
    Private remindersSentFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain string with no check against a set of allowed values; whatever is assigned is stored
    ''' and serialized unchanged.
    ''' </summary>
    Private stepStatusField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private targetObjectField As Name
    
    Private targetObjectIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Actor() As Name
        Get
            ' With IsNullable true on this element, a Nothing Actor is written as an empty element
            ' marked xsi:nil rather than omitted, so the service receives an explicit null.
            Return Me.actorField
        End Get
        Set
            ' The field is assigned before the notification, so a PropertyChanged handler that
            ' reads Actor already sees the new value.
            Me.actorField = value
            ' The literal must match the property name exactly; a mistyped string still compiles,
            ' but listeners would be told that the wrong property changed.
            Me.RaisePropertyChanged("Actor")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ActorId() As String
        Get
            ' Order 1 places ActorId right after Actor. The serializer writes elements in
            ' ascending Order, so this class emits seventeen elements, Actor at 0 through
            ' TargetObjectId at 16.
            Return Me.actorIdField
        End Get
        Set
            Me.actorIdField = value
            Me.RaisePropertyChanged("ActorId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property Comments() As String
        Get
            Return Me.commentsField
        End Get
        Set
            Me.commentsField = value
            Me.RaisePropertyChanged("Comments")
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
            ' Assigning a date here does not touch CreatedDateSpecified; a date set on its own
            ' leaves the flag False and is dropped from outgoing XML.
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
            ' Because of XmlIgnore this never becomes an element and carries no Order number;
            ' XmlSerializer finds it only by its name, CreatedDate followed by Specified, so
            ' renaming either property breaks the pairing.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Raises its own notification, separate from CreatedDate's, so a listener watching
            ' only CreatedDate is not told when the flag changes.
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            ' Nullable(Of Boolean) has three states: True, False and Nothing. False with
            ' IsDeletedSpecified True is still written as false, unlike a value whose flag is left
            ' False, which is not written at all.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property IsPending() As System.Nullable(Of Boolean)
        Get
            Return Me.isPendingField
        End Get
        Set
            ' Neither setter of this pair reads the other, so IsPending and IsPendingSpecified can
            ' be assigned in either order; both must be set before IsPending is sent.
            Me.isPendingField = value
            Me.RaisePropertyChanged("IsPending")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPendingSpecified() As Boolean
        Get
            Return Me.isPendingFieldSpecified
        End Get
        Set
            Me.isPendingFieldSpecified = value
            Me.RaisePropertyChanged("IsPendingSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property OriginalActor() As Name
        Get
            Return Me.originalActorField
        End Get
        Set
            Me.originalActorField = value
            Me.RaisePropertyChanged("OriginalActor")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property OriginalActorId() As String
        Get
            Return Me.originalActorIdField
        End Get
        Set
            Me.originalActorIdField = value
            Me.RaisePropertyChanged("OriginalActorId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property ProcessInstance() As ProcessInstance
        Get
            ' Holds the related record object, while ProcessInstanceId below holds only its Id
            ' string; a caller may fill either or both, and the serializer writes whichever
            ' elements are present.
            Return Me.processInstanceField
        End Get
        Set
            Me.processInstanceField = value
            Me.RaisePropertyChanged("ProcessInstance")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property ProcessInstanceId() As String
        Get
            Return Me.processInstanceIdField
        End Get
        Set
            Me.processInstanceIdField = value
            Me.RaisePropertyChanged("ProcessInstanceId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property RemindersSent() As System.Nullable(Of Integer)
        Get
            Return Me.remindersSentField
        End Get
        Set
            Me.remindersSentField = value
            Me.RaisePropertyChanged("RemindersSent")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RemindersSentSpecified() As Boolean
        Get
            ' RemindersSent is the only Integer in this class, and like the dates and Booleans it
            ' relies on this flag; a count of 0 with the flag True is written as 0, not treated as
            ' absent.
            Return Me.remindersSentFieldSpecified
        End Get
        Set
            Me.remindersSentFieldSpecified = value
            Me.RaisePropertyChanged("RemindersSentSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property StepStatus() As String
        Get
            Return Me.stepStatusField
        End Get
        Set
            Me.stepStatusField = value
            Me.RaisePropertyChanged("StepStatus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Follows the same value-plus-flag rule as CreatedDate; SystemModstampSpecified must
            ' be True for this timestamp to appear in outgoing XML.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property TargetObject() As Name
        Get
            ' TargetObject (Order 15) and TargetObjectId (Order 16) are the last two elements of
            ' this class, with the related object written before its Id.
            Return Me.targetObjectField
        End Get
        Set
            Me.targetObjectField = value
            Me.RaisePropertyChanged("TargetObject")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property TargetObjectId() As String
        Get
            Return Me.targetObjectIdField
        End Get
        Set
            Me.targetObjectIdField = value
            Me.RaisePropertyChanged("TargetObjectId")
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Pricebook2History
    Inherits sObject
    
    ''' <summary>
    ''' Typed Name here, whereas ProcessInstanceHistory types its CreatedBy as User, so code
    ''' handling creators must go by each class's own declared type.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Named fieldField because the property it backs is called Field; it holds a string and is not
    ''' checked against any list.
    ''' </summary>
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed Object, so any value can be assigned. XmlSerializer writes it with an xsi:type naming
    ''' its runtime type and, when reading, picks the type from the xsi:type in the XML; a value of
    ''' a class the serializer was not told about fails to serialize.
    ''' </summary>
    Private newValueField As Object
    
    ''' <summary>
    ''' Also typed Object and set independently of newValueField; nothing here requires the old and
    ''' new values to share a type.
    ''' </summary>
    Private oldValueField As Object
    
    Private pricebook2Field As Pricebook2
    
    Private pricebook2IdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As Name
        Get
            ' Order numbering restarts at 0 for each class: this class writes nine elements,
            ' CreatedBy at 0 through Pricebook2Id at 8, and its two Specified flags have none.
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
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' Only CreatedDate and IsDeleted carry Specified flags in this class; NewValue and
            ' OldValue, being Object, are written whenever the element applies and go out as nil
            ' when Nothing.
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
            ' Because of IsNullable, a Nothing NewValue goes out as a nil element, which the XML
            ' keeps distinct from an empty string value.
            Return Me.newValueField
        End Get
        Set
            ' Stores whatever object is passed without inspecting its type; any mismatch with what
            ' the service accepts surfaces only when the record is serialized or sent.
            Me.newValueField = value
            Me.RaisePropertyChanged("NewValue")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Pricebook2() As Pricebook2
        Get
            ' The property is named Pricebook2 and its type is also Pricebook2; it sits at Order
            ' 7, just before Pricebook2Id at 8.
            Return Me.pricebook2Field
        End Get
        Set
            Me.pricebook2Field = value
            Me.RaisePropertyChanged("Pricebook2")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Pricebook2Id() As String
        Get
            Return Me.pricebook2IdField
        End Get
        Set
            Me.pricebook2IdField = value
            Me.RaisePropertyChanged("Pricebook2Id")
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Pricebook2
    Inherits sObject
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Child collections such as histories, opportunities and price book entries are held as
    ''' QueryResult objects rather than arrays; each stays Nothing until it is assigned or filled by
    ''' deserialization.
    ''' </summary>
    Private historiesField As QueryResult
    
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private isStandardField As System.Nullable(Of Boolean)
    
    Private isStandardFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds the record's name as text; in this class Name is a String property, not the Name type
    ''' used for references in the history classes.
    ''' </summary>
    Private nameField As String
    
    Private opportunitiesField As QueryResult
    
    Private pricebookEntriesField As QueryResult
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private userRecordAccessField As UserRecordAccess
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            ' Order runs from 0 to 17 over the eighteen serialized properties of this class; the
            ' eight Specified flags are XmlIgnore'd and take no position.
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property Histories() As QueryResult
        Get
            ' Returns the stored QueryResult; the attribute marks the element IsNullable, so a
            ' Nothing value is written as nil rather than as an empty collection.
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
            Me.RaisePropertyChanged("Histories")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            ' Worked case: to send an inactive price book, set IsActive = False and
            ' IsActiveSpecified = True. If only the value is set, no IsActive element is written
            ' and the service receives nothing for it.
            Return Me.isActiveField
        End Get
        Set
            Me.isActiveField = value
            Me.RaisePropertyChanged("IsActive")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            Return Me.isActiveFieldSpecified
        End Get
        Set
            Me.isActiveFieldSpecified = value
            Me.RaisePropertyChanged("IsActiveSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property IsStandard() As System.Nullable(Of Boolean)
        Get
            ' IsStandard follows the same three-state rule as IsActive: Nothing, True or False,
            ' sent only when IsStandardSpecified is True.
            Return Me.isStandardField
        End Get
        Set
            Me.isStandardField = value
            Me.RaisePropertyChanged("IsStandard")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsStandardSpecified() As Boolean
        Get
            Return Me.isStandardFieldSpecified
        End Get
        Set
            Me.isStandardFieldSpecified = value
            Me.RaisePropertyChanged("IsStandardSpecified")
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
            ' Like every date here, LastModifiedDate needs LastModifiedDateSpecified set to True
            ' to be sent; a round-tripped record keeps the flag that deserialization set.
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
            ' LastReferencedDate and LastViewedDate each have their own Specified flag, so one can
            ' be sent while the other is left out.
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
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Opportunities() As QueryResult
        Get
            ' Opportunities and PricebookEntries at Orders 14 and 15 are separate QueryResult
            ' objects; filling one does not affect the other.
            Return Me.opportunitiesField
        End Get
        Set
            Me.opportunitiesField = value
            Me.RaisePropertyChanged("Opportunities")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property PricebookEntries() As QueryResult
        Get
            Return Me.pricebookEntriesField
        End Get
        Set
            Me.pricebookEntriesField = value
            Me.RaisePropertyChanged("PricebookEntries")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            ' UserRecordAccess is the last element (Order 17) and holds a related object reference
            ' with no Specified flag, because reference types are omitted or nil without one.
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class PermissionSetLicenseAssign
    Inherits sObject
    
    ''' <summary>
    ''' Assignee is a User object, paired with assigneeIdField for the plain Id; as in the other
    ''' classes, the two are stored independently.
    ''' </summary>
    Private assigneeField As User
    
    Private assigneeIdField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Related record typed as PermissionSetLicense, with permissionSetLicenseIdField holding its
    ''' Id string.
    ''' </summary>
    Private permissionSetLicenseField As PermissionSetLicense
    
    Private permissionSetLicenseIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Assignee() As User
        Get
            ' This class writes twelve elements, Assignee at Order 0 through SystemModstamp at 11;
            ' its four Specified flags cover CreatedDate, IsDeleted, LastModifiedDate and
            ' SystemModstamp.
            Return Me.assigneeField
        End Get
        Set
            Me.assigneeField = value
            Me.RaisePropertyChanged("Assignee")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property AssigneeId() As String
        Get
            Return Me.assigneeIdField
        End Get
        Set
            Me.assigneeIdField = value
            Me.RaisePropertyChanged("AssigneeId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
            ' A record built in code keeps this False until it is set, so CreatedDate stays out of
            ' outgoing XML even when it holds a value.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property PermissionSetLicense() As PermissionSetLicense
        Get
            ' Returns the stored object; it is written before PermissionSetLicenseId because its
            ' Order is 9 and the Id's is 10.
            Return Me.permissionSetLicenseField
        End Get
        Set
            Me.permissionSetLicenseField = value
            Me.RaisePropertyChanged("PermissionSetLicense")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property PermissionSetLicenseId() As String
        Get
            Return Me.permissionSetLicenseIdField
        End Get
        Set
            ' Setting the Id does not fill or clear PermissionSetLicense, so a record can carry an
            ' Id with no related object, or the other way round.
            Me.permissionSetLicenseIdField = value
            Me.RaisePropertyChanged("PermissionSetLicenseId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' As with the other timestamps, a Nothing value with SystemModstampSpecified True is
            ' written as a nil element, not dropped.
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
            ' The flag setter raises SystemModstampSpecified rather than SystemModstamp, so
            ' listeners must watch both names to follow whether the timestamp will be sent.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class
