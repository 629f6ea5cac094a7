' Defines four record classes that the XmlSerializer maps to and from elements in the sobject
' enterprise SOAP namespace. Each class inherits sObject and exposes one public property per
' element over a private backing field. Every setter first stores the value and then calls the
' inherited RaisePropertyChanged with the property's name. Element order on the wire comes from
' each XmlElement Order index. Each nullable value-type member is paired with an XmlIgnore'd
' Specified flag, which the serializer reads to decide whether that element is written at all.
' Option Strict Off allows implicit narrowing conversions and late binding, which applies when
' code assigns into the Object-typed history values further down.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class QueueSobject
    Inherits sObject
    
    ''' <summary>
    ''' Holds the nested User element, while createdByIdField holds the id as a separate string; no
    ''' code here keeps the object and the id consistent, so a caller setting one must set the other
    ''' itself.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private queueField As Group
    
    Private queueIdField As String
    
    Private sobjectTypeField As String
    
    ''' <summary>
    ''' Nullable so that "no timestamp" is distinct from Date's default value; the companion
    ''' Specified flag, not a Nothing check, decides whether the serializer emits the element.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' A Boolean field starts False, so a newly constructed QueueSobject leaves SystemModstamp out
    ''' of the XML even after a date is assigned, until a caller also sets SystemModstampSpecified
    ''' to True.
    ''' </summary>
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order 0 puts this element first among QueueSobject's own elements, after the members
    ''' inherited from sObject, because the serializer writes base-class members before derived
    ''' ones. Once any member uses Order, every serialized member of the class needs a unique one,
    ''' so a new property must take the next free index, here 6.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            ' The value is stored before RaisePropertyChanged runs, so anything that reads the
            ' property back during that call sees the new value.
            Me.createdByField = value
            ' The string literal must equal the property name exactly; the compiler does not check
            ' it, so renaming the property means editing this literal too.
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
    ''' Nests a complete Group element. With IsNullable true, a Nothing value is written as an empty
    ''' element marked xsi:nil instead of being dropped, and no Specified flag governs this
    ''' reference-type member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property Queue() As Group
        Get
            Return Me.queueField
        End Get
        Set
            Me.queueField = value
            Me.RaisePropertyChanged("Queue")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property QueueId() As String
        Get
            Return Me.queueIdField
        End Get
        Set
            Me.queueIdField = value
            Me.RaisePropertyChanged("QueueId")
        End Set
    End Property
    
    ''' <summary>
    ''' A plain String needs no Specified flag: Nothing is sent as an xsi:nil element, and any other
    ''' value, including an empty string, is sent as text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property SobjectType() As String
        Get
            Return Me.sobjectTypeField
        End Get
        Set
            Me.sobjectTypeField = value
            Me.RaisePropertyChanged("SobjectType")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a date does not change SystemModstampSpecified. To send a value, set both
    ''' SystemModstamp and SystemModstampSpecified = True. If the flag is True while the value is
    ''' Nothing, the element is written as xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    ''' XmlIgnore keeps this flag out of the XML itself. The XmlSerializer finds it through the
    ''' member-name-plus-Specified pattern, reads it when writing, and sets it True when a
    ''' SystemModstamp element is read during deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' Raising a change for the flag separately from SystemModstamp means that setting both
            ' properties produces two notifications, one per property name.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class

<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Group
    Inherits sObject
    
    ''' <summary>
    ''' Typed User here, while the owner further down is held as a Name; the two kinds of related
    ''' record are not interchangeable in this class.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' createdDateField and its Specified partner work as a pair: the Boolean decides whether the
    ''' element appears, and the Nullable value decides between a date and xsi:nil.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' DelegatedUsers, GroupMembers and QueueSobjects all use the QueryResult container type rather
    ''' than typed arrays, so what each holds depends on QueryResult's own definition.
    ''' </summary>
    Private delegatedUsersField As QueryResult
    
    Private developerNameField As String
    
    ''' <summary>
    ''' Together with its flag this member has more states than a plain Boolean: Specified False
    ''' omits the element whatever the value is, Specified True with Nothing writes xsi:nil, and
    ''' Specified True with True or False writes that literal.
    ''' </summary>
    Private doesIncludeBossesField As System.Nullable(Of Boolean)
    
    Private doesIncludeBossesFieldSpecified As Boolean
    
    Private doesSendEmailToMembersField As System.Nullable(Of Boolean)
    
    Private doesSendEmailToMembersFieldSpecified As Boolean
    
    Private emailField As String
    
    Private groupMembersField As QueryResult
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    ''' <summary>
    ''' Unlike CreatedBy and LastModifiedBy, which are typed User, the owner is held as a Name, and
    ''' ownerIdField beside it is not synchronised with it.
    ''' </summary>
    Private ownerField As Name
    
    Private ownerIdField As String
    
    ''' <summary>
    ''' Holds the queue-related child records; each QueueSobject can in turn refer to a Group
    ''' through its Queue property.
    ''' </summary>
    Private queueSobjectsField As QueryResult
    
    Private relatedIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private typeField As String
    
    ''' <summary>
    ''' Order indexes 0 through 18 cover Group's elements, and every Specified flag is left without
    ''' one because it is ignored by the serializer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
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
    ''' CreatedDate is written only when CreatedDateSpecified is True; a deserialized Group whose
    ''' XML lacked the element keeps both at their defaults, Nothing and False.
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
    Public Property DelegatedUsers() As QueryResult
        Get
            Return Me.delegatedUsersField
        End Get
        Set
            Me.delegatedUsersField = value
            Me.RaisePropertyChanged("DelegatedUsers")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property DeveloperName() As String
        Get
            Return Me.developerNameField
        End Get
        Set
            Me.developerNameField = value
            Me.RaisePropertyChanged("DeveloperName")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting DoesIncludeBosses = False without also setting DoesIncludeBossesSpecified = True
    ''' sends nothing, which a receiver cannot tell apart from never having set the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property DoesIncludeBosses() As System.Nullable(Of Boolean)
        Get
            Return Me.doesIncludeBossesField
        End Get
        Set
            Me.doesIncludeBossesField = value
            Me.RaisePropertyChanged("DoesIncludeBosses")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DoesIncludeBossesSpecified() As Boolean
        Get
            Return Me.doesIncludeBossesFieldSpecified
        End Get
        Set
            Me.doesIncludeBossesFieldSpecified = value
            Me.RaisePropertyChanged("DoesIncludeBossesSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property DoesSendEmailToMembers() As System.Nullable(Of Boolean)
        Get
            Return Me.doesSendEmailToMembersField
        End Get
        Set
            Me.doesSendEmailToMembersField = value
            Me.RaisePropertyChanged("DoesSendEmailToMembers")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DoesSendEmailToMembersSpecified() As Boolean
        Get
            Return Me.doesSendEmailToMembersFieldSpecified
        End Get
        Set
            Me.doesSendEmailToMembersFieldSpecified = value
            Me.RaisePropertyChanged("DoesSendEmailToMembersSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
            Me.RaisePropertyChanged("Email")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 8 places GroupMembers between Email and LastModifiedBy; changing these indexes
    ''' reorders the XML sequence that gets sent and the one that is expected on reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property GroupMembers() As QueryResult
        Get
            Return Me.groupMembersField
        End Get
        Set
            Me.groupMembersField = value
            Me.RaisePropertyChanged("GroupMembers")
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
    ''' Group's Name property has the same identifier as the Name type used for Owner; both occur in
    ''' this class.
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
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property QueueSobjects() As QueryResult
        Get
            Return Me.queueSobjectsField
        End Get
        Set
            Me.queueSobjectsField = value
            Me.RaisePropertyChanged("QueueSobjects")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property RelatedId() As String
        Get
            Return Me.relatedIdField
        End Get
        Set
            Me.relatedIdField = value
            Me.RaisePropertyChanged("RelatedId")
        End Set
    End Property
    
    ''' <summary>
    ''' Same pairing as QueueSobject's SystemModstamp, but the element sits at Order 17 here, so its
    ''' place in the sequence differs between the two classes.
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
    ''' Order 18 is the last index in Group, so an element added after Type would take 19.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
End Class

<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PushTopic
    Inherits sObject
    
    ''' <summary>
    ''' Stored as Double; the serializer writes it in invariant xsd:double form, so an assigned 29.0
    ''' goes out as 29 and 29.5 goes out as 29.5, whatever the current culture.
    ''' </summary>
    Private apiVersionField As System.Nullable(Of Double)
    
    ''' <summary>
    ''' ApiVersion is omitted until this flag is True, even if ApiVersion already holds a number.
    ''' </summary>
    Private apiVersionFieldSpecified As Boolean
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    ''' <summary>
    ''' IsActive and IsDeleted each carry their own flag, so each of them must be marked Specified
    ''' on its own before it is sent.
    ''' </summary>
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    ''' <summary>
    ''' Kept as a plain string: nothing in this class checks its content or relates it to the other
    ''' members.
    ''' </summary>
    Private notifyForFieldsField As String
    
    ''' <summary>
    ''' The four NotifyForOperation Boolean members and the NotifyForOperations string are separate
    ''' fields that are serialized independently, and no code here derives one from the others.
    ''' </summary>
    Private notifyForOperationCreateField As System.Nullable(Of Boolean)
    
    Private notifyForOperationCreateFieldSpecified As Boolean
    
    Private notifyForOperationDeleteField As System.Nullable(Of Boolean)
    
    Private notifyForOperationDeleteFieldSpecified As Boolean
    
    Private notifyForOperationUndeleteField As System.Nullable(Of Boolean)
    
    Private notifyForOperationUndeleteFieldSpecified As Boolean
    
    Private notifyForOperationUpdateField As System.Nullable(Of Boolean)
    
    Private notifyForOperationUpdateFieldSpecified As Boolean
    
    Private notifyForOperationsField As String
    
    ''' <summary>
    ''' The query text is stored and sent exactly as assigned, with no parsing or checking in this
    ''' class.
    ''' </summary>
    Private queryField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' ApiVersion takes Order 0, so it is the first PushTopic element after the inherited ones.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ApiVersion() As System.Nullable(Of Double)
        Get
            Return Me.apiVersionField
        End Get
        Set
            Me.apiVersionField = value
            Me.RaisePropertyChanged("ApiVersion")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore'd like every Specified property, so the flag travels only as the presence or
    ''' absence of the ApiVersion element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ApiVersionSpecified() As Boolean
        Get
            Return Me.apiVersionFieldSpecified
        End Get
        Set
            Me.apiVersionFieldSpecified = value
            Me.RaisePropertyChanged("ApiVersionSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    ''' <summary>
    ''' As a Nullable(Of Boolean), IsActive reads back as Nothing after deserialization if the
    ''' element came as xsi:nil, and IsActiveSpecified is True in that case.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            Me.isActiveField = value
            Me.RaisePropertyChanged("IsActive")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property NotifyForFields() As String
        Get
            Return Me.notifyForFieldsField
        End Get
        Set
            Me.notifyForFieldsField = value
            Me.RaisePropertyChanged("NotifyForFields")
        End Set
    End Property
    
    ''' <summary>
    ''' To send only the create flag, set NotifyForOperationCreate = True and
    ''' NotifyForOperationCreateSpecified = True and leave the other three Specified flags False;
    ''' those three elements are then omitted, not sent as False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property NotifyForOperationCreate() As System.Nullable(Of Boolean)
        Get
            Return Me.notifyForOperationCreateField
        End Get
        Set
            Me.notifyForOperationCreateField = value
            Me.RaisePropertyChanged("NotifyForOperationCreate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NotifyForOperationCreateSpecified() As Boolean
        Get
            Return Me.notifyForOperationCreateFieldSpecified
        End Get
        Set
            Me.notifyForOperationCreateFieldSpecified = value
            Me.RaisePropertyChanged("NotifyForOperationCreateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property NotifyForOperationDelete() As System.Nullable(Of Boolean)
        Get
            Return Me.notifyForOperationDeleteField
        End Get
        Set
            Me.notifyForOperationDeleteField = value
            Me.RaisePropertyChanged("NotifyForOperationDelete")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NotifyForOperationDeleteSpecified() As Boolean
        Get
            Return Me.notifyForOperationDeleteFieldSpecified
        End Get
        Set
            Me.notifyForOperationDeleteFieldSpecified = value
            Me.RaisePropertyChanged("NotifyForOperationDeleteSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property NotifyForOperationUndelete() As System.Nullable(Of Boolean)
        Get
            Return Me.notifyForOperationUndeleteField
        End Get
        Set
            Me.notifyForOperationUndeleteField = value
            Me.RaisePropertyChanged("NotifyForOperationUndelete")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NotifyForOperationUndeleteSpecified() As Boolean
        Get
            Return Me.notifyForOperationUndeleteFieldSpecified
        End Get
        Set
            Me.notifyForOperationUndeleteFieldSpecified = value
            Me.RaisePropertyChanged("NotifyForOperationUndeleteSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Update is the last of the four operation flags, at Order 15, just ahead of the
    ''' NotifyForOperations string at 16.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property NotifyForOperationUpdate() As System.Nullable(Of Boolean)
        Get
            Return Me.notifyForOperationUpdateField
        End Get
        Set
            Me.notifyForOperationUpdateField = value
            Me.RaisePropertyChanged("NotifyForOperationUpdate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NotifyForOperationUpdateSpecified() As Boolean
        Get
            Return Me.notifyForOperationUpdateFieldSpecified
        End Get
        Set
            Me.notifyForOperationUpdateFieldSpecified = value
            Me.RaisePropertyChanged("NotifyForOperationUpdateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Both this string and the Boolean flags above can be sent in the same message if all are
    ''' populated.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property NotifyForOperations() As String
        Get
            Return Me.notifyForOperationsField
        End Get
        Set
            Me.notifyForOperationsField = value
            Me.RaisePropertyChanged("NotifyForOperations")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 17 places Query just before SystemModstamp, the last PushTopic element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property Query() As String
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
            Me.RaisePropertyChanged("Query")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 18 is PushTopic's final index; a new element appended here would need 19.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
End Class

<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ProductMaster__History
    Inherits sObject
    
    ''' <summary>
    ''' Typed Name here, whereas QueueSobject, Group and PushTopic type CreatedBy as User, so code
    ''' that handles CreatedBy across these classes cannot treat it as one type.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds the name of the changed field as a string; it is not tied to NewValue or OldValue by
    ''' any code here.
    ''' </summary>
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Object-typed, so on writing the serializer records the runtime type as an xsi:type
    ''' attribute, and on reading it builds whatever type that attribute names; a value whose type
    ''' the serializer does not know cannot be written.
    ''' </summary>
    Private newValueField As Object
    
    Private oldValueField As Object
    
    ''' <summary>
    ''' parentField and parentIdField are separate: one holds the nested ProductMaster__c element,
    ''' the other only its id string.
    ''' </summary>
    Private parentField As ProductMaster__c
    
    Private parentIdField As String
    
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
    ''' Assigning the Integer 5 writes an element with xsi:type xsd:int, which reads back as an
    ''' Integer. An element that has no xsi:type attribute comes back as an array of XmlNode rather
    ''' than as a String.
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
    ''' Same Object handling as NewValue; the two values can hold different runtime types, for
    ''' example Nothing before a change and a String after it.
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
    ''' Nests the parent record at Order 7, just before ParentId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property Parent() As ProductMaster__c
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    ''' <summary>
    ''' ParentId at Order 8 is the last history element; setting it leaves Parent unchanged, and the
    ''' reverse is also true.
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
