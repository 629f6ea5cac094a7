' Maps two sObject records of the enterprise sobject SOAP namespace to and from XML through
' XmlSerializer: an owned content document and a content document. Both classes derive from
' sObject and keep one private backing field per element. Each public property returns its field,
' and on set it stores the value and then calls the inherited RaisePropertyChanged with its own
' name. Value-typed elements are Nullable and paired with an XmlIgnore'd Specified flag, which the
' serializer checks to decide whether the element is written at all, so callers must set both.
' Related records appear twice, as an object reference and as a separate Id string, and nothing
' here keeps the two consistent.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' Holds one owned-content-document record. XmlType puts the type in the enterprise sobject
    ''' namespace, so the serializer matches it by that namespace rather than by the .NET namespace.
    ''' Serializable lets binary formatters copy the private fields directly, which skips the
    ''' setters and their change notifications.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class OwnedContentDocument
        Inherits SFDCService.sForce.sObject
        
        ''' <summary>
        ''' Nested document record. It is stored independently of contentDocumentIdField, so
        ''' assigning either one leaves the other unchanged.
        ''' </summary>
        Private contentDocumentField As SFDCService.sForce.ContentDocument
        
        ''' <summary>
        ''' Id string of the same document. As a reference type it has no Specified flag, so whether
        ''' the element is written depends only on IsNullable, not on a presence flag.
        ''' </summary>
        Private contentDocumentIdField As String
        
        ''' <summary>
        ''' Nullable size. It is written only when contentSizeFieldSpecified is True, whether or not
        ''' this field holds a value.
        ''' </summary>
        Private contentSizeField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Presence flag for ContentSize. It starts False, so a newly constructed instance emits no
        ''' ContentSize element until a caller sets the flag.
        ''' </summary>
        Private contentSizeFieldSpecified As Boolean
        
        Private createdByField As SFDCService.sForce.User
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Creation timestamp, paired with createdDateFieldSpecified below. A value assigned here
        ''' stays off the wire while that flag is False.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private fileTypeField As String
        
        ''' <summary>
        ''' Three-state deleted marker: Nothing, True or False. Whether any of these reaches the XML
        ''' is decided by isDeletedFieldSpecified.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedByField As SFDCService.sForce.User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Owning user as a nested record. ownerIdField holds the Id separately and is not derived
        ''' from this object.
        ''' </summary>
        Private ownerField As SFDCService.sForce.User
        
        Private ownerIdField As String
        
        Private titleField As String
        
        ''' <summary>
        ''' IsNullable=true makes a Nothing reference serialize as an empty element marked
        ''' xsi:nil="true" instead of being dropped. Order 0 puts it first among this class's
        ''' elements, and because Order is used, every serialized member of the class must carry an
        ''' explicit Order or the serializer rejects the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property ContentDocument() As SFDCService.sForce.ContentDocument
            Get
                Return Me.contentDocumentField
            End Get
            Set
                ' The value is stored before the notification so that a handler reading
                ' ContentDocument sees the new value. There is no equality check, so assigning the
                ' same reference again still raises.
                Me.contentDocumentField = value
                Me.RaisePropertyChanged("ContentDocument")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property ContentDocumentId() As String
            Get
                Return Me.contentDocumentIdField
            End Get
            Set
                Me.contentDocumentIdField = value
                ' The literal must match the property name exactly. Renaming the property without
                ' updating this string leaves notifications reporting the old name.
                Me.RaisePropertyChanged("ContentDocumentId")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: ContentSize = 42 with ContentSizeSpecified False produces no ContentSize
        ''' element. Setting the flag True produces ContentSize with text 42. Setting it True while
        ''' the value is Nothing produces an element marked xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property ContentSize() As System.Nullable(Of Integer)
            Get
                Return Me.contentSizeField
            End Get
            Set
                Me.contentSizeField = value
                Me.RaisePropertyChanged("ContentSize")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer links this flag to ContentSize purely by its name, the property name plus
        ''' Specified, so renaming either breaks the pairing. When the element is present,
        ''' deserialization sets the flag to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ContentSizeSpecified() As Boolean
            Get
                Return Me.contentSizeFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own notification, separate from ContentSize. Code
                ' that updates both value and flag therefore triggers two events.
                Me.contentSizeFieldSpecified = value
                Me.RaisePropertyChanged("ContentSizeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Full nested User record for the creator. It is serialized as a child element with its
        ''' own members, while CreatedById carries only the Id.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property CreatedBy() As SFDCService.sForce.User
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
        ''' This element has no DataType, so it serializes as xs:dateTime and keeps the time of day,
        ''' unlike ContentDocument.ArchivedDate.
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
        ''' Presence flag for CreatedDate. It must be True for the timestamp to be sent, even if
        ''' CreatedDate already holds a value.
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
        ''' Plain string passed through without checks. A Nothing value serializes as a nil element
        ''' at position 6.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property FileType() As String
            Get
                Return Me.fileTypeField
            End Get
            Set
                Me.fileTypeField = value
                Me.RaisePropertyChanged("FileType")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: with IsDeletedSpecified False the element is omitted whatever the value. With
        ''' the flag True, a value of False is written as false, and Nothing is written as a nil
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        ''' Last modifier as a nested record. LastModifiedById at Order 9 follows it and is set
        ''' independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property LastModifiedBy() As SFDCService.sForce.User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Paired with LastModifiedDateSpecified. The serializer writes this element only while
        ''' that flag is True.
        ''' </summary>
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
        ''' Owner record at Order 11, followed by OwnerId at Order 12. Changing one does not update
        ''' the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property Owner() As SFDCService.sForce.User
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
        ''' Title is the last element at Order 13. A new element added to this class needs Order 14,
        ''' or the existing numbers must be shifted to keep the sequence unique.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                Me.RaisePropertyChanged("Title")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one content-document record with the same field, property and flag pattern as
    ''' OwnedContentDocument. It adds archive state, child collections held as QueryResult values,
    ''' and a link to its latest published version.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class ContentDocument
        Inherits SFDCService.sForce.sObject
        
        ''' <summary>
        ''' The archiver appears only as an Id string. There is no matching User object field here,
        ''' unlike the creator, modifier and owner.
        ''' </summary>
        Private archivedByIdField As String
        
        ''' <summary>
        ''' Archive date, serialized with DataType date at Order 1, so only its calendar day
        ''' survives serialization.
        ''' </summary>
        Private archivedDateField As System.Nullable(Of Date)
        
        Private archivedDateFieldSpecified As Boolean
        
        Private createdByField As SFDCService.sForce.User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' These three fields each hold a nested QueryResult for a related collection rather than a
        ''' list. A Nothing reference is sent as a nil element.
        ''' </summary>
        Private feedSubscriptionsForEntityField As SFDCService.sForce.QueryResult
        
        Private feedsField As SFDCService.sForce.QueryResult
        
        Private historiesField As SFDCService.sForce.QueryResult
        
        Private isArchivedField As System.Nullable(Of Boolean)
        
        Private isArchivedFieldSpecified As Boolean
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedByField As SFDCService.sForce.User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last-referenced and last-viewed timestamps. Each has its own Specified flag and is
        ''' omitted until that flag is True.
        ''' </summary>
        Private lastReferencedDateField As System.Nullable(Of Date)
        
        Private lastReferencedDateFieldSpecified As Boolean
        
        Private lastViewedDateField As System.Nullable(Of Date)
        
        Private lastViewedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested version record, paired with latestPublishedVersionIdField. The two are assigned
        ''' separately.
        ''' </summary>
        Private latestPublishedVersionField As SFDCService.sForce.ContentVersion
        
        Private latestPublishedVersionIdField As String
        
        Private ownerField As SFDCService.sForce.User
        
        Private ownerIdField As String
        
        ''' <summary>
        ''' Publish status as a free-form string, stored without validation.
        ''' </summary>
        Private publishStatusField As String
        
        ''' <summary>
        ''' System modification stamp, with its own presence flag like the other dates.
        ''' </summary>
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private titleField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property ArchivedById() As String
            Get
                Return Me.archivedByIdField
            End Get
            Set
                Me.archivedByIdField = value
                Me.RaisePropertyChanged("ArchivedById")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType date makes the serializer write an xs:date, so the time of day is dropped. A
        ''' value carrying 14:30 is written with only its year, month and day and reads back at
        ''' midnight.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=1)>  _
        Public Property ArchivedDate() As System.Nullable(Of Date)
            Get
                Return Me.archivedDateField
            End Get
            Set
                Me.archivedDateField = value
                Me.RaisePropertyChanged("ArchivedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for ArchivedDate. With it False, no ArchivedDate element is written, even
        ''' when a date is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ArchivedDateSpecified() As Boolean
            Get
                Return Me.archivedDateFieldSpecified
            End Get
            Set
                Me.archivedDateFieldSpecified = value
                Me.RaisePropertyChanged("ArchivedDateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CreatedBy() As SFDCService.sForce.User
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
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
        ''' The whole child collection is carried as one QueryResult element. Its contents are
        ''' defined by QueryResult, not here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property FeedSubscriptionsForEntity() As SFDCService.sForce.QueryResult
            Get
                Return Me.feedSubscriptionsForEntityField
            End Get
            Set
                Me.feedSubscriptionsForEntityField = value
                Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Feeds() As SFDCService.sForce.QueryResult
            Get
                Return Me.feedsField
            End Get
            Set
                Me.feedsField = value
                Me.RaisePropertyChanged("Feeds")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Histories() As SFDCService.sForce.QueryResult
            Get
                Return Me.historiesField
            End Get
            Set
                Me.historiesField = value
                Me.RaisePropertyChanged("Histories")
            End Set
        End Property
        
        ''' <summary>
        ''' Three-state archive marker. It reaches the XML only while IsArchivedSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property IsArchived() As System.Nullable(Of Boolean)
            Get
                Return Me.isArchivedField
            End Get
            Set
                Me.isArchivedField = value
                Me.RaisePropertyChanged("IsArchived")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with IsArchived by name. Deserialization sets it True whenever an IsArchived
        ''' element is read, including a nil one.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsArchivedSpecified() As Boolean
            Get
                Return Me.isArchivedFieldSpecified
            End Get
            Set
                Me.isArchivedFieldSpecified = value
                Me.RaisePropertyChanged("IsArchivedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property LastModifiedBy() As SFDCService.sForce.User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property LastModifiedById() As String
            Get
                Return Me.lastModifiedByIdField
            End Get
            Set
                Me.lastModifiedByIdField = value
                Me.RaisePropertyChanged("LastModifiedById")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
        ''' Serialized as xs:dateTime at Order 13, and only while LastReferencedDateSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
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
        
        ''' <summary>
        ''' Like LastReferencedDate, this element is emitted only when its Specified flag is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
        ''' Nested ContentVersion record at Order 15. LatestPublishedVersionId at Order 16 carries
        ''' the Id separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property LatestPublishedVersion() As SFDCService.sForce.ContentVersion
            Get
                Return Me.latestPublishedVersionField
            End Get
            Set
                Me.latestPublishedVersionField = value
                Me.RaisePropertyChanged("LatestPublishedVersion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property LatestPublishedVersionId() As String
            Get
                Return Me.latestPublishedVersionIdField
            End Get
            Set
                Me.latestPublishedVersionIdField = value
                Me.RaisePropertyChanged("LatestPublishedVersionId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property Owner() As SFDCService.sForce.User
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
        ''' Free-form status string. A Nothing value is written as a nil element, not omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property PublishStatus() As String
            Get
                Return Me.publishStatusField
            End Get
            Set
                Me.publishStatusField = value
                Me.RaisePropertyChanged("PublishStatus")
            End Set
        End Property
        
        ''' <summary>
        ''' SystemModstamp keeps its time of day because it has no DataType override, unlike
        ''' ArchivedDate.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
        ''' Presence flag for SystemModstamp. It defaults to False, so the stamp is not sent unless
        ''' a caller sets it or deserialization found the element.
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
        ''' Title is the last element at Order 21. Any element appended to this class needs a
        ''' higher, unused Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                ' Stores first and then notifies with the literal Title, which must stay in step
                ' with the property name.
                Me.titleField = value
                Me.RaisePropertyChanged("Title")
            End Set
        End Property
    End Class
    
End Namespace
