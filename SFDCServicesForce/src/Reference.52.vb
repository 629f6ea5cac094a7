' Holds four record classes for the enterprise SOAP sObject XML namespace: EntitySubscription,
' EmailTemplate, Folder and EmailStatus. All four inherit sObject and only carry data, so
' XmlSerializer reads and writes their public properties as child elements in the sequence their
' Order values give. Each setter stores the value in its private backing field and then calls the
' inherited RaisePropertyChanged with the property's name. Each nullable value property is paired
' with an XmlIgnore'd Specified flag that decides whether its element is written, and the setters
' never change that flag. The classes refer to each other: EmailTemplate.Folder holds a Folder,
' and several properties hold User, Name, Task or QueryResult objects.
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Subscription record that links a subscriber to a parent record, stored both as related objects
''' (Subscriber, Parent) and as plain id strings (SubscriberId, ParentId); Serializable also allows
''' these private fields to be serialized by the runtime formatters, and DebuggerStepThrough makes
''' the debugger step over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class EntitySubscription
    Inherits sObject
    
    ''' <summary>
    ''' Related record for the creator, typed Name here and not User as in the other classes; it
    ''' sits next to the separate createdByIdField string, and nothing keeps the two in step.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Nullable(Of Date) lets "no value" be held as Nothing; the matching createdDateFieldSpecified
    ''' flag below decides whether the element goes on the wire at all.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Starts False, so CreatedDate is left out of serialized XML until a caller or the
    ''' deserializer sets CreatedDateSpecified to True.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private parentField As Name
    
    Private parentIdField As String
    
    Private subscriberField As User
    
    Private subscriberIdField As String
    
    ''' <summary>
    ''' Order values 0 to 7 fix the child element sequence for this class; when XmlSerializer uses
    ''' Order on one element it must be set on every serialized element, so a new property needs the
    ''' next free number. IsNullable lets a Nothing reference be written as an element marked
    ''' xsi:nil rather than being left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            ' The field is stored before the notification so that a handler reading CreatedBy
            ' during the event sees the new value.
            Me.createdByField = Value
            ' No equality check comes first, so every assignment raises the notification, even one
            ' that sets the same value again.
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = Value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    ''' <summary>
    ''' Order continues at 2 because the Specified companions carry XmlIgnore and take no Order
    ''' slot.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = Value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer finds this flag by the name pattern &lt;Property&gt;Specified. Example: with
    ''' CreatedDate set to a date and this flag False, no CreatedDate element is written; with it
    ''' True the element is written, and a Nothing value is then written as a nil element. When XML
    ''' is read, the flag is set to True if the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = Value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Tri-state: Nothing, True or False; as with CreatedDate, a value is only sent when
    ''' IsDeletedSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = Value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            Me.isDeletedFieldSpecified = Value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Parent and ParentId are independent setters: assigning Parent does not fill ParentId, so a
    ''' caller that sends an id must set ParentId itself.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property Parent() As Name
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = Value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = Value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
    
    ''' <summary>
    ''' Typed User, unlike the Name-typed CreatedBy and Parent above; SubscriberId at Order 7 holds
    ''' the same link as a plain string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property Subscriber() As User
        Get
            Return Me.subscriberField
        End Get
        Set
            Me.subscriberField = Value
            Me.RaisePropertyChanged("Subscriber")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property SubscriberId() As String
        Get
            Return Me.subscriberIdField
        End Get
        Set
            Me.subscriberIdField = Value
            Me.RaisePropertyChanged("SubscriberId")
        End Set
    End Property
End Class

''' <summary>
''' Email template record with text and HTML bodies, markup, folder and owner links, usage counters
''' and audit fields; it follows the same pattern of backing field, setter notification and
''' Specified flag as EntitySubscription, with Order values 0 to 28.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class EmailTemplate
    Inherits sObject
    
    ''' <summary>
    ''' Nullable(Of Double) so that an absent version is distinct from 0.0; it is paired with
    ''' apiVersionFieldSpecified below.
    ''' </summary>
    Private apiVersionField As System.Nullable(Of Double)
    
    Private apiVersionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Child records are carried as QueryResult objects, not arrays; the same type is used for
    ''' combinedAttachmentsField.
    ''' </summary>
    Private attachmentsField As QueryResult
    
    Private bodyField As String
    
    Private brandTemplateIdField As String
    
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private developerNameField As String
    
    Private encodingField As String
    
    Private folderField As Folder
    
    Private folderIdField As String
    
    Private htmlValueField As String
    
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastUsedDateField As System.Nullable(Of Date)
    
    Private lastUsedDateFieldSpecified As Boolean
    
    Private markupField As String
    
    Private nameField As String
    
    Private namespacePrefixField As String
    
    Private ownerField As User
    
    Private ownerIdField As String
    
    Private subjectField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private templateStyleField As String
    
    Private templateTypeField As String
    
    Private timesUsedField As System.Nullable(Of Integer)
    
    Private timesUsedFieldSpecified As Boolean
    
    ''' <summary>
    ''' First element of this class at Order 0; renumbering any property shifts where its element
    ''' appears in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ApiVersion() As System.Nullable(Of Double)
        Get
            Return Me.apiVersionField
        End Get
        Set
            Me.apiVersionField = Value
            Me.RaisePropertyChanged("ApiVersion")
        End Set
    End Property
    
    ''' <summary>
    ''' Example: ApiVersion = 30.0 with ApiVersionSpecified left False writes no ApiVersion element
    ''' at all, so a caller that needs the value sent must set both properties.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ApiVersionSpecified() As Boolean
        Get
            Return Me.apiVersionFieldSpecified
        End Get
        Set
            Me.apiVersionFieldSpecified = Value
            Me.RaisePropertyChanged("ApiVersionSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing value is written as a nil Attachments element, because IsNullable is True and
    ''' there is no Specified flag for reference types.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = Value
            Me.RaisePropertyChanged("Attachments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = Value
            Me.RaisePropertyChanged("Body")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property BrandTemplateId() As String
        Get
            Return Me.brandTemplateIdField
        End Get
        Set
            Me.brandTemplateIdField = Value
            Me.RaisePropertyChanged("BrandTemplateId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = Value
            Me.RaisePropertyChanged("CombinedAttachments")
        End Set
    End Property
    
    ''' <summary>
    ''' Here the creator is a User object, unlike EntitySubscription, which uses Name for the same
    ''' role.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = Value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = Value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = Value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = Value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = Value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property DeveloperName() As String
        Get
            Return Me.developerNameField
        End Get
        Set
            Me.developerNameField = Value
            Me.RaisePropertyChanged("DeveloperName")
        End Set
    End Property
    
    ''' <summary>
    ''' Held as a free string; nothing in this class checks the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Encoding() As String
        Get
            Return Me.encodingField
        End Get
        Set
            Me.encodingField = Value
            Me.RaisePropertyChanged("Encoding")
        End Set
    End Property
    
    ''' <summary>
    ''' Property named the same as its type; inside this class Folder as a type name still resolves
    ''' to the Folder class declared further down this document.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property Folder() As Folder
        Get
            Return Me.folderField
        End Get
        Set
            Me.folderField = Value
            Me.RaisePropertyChanged("Folder")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property FolderId() As String
        Get
            Return Me.folderIdField
        End Get
        Set
            Me.folderIdField = Value
            Me.RaisePropertyChanged("FolderId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property HtmlValue() As String
        Get
            Return Me.htmlValueField
        End Get
        Set
            Me.htmlValueField = Value
            Me.RaisePropertyChanged("HtmlValue")
        End Set
    End Property
    
    ''' <summary>
    ''' IsActive = False is only sent when IsActiveSpecified is True; otherwise the element is left
    ''' out just as it is for Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            Me.isActiveField = Value
            Me.RaisePropertyChanged("IsActive")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            Return Me.isActiveFieldSpecified
        End Get
        Set
            Me.isActiveFieldSpecified = Value
            Me.RaisePropertyChanged("IsActiveSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = Value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = Value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = Value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = Value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property LastUsedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastUsedDateField
        End Get
        Set
            Me.lastUsedDateField = Value
            Me.RaisePropertyChanged("LastUsedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastUsedDateSpecified() As Boolean
        Get
            Return Me.lastUsedDateFieldSpecified
        End Get
        Set
            Me.lastUsedDateFieldSpecified = Value
            Me.RaisePropertyChanged("LastUsedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property Markup() As String
        Get
            Return Me.markupField
        End Get
        Set
            Me.markupField = Value
            Me.RaisePropertyChanged("Markup")
        End Set
    End Property
    
    ''' <summary>
    ''' This Name is a String property of EmailTemplate and has nothing to do with the Name type
    ''' used by EntitySubscription and EmailStatus.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = Value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property NamespacePrefix() As String
        Get
            Return Me.namespacePrefixField
        End Get
        Set
            Me.namespacePrefixField = Value
            Me.RaisePropertyChanged("NamespacePrefix")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property Owner() As User
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = Value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = Value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property Subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = Value
            Me.RaisePropertyChanged("Subject")
        End Set
    End Property
    
    ''' <summary>
    ''' Timestamp paired with SystemModstampSpecified below; a value read from XML sets both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = Value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = Value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property TemplateStyle() As String
        Get
            Return Me.templateStyleField
        End Get
        Set
            Me.templateStyleField = Value
            Me.RaisePropertyChanged("TemplateStyle")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property TemplateType() As String
        Get
            Return Me.templateTypeField
        End Get
        Set
            Me.templateTypeField = Value
            Me.RaisePropertyChanged("TemplateType")
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable(Of Integer): Nothing means no count was read. Example: TimesUsed = 5 with
    ''' TimesUsedSpecified True is written as a TimesUsed element containing 5; with the flag False
    ''' the 5 stays in memory but nothing is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property TimesUsed() As System.Nullable(Of Integer)
        Get
            Return Me.timesUsedField
        End Get
        Set
            Me.timesUsedField = Value
            Me.RaisePropertyChanged("TimesUsed")
        End Set
    End Property
    
    ''' <summary>
    ''' Last member of EmailTemplate; like the other Specified flags it raises its own notification,
    ''' separate from the one for TimesUsed.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TimesUsedSpecified() As Boolean
        Get
            Return Me.timesUsedFieldSpecified
        End Get
        Set
            Me.timesUsedFieldSpecified = Value
            Me.RaisePropertyChanged("TimesUsedSpecified")
        End Set
    End Property
End Class

''' <summary>
''' Folder record with access type, read-only flag, naming fields and audit fields, written in
''' element Order 0 to 12; EmailTemplate.Folder holds an instance of this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Folder
    Inherits sObject
    
    Private accessTypeField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private developerNameField As String
    
    ''' <summary>
    ''' Tri-state flag; isReadonlyFieldSpecified decides whether it is written.
    ''' </summary>
    Private isReadonlyField As System.Nullable(Of Boolean)
    
    Private isReadonlyFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private namespacePrefixField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private typeField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AccessType() As String
        Get
            Return Me.accessTypeField
        End Get
        Set
            Me.accessTypeField = Value
            Me.RaisePropertyChanged("AccessType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = Value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = Value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = Value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = Value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property DeveloperName() As String
        Get
            Return Me.developerNameField
        End Get
        Set
            Me.developerNameField = Value
            Me.RaisePropertyChanged("DeveloperName")
        End Set
    End Property
    
    ''' <summary>
    ''' The property name keeps the spelling IsReadonly, and that spelling is also the XML element
    ''' name and the string passed to RaisePropertyChanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property IsReadonly() As System.Nullable(Of Boolean)
        Get
            Return Me.isReadonlyField
        End Get
        Set
            Me.isReadonlyField = Value
            Me.RaisePropertyChanged("IsReadonly")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsReadonlySpecified() As Boolean
        Get
            Return Me.isReadonlyFieldSpecified
        End Get
        Set
            Me.isReadonlyFieldSpecified = Value
            Me.RaisePropertyChanged("IsReadonlySpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = Value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = Value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = Value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = Value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = Value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property NamespacePrefix() As String
        Get
            Return Me.namespacePrefixField
        End Get
        Set
            Me.namespacePrefixField = Value
            Me.RaisePropertyChanged("NamespacePrefix")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = Value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            Me.systemModstampFieldSpecified = Value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Brackets escape the reserved word Type so it can be used as a property name; the element
    ''' name and the notification string are still plain Type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property [Type]() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = Value
            ' The name passed here has no brackets, matching the property name that change
            ' listeners see.
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
End Class

''' <summary>
''' Record of how an email was opened: first and last open dates, an open count, and links to a Task
''' and to a Who record through both objects and id strings, in element Order 0 to 13.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class EmailStatus
    Inherits sObject
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private emailTemplateNameField As String
    
    ''' <summary>
    ''' Both open dates are nullable with their own Specified flags, so either can be absent on its
    ''' own, for example a first date with no last date.
    ''' </summary>
    Private firstOpenDateField As System.Nullable(Of Date)
    
    Private firstOpenDateFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastOpenDateField As System.Nullable(Of Date)
    
    Private lastOpenDateFieldSpecified As Boolean
    
    Private taskField As Task
    
    Private taskIdField As String
    
    ''' <summary>
    ''' Open counter kept as Nullable(Of Integer) so that "not read" (Nothing) is distinct from zero
    ''' opens.
    ''' </summary>
    Private timesOpenedField As System.Nullable(Of Integer)
    
    Private timesOpenedFieldSpecified As Boolean
    
    Private whoField As Name
    
    Private whoIdField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = Value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = Value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = Value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = Value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property EmailTemplateName() As String
        Get
            Return Me.emailTemplateNameField
        End Get
        Set
            Me.emailTemplateNameField = Value
            Me.RaisePropertyChanged("EmailTemplateName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property FirstOpenDate() As System.Nullable(Of Date)
        Get
            Return Me.firstOpenDateField
        End Get
        Set
            Me.firstOpenDateField = Value
            Me.RaisePropertyChanged("FirstOpenDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FirstOpenDateSpecified() As Boolean
        Get
            Return Me.firstOpenDateFieldSpecified
        End Get
        Set
            Me.firstOpenDateFieldSpecified = Value
            Me.RaisePropertyChanged("FirstOpenDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = Value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = Value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = Value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = Value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property LastOpenDate() As System.Nullable(Of Date)
        Get
            Return Me.lastOpenDateField
        End Get
        Set
            Me.lastOpenDateField = Value
            Me.RaisePropertyChanged("LastOpenDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastOpenDateSpecified() As Boolean
        Get
            Return Me.lastOpenDateFieldSpecified
        End Get
        Set
            Me.lastOpenDateFieldSpecified = Value
            Me.RaisePropertyChanged("LastOpenDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Task() As Task
        Get
            Return Me.taskField
        End Get
        Set
            Me.taskField = Value
            Me.RaisePropertyChanged("Task")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property TaskId() As String
        Get
            Return Me.taskIdField
        End Get
        Set
            Me.taskIdField = Value
            Me.RaisePropertyChanged("TaskId")
        End Set
    End Property
    
    ''' <summary>
    ''' Example: a response holding a TimesOpened element with 3 sets this to 3 and
    ''' TimesOpenedSpecified to True; a response without the element leaves Nothing and False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property TimesOpened() As System.Nullable(Of Integer)
        Get
            Return Me.timesOpenedField
        End Get
        Set
            Me.timesOpenedField = Value
            Me.RaisePropertyChanged("TimesOpened")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this flag to True while TimesOpened is Nothing causes a nil TimesOpened element to
    ''' be written, not an omitted one.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TimesOpenedSpecified() As Boolean
        Get
            Return Me.timesOpenedFieldSpecified
        End Get
        Set
            Me.timesOpenedFieldSpecified = Value
            Me.RaisePropertyChanged("TimesOpenedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Typed Name, like EntitySubscription.Parent; setting it does not update WhoId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Who() As Name
        Get
            Return Me.whoField
        End Get
        Set
            Me.whoField = Value
            Me.RaisePropertyChanged("Who")
        End Set
    End Property
    
    ''' <summary>
    ''' Last serialized element of EmailStatus at Order 13; a new property added after it should
    ''' take Order 14.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property WhoId() As String
        Get
            Return Me.whoIdField
        End Get
        Set
            Me.whoIdField = Value
            Me.RaisePropertyChanged("WhoId")
        End Set
    End Property
End Class
