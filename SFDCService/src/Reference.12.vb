' Defines XML-serializable data classes for four record types exchanged over SOAP: document
' attachment maps, documents, devices and device history rows, each derived from sObject. Every
' class is a flat set of private backing fields behind pass-through properties; no property
' validates, converts or links its value to another. XmlSerializer drives all behaviour through
' attributes. IsNullable elements are written with xsi:nil when they hold Nothing, and each
' value-typed field is paired with an XmlIgnore'd Specified flag that decides whether its element
' is written at all. Pairs such as CreatedBy and CreatedById are stored apart, so callers keep
' them consistent. Option Strict Off permits implicit narrowing and late binding anywhere in these
' classes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Diagnostics
Imports System.ServiceModel


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class DocumentAttachmentMap
    Inherits SFDCService.sObject
    
    ''' <summary>
    ''' DocumentAttachmentMap inherits sObject, and its XmlType namespace supplies the type name
    ''' used in xsi:type when a map is written where an sObject is expected. This field holds a
    ''' whole User object, kept separately from the CreatedById string.
    ''' </summary>
    Private createdByField As User
    
    ''' <summary>
    ''' Nothing ties this id to CreatedBy: assigning one leaves the other unchanged, and each is
    ''' written as its own element.
    ''' </summary>
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' XmlSerializer looks for a Boolean property named CreatedDateSpecified. It writes the
    ''' CreatedDate element only when that property is True.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private documentIdField As String
    
    ''' <summary>
    ''' A Nullable Integer, so it can hold Nothing in addition to any Int32 value. It is paired with
    ''' the flag below.
    ''' </summary>
    Private documentSequenceField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Worked case: DocumentSequence = 3 with this flag True produces
    ''' &lt;DocumentSequence&gt;3&lt;/DocumentSequence&gt;. With the flag False, the element is left
    ''' out whatever the value. With the flag True and the value Nothing, an empty element carrying
    ''' xsi:nil="true" is written.
    ''' </summary>
    Private documentSequenceFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain id string with no link to any object property in this class. It is serialized
    ''' exactly as stored.
    ''' </summary>
    Private parentIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            ' Returns whatever was last assigned or read from XML. The result is Nothing if the
            ' element was absent from the incoming XML.
            Return Me.createdByField
        End Get
        Set
            ' Because IsNullable is True, assigning Nothing makes the serializer write an element
            ' marked xsi:nil rather than dropping it.
            Me.createdByField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            ' An empty string and Nothing differ on the wire: the first gives an empty element,
            ' the second an element marked xsi:nil.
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
            ' Returns Nothing until a value is assigned or read. Callers check HasValue before
            ' using .Value, which throws InvalidOperationException when empty.
            Return Me.createdDateField
        End Get
        Set
            ' Assigning here does not touch CreatedDateSpecified. The date is sent only when both
            ' the value and the flag are set.
            Me.createdDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            ' XmlSerializer reads this before writing CreatedDate. XmlIgnore keeps the flag itself
            ' out of the XML.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            ' When deserializing, XmlSerializer sets this True if a CreatedDate element is
            ' present. After reading, it tells whether the incoming XML carried the field.
            Me.createdDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DocumentId() As String
        Get
            ' Stored as given, with no format or length check on the id text.
            Return Me.documentIdField
        End Get
        Set
            Me.documentIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DocumentSequence() As System.Nullable(Of Integer)
        Get
            ' Holds Nothing unless a number was assigned or the element was present in incoming
            ' XML.
            Return Me.documentSequenceField
        End Get
        Set
            ' Setting a number without also setting DocumentSequenceSpecified to True leaves the
            ' element out of the output.
            Me.documentSequenceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DocumentSequenceSpecified() As Boolean
        Get
            ' Consulted by XmlSerializer each time a map is written. Default is False, so a new
            ' instance sends no DocumentSequence.
            Return Me.documentSequenceFieldSpecified
        End Get
        Set
            ' Deserialization sets this when the element appears, so a value read and resent
            ' round-trips without extra calls.
            Me.documentSequenceFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            ' Returned as stored. No check is made that it matches any object property.
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class Document
    Inherits SFDCService.sObject
    
    ''' <summary>
    ''' Document inherits sObject and is typed in the same enterprise namespace as the other
    ''' classes. Author holds a full User object, kept apart from AuthorId.
    ''' </summary>
    Private authorField As User
    
    Private authorIdField As String
    
    ''' <summary>
    ''' Raw body bytes. On the wire they travel as base64 text because of the DataType on Body.
    ''' </summary>
    Private bodyField() As Byte
    
    ''' <summary>
    ''' Independent of bodyField: assigning a 1024-byte Body leaves this Nothing and
    ''' BodyLengthSpecified False, so no BodyLength element is written.
    ''' </summary>
    Private bodyLengthField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Gates the BodyLength element. It must be True for a length value to be serialized.
    ''' </summary>
    Private bodyLengthFieldSpecified As Boolean
    
    Private contentTypeField As String
    
    ''' <summary>
    ''' A second User reference, distinct from Author; the two may point at different objects or
    ''' both be Nothing.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private developerNameField As String
    
    ''' <summary>
    ''' Holds a Folder object; FolderId below is a separate string, and neither updates the other.
    ''' </summary>
    Private folderField As Folder
    
    Private folderIdField As String
    
    ''' <summary>
    ''' Three-state value: Nothing, True or False. It is written only when IsBodySearchableSpecified
    ''' is True.
    ''' </summary>
    Private isBodySearchableField As System.Nullable(Of Boolean)
    
    Private isBodySearchableFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like the other Nullable Booleans here, it is paired with a Specified flag; a False flag
    ''' hides even an explicit False value.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private isInternalUseOnlyField As System.Nullable(Of Boolean)
    
    Private isInternalUseOnlyFieldSpecified As Boolean
    
    Private isPublicField As System.Nullable(Of Boolean)
    
    Private isPublicFieldSpecified As Boolean
    
    Private keywordsField As String
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Flag for LastModifiedDate; same pattern as CreatedDate: False omits the element entirely.
    ''' </summary>
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private namespacePrefixField As String
    
    ''' <summary>
    ''' A Nullable Date written as xs:dateTime including the time of day, unlike the date-only
    ''' fields used elsewhere in these classes.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private typeField As String
    
    ''' <summary>
    ''' Stored as a plain string. No URI parsing or validation happens on assignment.
    ''' </summary>
    Private urlField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Author() As User
        Get
            ' Returns the stored User reference directly, as last assigned or deserialized.
            Return Me.authorField
        End Get
        Set
            Me.authorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AuthorId() As String
        Get
            Return Me.authorIdField
        End Get
        Set
            ' Not synchronized with Author; a caller changing one updates the other by hand if
            ' needed.
            Me.authorIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property Body() As Byte()
        Get
            ' Returns the stored array itself, not a copy. A caller that changes its bytes changes
            ' what Body will serialize.
            Return Me.bodyField
        End Get
        Set
            ' The array reference is kept as passed. Later edits by the caller show up in Body.
            ' Base64 grows the size by about a third: 1024 bytes become 1368 characters, since
            ' ceil(1024/3) = 342 groups of 4.
            Me.bodyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property BodyLength() As System.Nullable(Of Integer)
        Get
            ' Nothing unless assigned or read. It is never computed from Body.
            Return Me.bodyLengthField
        End Get
        Set
            ' The length is not checked against Body, so any Int32, including a negative one, is
            ' accepted here.
            Me.bodyLengthField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BodyLengthSpecified() As Boolean
        Get
            ' BodyLengthSpecified defaults to False, so a new Document sends no length until this
            ' is set True.
            Return Me.bodyLengthFieldSpecified
        End Get
        Set
            ' Set by XmlSerializer on read when the element is present. Callers set it by hand
            ' before sending a length.
            Me.bodyLengthFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentType() As String
        Get
            ' ContentType is not compared with the bytes in Body; any text is accepted.
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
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
            ' Check HasValue before reading .Value; reading .Value on an empty Nullable throws.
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
            ' Read by XmlSerializer before writing CreatedDate; XmlIgnore keeps the flag out of
            ' the XML.
            Return Me.createdDateFieldSpecified
        End Get
        Set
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
    Public Property DeveloperName() As String
        Get
            Return Me.developerNameField
        End Get
        Set
            Me.developerNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Folder() As Folder
        Get
            ' The property and its type share the name Folder. The getter returns the stored
            ' object reference.
            Return Me.folderField
        End Get
        Set
            ' Setting this does not change FolderId, and setting FolderId does not load a Folder
            ' here.
            Me.folderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FolderId() As String
        Get
            Return Me.folderIdField
        End Get
        Set
            Me.folderIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsBodySearchable() As System.Nullable(Of Boolean)
        Get
            ' Example: value False with IsBodySearchableSpecified True writes
            ' <IsBodySearchable>false</IsBodySearchable>. Value False with the flag False writes
            ' nothing.
            Return Me.isBodySearchableField
        End Get
        Set
            Me.isBodySearchableField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsBodySearchableSpecified() As Boolean
        Get
            Return Me.isBodySearchableFieldSpecified
        End Get
        Set
            ' Deserialization sets this True when the element appears, so a read-then-resend keeps
            ' the field.
            Me.isBodySearchableFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            ' Three-state: Nothing, True or False. Whether it is written depends on
            ' IsDeletedSpecified.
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
    Public Property IsInternalUseOnly() As System.Nullable(Of Boolean)
        Get
            Return Me.isInternalUseOnlyField
        End Get
        Set
            Me.isInternalUseOnlyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsInternalUseOnlySpecified() As Boolean
        Get
            Return Me.isInternalUseOnlyFieldSpecified
        End Get
        Set
            Me.isInternalUseOnlyFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsPublic() As System.Nullable(Of Boolean)
        Get
            ' Check HasValue before .Value; an unassigned value returns Nothing.
            Return Me.isPublicField
        End Get
        Set
            Me.isPublicField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPublicSpecified() As Boolean
        Get
            Return Me.isPublicFieldSpecified
        End Get
        Set
            ' Gates the IsPublic element. With False the element is left out even if IsPublic
            ' holds True.
            Me.isPublicFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Keywords() As String
        Get
            Return Me.keywordsField
        End Get
        Set
            Me.keywordsField = value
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
            ' Written as xs:dateTime, time of day included, when LastModifiedDateSpecified is
            ' True.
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
            ' Defaults to False on a new instance, so this date is not sent until the flag is
            ' raised.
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
            ' A Nothing name is written as an element marked xsi:nil; an empty string is written
            ' as an empty element.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NamespacePrefix() As String
        Get
            Return Me.namespacePrefixField
        End Get
        Set
            Me.namespacePrefixField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Read through HasValue and .Value like the other Nullable Dates; it is Nothing until
            ' assigned or read.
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
            ' Set True during deserialization whenever the element is present in incoming XML.
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Type() As String
        Get
            ' Stored as given. No list of allowed values is enforced by this property.
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Url() As String
        Get
            Return Me.urlField
        End Get
        Set
            ' Any string is accepted, including Nothing, which is written as xsi:nil.
            Me.urlField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class Device__c
    Inherits SFDCService.sObject
    
    ''' <summary>
    ''' Device__c inherits sObject. Members typed QueryResult hold nested related-record result
    ''' sets; each stays Nothing unless the incoming XML carries that element.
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
    
    ''' <summary>
    ''' Plain string; no length or digit check is made on assignment.
    ''' </summary>
    Private iMEI_ExternalID__cField As String
    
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
    ''' LotNo__c holds a string and LotNo__r a Lot__c object. They are separate fields, and
    ''' assigning one does not change the other.
    ''' </summary>
    Private lotNo__cField As String
    
    Private lotNo__rField As Lot__c
    
    Private nameField As String
    
    Private notesField As QueryResult
    
    Private notesAndAttachmentsField As QueryResult
    
    Private processInstancesField As QueryResult
    
    Private processStepsField As QueryResult
    
    Private productName__cField As String
    
    ''' <summary>
    ''' Object counterpart to ProductName__c; the two are stored and serialized independently.
    ''' </summary>
    Private productName__rField As ProductMaster__c
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private telNo__cField As String
    
    ''' <summary>
    ''' Holds a UserRecordAccess object. It is Nothing unless present in the incoming XML or
    ''' assigned.
    ''' </summary>
    Private userRecordAccessField As UserRecordAccess
    
    Private denpyoNumber__cField As String
    
    Private haisosakimeisyo__cField As String
    
    Private haisosakitantosyame__cField As String
    
    Private haisosakiyubinnumber__cField As String
    
    Private haisousakijyusyo__cField As String
    
    Private iccid__cField As String
    
    ''' <summary>
    ''' Paired with jyuryoubi__cFieldSpecified. Its property serializes with DataType date, so only
    ''' the calendar day is written.
    ''' </summary>
    Private jyuryoubi__cField As System.Nullable(Of Date)
    
    Private jyuryoubi__cFieldSpecified As Boolean
    
    Private kakuninbi__cField As System.Nullable(Of Date)
    
    Private kakuninbi__cFieldSpecified As Boolean
    
    Private kakuninsya__cField As String
    
    ''' <summary>
    ''' A Nullable Double. It is written through XmlConvert, so 2.5 becomes "2.5" whatever the
    ''' machine's decimal separator; infinity becomes "INF".
    ''' </summary>
    Private lot__cField As System.Nullable(Of Double)
    
    Private lot__cFieldSpecified As Boolean
    
    Private sagyoutyubi__cField As System.Nullable(Of Date)
    
    Private sagyoutyubi__cFieldSpecified As Boolean
    
    Private seteisya__cField As String
    
    Private setteibi__cField As System.Nullable(Of Date)
    
    Private setteibi__cFieldSpecified As Boolean
    
    Private sintyoku__cField As String
    
    Private siwakebi__cField As System.Nullable(Of Date)
    
    Private siwakebi__cFieldSpecified As Boolean
    
    Private status__cField As String
    
    Private syukkabi__cField As System.Nullable(Of Date)
    
    Private syukkabi__cFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            ' Returns the stored QueryResult reference. It is Nothing when the element was absent.
            Return Me.attachedContentDocumentsField
        End Get
        Set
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
            ' Nothing until assigned or read from XML; .Value throws when empty.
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
            ' Gates the CreatedDate element for Device__c in the same way as in Document.
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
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
    Public Property IMEI_ExternalID__c() As String
        Get
            ' Returned as stored. Nothing serializes as an element marked xsi:nil.
            Return Me.iMEI_ExternalID__cField
        End Get
        Set
            Me.iMEI_ExternalID__cField = value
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
    Public Property LotNo__c() As String
        Get
            Return Me.lotNo__cField
        End Get
        Set
            Me.lotNo__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LotNo__r() As Lot__c
        Get
            ' Independent of LotNo__c. A caller setting the object here should not expect the id
            ' string to follow.
            Return Me.lotNo__rField
        End Get
        Set
            Me.lotNo__rField = value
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
            ' Another nested result set; it is not merged with Notes or Attachments by anything in
            ' this class.
            Return Me.notesAndAttachmentsField
        End Get
        Set
            Me.notesAndAttachmentsField = value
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
    Public Property ProductName__c() As String
        Get
            Return Me.productName__cField
        End Get
        Set
            Me.productName__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProductName__r() As ProductMaster__c
        Get
            Return Me.productName__rField
        End Get
        Set
            Me.productName__rField = value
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
    Public Property TelNo__c() As String
        Get
            Return Me.telNo__cField
        End Get
        Set
            Me.telNo__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property denpyoNumber__c() As String
        Get
            ' Plain string, stored and returned unchanged.
            Return Me.denpyoNumber__cField
        End Get
        Set
            Me.denpyoNumber__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property haisosakimeisyo__c() As String
        Get
            Return Me.haisosakimeisyo__cField
        End Get
        Set
            Me.haisosakimeisyo__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property haisosakitantosyame__c() As String
        Get
            Return Me.haisosakitantosyame__cField
        End Get
        Set
            Me.haisosakitantosyame__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property haisosakiyubinnumber__c() As String
        Get
            Return Me.haisosakiyubinnumber__cField
        End Get
        Set
            Me.haisosakiyubinnumber__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property haisousakijyusyo__c() As String
        Get
            Return Me.haisousakijyusyo__cField
        End Get
        Set
            Me.haisousakijyusyo__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property iccid__c() As String
        Get
            Return Me.iccid__cField
        End Get
        Set
            Me.iccid__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property jyuryoubi__c() As System.Nullable(Of Date)
        Get
            ' Because DataType is date, XmlSerializer writes only the date part. A value with a
            ' time of 14:30 is sent as the day alone and reads back at 00:00.
            Return Me.jyuryoubi__cField
        End Get
        Set
            Me.jyuryoubi__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property jyuryoubi__cSpecified() As Boolean
        Get
            ' False by default. The date above is sent only after this is set True.
            Return Me.jyuryoubi__cFieldSpecified
        End Get
        Set
            ' Set during deserialization when the element is present, so read values round-trip.
            Me.jyuryoubi__cFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property kakuninbi__c() As System.Nullable(Of Date)
        Get
            ' Date-only like jyuryoubi__c: any time of day is dropped on write.
            Return Me.kakuninbi__cField
        End Get
        Set
            Me.kakuninbi__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kakuninbi__cSpecified() As Boolean
        Get
            Return Me.kakuninbi__cFieldSpecified
        End Get
        Set
            Me.kakuninbi__cFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property kakuninsya__c() As String
        Get
            Return Me.kakuninsya__cField
        End Get
        Set
            Me.kakuninsya__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property lot__c() As System.Nullable(Of Double)
        Get
            ' Check HasValue before .Value; an unassigned value returns Nothing.
            Return Me.lot__cField
        End Get
        Set
            Me.lot__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lot__cSpecified() As Boolean
        Get
            ' Gates the lot__c element. Example: lot__c = 2.5 with this False writes nothing; with
            ' True it writes 2.5.
            Return Me.lot__cFieldSpecified
        End Get
        Set
            Me.lot__cFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property sagyoutyubi__c() As System.Nullable(Of Date)
        Get
            ' Date-only serialization: the time portion is not written.
            Return Me.sagyoutyubi__cField
        End Get
        Set
            Me.sagyoutyubi__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sagyoutyubi__cSpecified() As Boolean
        Get
            Return Me.sagyoutyubi__cFieldSpecified
        End Get
        Set
            Me.sagyoutyubi__cFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property seteisya__c() As String
        Get
            Return Me.seteisya__cField
        End Get
        Set
            Me.seteisya__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property setteibi__c() As System.Nullable(Of Date)
        Get
            ' Date-only serialization, paired with setteibi__cSpecified.
            Return Me.setteibi__cField
        End Get
        Set
            Me.setteibi__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property setteibi__cSpecified() As Boolean
        Get
            Return Me.setteibi__cFieldSpecified
        End Get
        Set
            Me.setteibi__cFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sintyoku__c() As String
        Get
            Return Me.sintyoku__cField
        End Get
        Set
            Me.sintyoku__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property siwakebi__c() As System.Nullable(Of Date)
        Get
            ' Date-only serialization, paired with siwakebi__cSpecified.
            Return Me.siwakebi__cField
        End Get
        Set
            Me.siwakebi__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property siwakebi__cSpecified() As Boolean
        Get
            Return Me.siwakebi__cFieldSpecified
        End Get
        Set
            Me.siwakebi__cFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property status__c() As String
        Get
            ' Stored unchecked. No set of allowed values is enforced here.
            Return Me.status__cField
        End Get
        Set
            Me.status__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true)>  _
    Public Property syukkabi__c() As System.Nullable(Of Date)
        Get
            ' Date-only serialization; the element is written only when syukkabi__cSpecified is
            ' True.
            Return Me.syukkabi__cField
        End Get
        Set
            Me.syukkabi__cField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property syukkabi__cSpecified() As Boolean
        Get
            Return Me.syukkabi__cFieldSpecified
        End Get
        Set
            ' Set by XmlSerializer when the element is present in incoming XML.
            Me.syukkabi__cFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class Device__History
    Inherits SFDCService.sObject
    
    ''' <summary>
    ''' Device__History inherits sObject. Unlike the other classes here, its CreatedBy is typed Name
    ''' rather than User.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain string, stored as given.
    ''' </summary>
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed Object, so the runtime type of the assigned value decides the xsi:type the serializer
    ''' writes. For example, a String value is written with an xsd:string type.
    ''' </summary>
    Private newValueField As Object
    
    ''' <summary>
    ''' Same Object typing as newValueField. When reading, the xsi:type on the incoming element
    ''' picks the .NET type stored here.
    ''' </summary>
    Private oldValueField As Object
    
    ''' <summary>
    ''' Holds a Device__c object, kept separately from the ParentId string.
    ''' </summary>
    Private parentField As Device__c
    
    Private parentIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As Name
        Get
            ' Returns the stored Name reference. It is Nothing if the element was absent.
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
            ' A caller must inspect the runtime type of the returned Object before casting it,
            ' since its type depends on the incoming XML.
            Return Me.newValueField
        End Get
        Set
            ' Nothing is written as an element marked xsi:nil because IsNullable is True.
            Me.newValueField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property OldValue() As Object
        Get
            ' Inspect the runtime type of the returned Object before casting, as with NewValue.
            Return Me.oldValueField
        End Get
        Set
            Me.oldValueField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Parent() As Device__c
        Get
            ' Independent of ParentId; reading one does not fill the other.
            Return Me.parentField
        End Get
        Set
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
            ' Stored unchanged, with no check against the Parent object.
            Me.parentIdField = value
        End Set
    End Property
End Class
