' Four record classes (PushTopic, ProductMaster__c, ProductMaster__History and Product2Feed) each
' derive from sObject and expose one public property per XML element in the namespace given by
' their XmlType attribute. Values move only through property accessors into private backing
' fields. No code here validates, converts or cross-checks anything, so whatever a caller or the
' XmlSerializer assigns is exactly what is read back or written out. Each Nullable value member is
' paired with an XmlIgnore'd Boolean ...Specified property that the serializer uses to decide
' whether the element appears, so sending a value takes two assignments. Records refer to one
' another through typed properties and through QueryResult-typed child collections, for example
' ProductMaster__History.Parent holding a whole ProductMaster__c.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml
Imports System.Web.Services
Imports System.ServiceModel


''' <summary>
''' Serializable lets runtime formatters copy every private field, including the Specified flags,
''' and DebuggerStepThrough makes the debugger step over these one-line accessors. XmlType fixes the
''' namespace that every element of this type is written in and matched against on read, so editing
''' that string changes what the serializer will recognise.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PushTopic
    Inherits sObject
    
    ''' <summary>
    ''' Nothing means no ApiVersion value has been read or assigned. Even a real value such as 41.0
    ''' reaches the XML only while apiVersionFieldSpecified is True.
    ''' </summary>
    Private apiVersionField As System.Nullable(Of Double)
    
    ''' <summary>
    ''' This flag defaults to False, so a new PushTopic sends no ApiVersion element until the flag
    ''' is set. On deserialization the serializer sets it to True whenever the element is present in
    ''' the response.
    ''' </summary>
    Private apiVersionFieldSpecified As Boolean
    
    ''' <summary>
    ''' A nested related record with no Specified companion. Because of IsNullable:=true, a Nothing
    ''' here is written as an element carrying xsi:nil rather than being left out of the XML.
    ''' </summary>
    Private createdByField As User
    
    ''' <summary>
    ''' Stored independently of createdByField. Nothing in the class keeps the ID and the nested
    ''' User in step, so assigning one leaves the other as it was.
    ''' </summary>
    Private createdByIdField As String
    
    ''' <summary>
    ''' Date values are written as xsd:dateTime text, and the Kind of the Date decides the suffix:
    ''' Utc writes Z, Local writes an offset, and Unspecified writes none.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Combined with its flag, this field has four outcomes on serialize: flag False omits the
    ''' element; flag True with Nothing writes xsi:nil; flag True with True or False writes that
    ''' literal.
    ''' </summary>
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' A String member like this always appears in serialized output, either as text or as an
    ''' xsi:nil element when Nothing, because no Specified flag can suppress it.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' Free text, not an enumeration, so no check limits it to values the service accepts; any
    ''' string is stored and sent as is.
    ''' </summary>
    Private notifyForFieldsField As String
    
    ''' <summary>
    ''' Each of the four per-operation flags has its own Specified companion and is independent of
    ''' the others. To send Create=True and Delete=False only, set those two values and their two
    ''' flags, and leave the Undelete and Update flags False so their elements are omitted.
    ''' </summary>
    Private notifyForOperationCreateField As System.Nullable(Of Boolean)
    
    Private notifyForOperationCreateFieldSpecified As Boolean
    
    Private notifyForOperationDeleteField As System.Nullable(Of Boolean)
    
    Private notifyForOperationDeleteFieldSpecified As Boolean
    
    Private notifyForOperationUndeleteField As System.Nullable(Of Boolean)
    
    Private notifyForOperationUndeleteFieldSpecified As Boolean
    
    Private notifyForOperationUpdateField As System.Nullable(Of Boolean)
    
    Private notifyForOperationUpdateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Kept alongside the four per-operation Booleans, but no code derives this string from them or
    ''' them from it. A caller who sends both must make them agree.
    ''' </summary>
    Private notifyForOperationsField As String
    
    ''' <summary>
    ''' Stored verbatim: the class neither parses nor checks the text, so errors in it only show up
    ''' wherever the value is consumed.
    ''' </summary>
    Private queryField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Like the other flags, this is filled in by the serializer on read. After deserializing,
    ''' check it before trusting SystemModstamp, because False means the element was absent, not
    ''' that the date is unset.
    ''' </summary>
    Private systemModstampFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ApiVersion() As System.Nullable(Of Double)
        Get
            Return Me.apiVersionField
        End Get
        Set
            ' The setter does not touch ApiVersionSpecified. After ApiVersion = 41.0 with the flag
            ' still False, the outgoing XML has no ApiVersion element, so set ApiVersionSpecified
            ' = True as well.
            Me.apiVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ApiVersionSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag from becoming an element of its own. The serializer still
            ' pairs it with ApiVersion purely by the name pattern XSpecified, so renaming either
            ' property breaks the pairing.
            Return Me.apiVersionFieldSpecified
        End Get
        Set
            Me.apiVersionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            ' No format or length check is made; an empty string is stored and sent as an empty
            ' element, which differs from Nothing, which is sent as xsi:nil.
            Me.createdByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' Setting True while CreatedDate is Nothing makes the serializer emit CreatedDate with
            ' xsi:nil, which is not the same as omitting it; only False leaves the element out.
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            ' Assigning IsActive = True alone changes nothing on the wire while IsActiveSpecified
            ' is False; both assignments are needed for the element to be written.
            Me.isActiveField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsActiveSpecified() As Boolean
        Get
            Return Me.isActiveFieldSpecified
        End Get
        Set
            ' Clearing this flag is the only way to drop IsActive from the output without losing
            ' the stored value; the value stays in isActiveField for later reads.
            Me.isActiveFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set
            ' When reading a response, a False here with IsDeleted = Nothing means the element
            ' never arrived, whereas True with Nothing means it arrived as nil.
            Me.isDeletedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            ' The element name comes from the public property name, not from the private field, so
            ' renaming nameField is harmless but renaming Name changes the element the serializer
            ' reads and writes.
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NotifyForFields() As String
        Get
            Return Me.notifyForFieldsField
        End Get
        Set
            ' Passed through unchanged; a misspelt value is serialized exactly as typed.
            Me.notifyForFieldsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NotifyForOperationCreate() As System.Nullable(Of Boolean)
        Get
            Return Me.notifyForOperationCreateField
        End Get
        Set
            Me.notifyForOperationCreateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NotifyForOperationCreateSpecified() As Boolean
        Get
            Return Me.notifyForOperationCreateFieldSpecified
        End Get
        Set
            ' Follows the same two-step rule as the other flags: the per-operation value is only
            ' written once this is True.
            Me.notifyForOperationCreateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NotifyForOperationDelete() As System.Nullable(Of Boolean)
        Get
            Return Me.notifyForOperationDeleteField
        End Get
        Set
            ' A False stored here is sent as the literal false only when
            ' NotifyForOperationDeleteSpecified is True; otherwise no element is written at all.
            Me.notifyForOperationDeleteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NotifyForOperationDeleteSpecified() As Boolean
        Get
            Return Me.notifyForOperationDeleteFieldSpecified
        End Get
        Set
            Me.notifyForOperationDeleteFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NotifyForOperationUndelete() As System.Nullable(Of Boolean)
        Get
            Return Me.notifyForOperationUndeleteField
        End Get
        Set
            Me.notifyForOperationUndeleteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NotifyForOperationUndeleteSpecified() As Boolean
        Get
            Return Me.notifyForOperationUndeleteFieldSpecified
        End Get
        Set
            ' An xsi:nil is sent when this is True and NotifyForOperationUndelete is Nothing, so
            ' set the value first or leave the flag False.
            Me.notifyForOperationUndeleteFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NotifyForOperationUpdate() As System.Nullable(Of Boolean)
        Get
            Return Me.notifyForOperationUpdateField
        End Get
        Set
            Me.notifyForOperationUpdateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NotifyForOperationUpdateSpecified() As Boolean
        Get
            Return Me.notifyForOperationUpdateFieldSpecified
        End Get
        Set
            ' The flag must be reset explicitly if the same object is reused for another request,
            ' because nothing clears it after a send.
            Me.notifyForOperationUpdateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NotifyForOperations() As String
        Get
            Return Me.notifyForOperationsField
        End Get
        Set
            ' Holds its own copy of the value; changing the four Boolean properties leaves this
            ' string as it was.
            Me.notifyForOperationsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Query() As String
        Get
            Return Me.queryField
        End Get
        Set
            ' Any text, including Nothing, is accepted; Nothing goes out as xsi:nil because the
            ' attribute sets IsNullable.
            Me.queryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' On read, True here and a non-Nothing SystemModstamp together mean the service
            ' returned a timestamp for this record.
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ProductMaster__c
    Inherits sObject
    
    ''' <summary>
    ''' Child collections are held as QueryResult objects rather than arrays. When the response
    ''' omits the element this stays Nothing, so callers must null-check before reading through it.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private attachmentsField As QueryResult
    
    ''' <summary>
    ''' Holds its own QueryResult, separate from attachmentsField and notesAndAttachmentsField; no
    ''' code here merges or copies between them.
    ''' </summary>
    Private combinedAttachmentsField As QueryResult
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Uses the name as it stands, and the XML element name comes from the public property
    ''' DM_ProductName__r. Changing the property's name, including its casing, changes which element
    ''' it binds to.
    ''' </summary>
    Private dM_ProductName__rField As QueryResult
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    ''' <summary>
    ''' History rows for this record are deserialized as a QueryResult; the individual rows are of
    ''' type ProductMaster__History, which in turn can hold a full ProductMaster__c in its Parent.
    ''' </summary>
    Private historiesField As QueryResult
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Both the last referenced and last viewed dates follow the Nullable-plus-flag rule. Their
    ''' flags default to False, so neither is sent from a freshly created object.
    ''' </summary>
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    ''' <summary>
    ''' Owner is typed Name, while CreatedBy and LastModifiedBy in this class are typed User; code
    ''' copying owner data between records must respect that difference.
    ''' </summary>
    Private ownerField As Name
    
    ''' <summary>
    ''' The owner ID string and the nested Owner object are set separately; assigning OwnerId does
    ''' not fill in Owner.
    ''' </summary>
    Private ownerIdField As String
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    ''' <summary>
    ''' A plain String with no Specified companion, so Nothing is sent as xsi:nil rather than
    ''' omitted.
    ''' </summary>
    Private productCode__cField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' A single nested object rather than a QueryResult, so it is Nothing unless the response
    ''' carried a UserRecordAccess element.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            ' The setter replaces the whole QueryResult reference; there is no merging with a
            ' collection already held.
            Me.attachedContentDocumentsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Attachments() As QueryResult
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DM_ProductName__r() As QueryResult
        Get
            Return Me.dM_ProductName__rField
        End Get
        Set
            ' Assigning Nothing here causes an xsi:nil DM_ProductName__r element on serialize, not
            ' an absent one, because IsNullable is set.
            Me.dM_ProductName__rField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set
            ' Setting the date without LastReferencedDateSpecified = True leaves it out of the
            ' XML.
            Me.lastReferencedDateField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set
            ' The same two-step rule applies: set LastViewedDate and LastViewedDateSpecified
            ' together for the value to be written.
            Me.lastViewedDateField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Notes() As QueryResult
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NotesAndAttachments() As QueryResult
        Get
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Owner() As Name
        Get
            Return Me.ownerField
        End Get
        Set
            ' Replaces the Owner object only; ownerIdField keeps its previous value.
            Me.ownerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessInstances() As QueryResult
        Get
            Return Me.processInstancesField
        End Get
        Set
            Me.processInstancesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProcessSteps() As QueryResult
        Get
            Return Me.processStepsField
        End Get
        Set
            Me.processStepsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProductCode__c() As String
        Get
            Return Me.productCode__cField
        End Get
        Set
            ' Any text is accepted; uniqueness or format of product codes is not checked anywhere
            ' in this class.
            Me.productCode__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            ' A nested object that a response may or may not contain; callers reading access
            ' details should expect Nothing when it was not returned.
            Me.userRecordAccessField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ProductMaster__History
    Inherits sObject
    
    ''' <summary>
    ''' In this history type CreatedBy is typed Name, whereas ProductMaster__c.CreatedBy is typed
    ''' User; the two properties are not interchangeable.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds the name of the changed field as a String; nothing links it to an actual property of
    ''' ProductMaster__c.
    ''' </summary>
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed Object so it can hold values of differing types. The serializer writes an xsi:type
    ''' attribute for it and uses the xsi:type it reads to choose the runtime type, so callers must
    ''' check the type before casting.
    ''' </summary>
    Private newValueField As Object
    
    ''' <summary>
    ''' Same rules as newValueField. The old and new values need not share a runtime type, since
    ''' each is resolved from its own xsi:type.
    ''' </summary>
    Private oldValueField As Object
    
    ''' <summary>
    ''' Embeds a whole ProductMaster__c, so a history row whose parent was returned deserializes
    ''' that record's own nested members, including its QueryResult collections.
    ''' </summary>
    Private parentField As ProductMaster__c
    
    ''' <summary>
    ''' The parent ID string is independent of parentField; a response may carry only the ID,
    ''' leaving Parent as Nothing.
    ''' </summary>
    Private parentIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NewValue() As Object
        Get
            ' Under Option Strict a caller must convert explicitly, for example CType(h.NewValue,
            ' String) or TryCast, because no implicit narrowing from Object is allowed.
            Return Me.newValueField
        End Get
        Set
            ' On serialize the XmlSerializer throws InvalidOperationException if the assigned
            ' object's type is one it was not told about, so assign only simple values such as
            ' String, Integer or Date.
            Me.newValueField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OldValue() As Object
        Get
            Return Me.oldValueField
        End Get
        Set
            ' Nothing is written as xsi:nil because IsNullable is set on OldValue.
            Me.oldValueField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Parent() As ProductMaster__c
        Get
            Return Me.parentField
        End Get
        Set
            ' Assigning a ProductMaster__c here does not update ParentId; set both if both must be
            ' sent.
            Me.parentField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Product2Feed
    Inherits sObject
    
    ''' <summary>
    ''' Feed item text is stored as given; no trimming or length check is applied.
    ''' </summary>
    Private bodyField As String
    
    ''' <summary>
    ''' Integer counts follow the Nullable-plus-flag rule. A count of 0 with CommentCountSpecified
    ''' True is written as 0, whereas the flag False omits the element.
    ''' </summary>
    Private commentCountField As System.Nullable(Of Integer)
    
    Private commentCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' The raw bytes are held as one array and encoded as base64 only at serialization time.
    ''' </summary>
    Private contentDataField() As Byte
    
    Private contentDescriptionField As String
    
    Private contentFileNameField As String
    
    ''' <summary>
    ''' Stored separately from contentDataField and never recomputed from it. With 1,024 bytes in
    ''' ContentData, ContentSize still holds whatever was last assigned, possibly Nothing.
    ''' </summary>
    Private contentSizeField As System.Nullable(Of Integer)
    
    Private contentSizeFieldSpecified As Boolean
    
    Private contentTypeField As String
    
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private feedCommentsField As QueryResult
    
    Private feedLikesField As QueryResult
    
    Private feedTrackedChangesField As QueryResult
    
    ''' <summary>
    ''' The inserting user is held as both a nested Name and a separate ID string, and the two are
    ''' never synchronized here.
    ''' </summary>
    Private insertedByField As Name
    
    Private insertedByIdField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private likeCountField As System.Nullable(Of Integer)
    
    Private likeCountFieldSpecified As Boolean
    
    Private linkUrlField As String
    
    ''' <summary>
    ''' Parent is typed Product2, so this feed type nests a whole Product2 record when the response
    ''' includes it.
    ''' </summary>
    Private parentField As Product2
    
    Private parentIdField As String
    
    Private relatedRecordIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private titleField As String
    
    ''' <summary>
    ''' A free-text String; no enumeration limits which feed types can be stored.
    ''' </summary>
    Private typeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CommentCount() As System.Nullable(Of Integer)
        Get
            Return Me.commentCountField
        End Get
        Set
            ' Reading a CommentCount from a response is meaningful only when CommentCountSpecified
            ' is True; otherwise the element was absent.
            Me.commentCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommentCountSpecified() As Boolean
        Get
            Return Me.commentCountFieldSpecified
        End Get
        Set
            Me.commentCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property ContentData() As Byte()
        Get
            ' The DataType base64Binary setting makes the serializer write the bytes as base64
            ' text. For example, the three bytes 1, 2, 3 become the four characters AQID, so
            ' encoded length grows by about four thirds.
            Return Me.contentDataField
        End Get
        Set
            ' The array is stored as given, so callers that later modify that same array also
            ' change what will be serialized.
            Me.contentDataField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentDescription() As String
        Get
            Return Me.contentDescriptionField
        End Get
        Set
            Me.contentDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentFileName() As String
        Get
            Return Me.contentFileNameField
        End Get
        Set
            Me.contentFileNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentSize() As System.Nullable(Of Integer)
        Get
            Return Me.contentSizeField
        End Get
        Set
            ' Set this explicitly when sending content, since no code here derives it from the
            ' length of ContentData.
            Me.contentSizeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ContentSizeSpecified() As Boolean
        Get
            Return Me.contentSizeFieldSpecified
        End Get
        Set
            ' The ContentSize element appears only when this is True.
            Me.contentSizeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedComments() As QueryResult
        Get
            Return Me.feedCommentsField
        End Get
        Set
            ' The setter replaces the whole QueryResult of comments; nothing is appended to an
            ' existing one.
            Me.feedCommentsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedLikes() As QueryResult
        Get
            Return Me.feedLikesField
        End Get
        Set
            Me.feedLikesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedTrackedChanges() As QueryResult
        Get
            Return Me.feedTrackedChangesField
        End Get
        Set
            Me.feedTrackedChangesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property InsertedBy() As Name
        Get
            Return Me.insertedByField
        End Get
        Set
            ' Setting InsertedBy leaves InsertedById unchanged.
            Me.insertedByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property InsertedById() As String
        Get
            Return Me.insertedByIdField
        End Get
        Set
            Me.insertedByIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set
            Me.isDeletedField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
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
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LikeCount() As System.Nullable(Of Integer)
        Get
            Return Me.likeCountField
        End Get
        Set
            ' Like CommentCount, a stored count is only written once LikeCountSpecified is True.
            Me.likeCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LikeCountSpecified() As Boolean
        Get
            Return Me.likeCountFieldSpecified
        End Get
        Set
            Me.likeCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LinkUrl() As String
        Get
            Return Me.linkUrlField
        End Get
        Set
            ' The link text is stored verbatim with no URL validation.
            Me.linkUrlField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Parent() As Product2
        Get
            Return Me.parentField
        End Get
        Set
            ' Assigning a Product2 here does not fill in ParentId; both must be set if both are to
            ' be sent.
            Me.parentField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RelatedRecordId() As String
        Get
            Return Me.relatedRecordIdField
        End Get
        Set
            ' Any ID string is accepted and nothing checks that it refers to an existing record.
            Me.relatedRecordIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' After deserializing, this flag tells whether SystemModstamp came from the response
            ' or was simply absent.
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            ' Nothing is written as an xsi:nil Title element, because this String has no Specified
            ' flag to omit it.
            Me.titleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            ' The element name Type comes from this property's name; renaming the property would
            ' change the XML element it maps to.
            Me.typeField = value
        End Set
    End Property
End Class
