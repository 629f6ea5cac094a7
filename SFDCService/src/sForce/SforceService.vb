' Defines four record classes that carry data between the program and a SOAP service through
' XmlSerializer: a change history for a content document, a feed entry on one, a sharing entry for
' a contact, and a change history for a contact. Each class inherits sObject and keeps every
' property in a private backing field. Each setter assigns its field and then calls the inherited
' RaisePropertyChanged with the property's name. Element order on the wire follows the Order
' numbers. Optional value-type members travel only when their paired Specified flag is True, so a
' caller building a request must set a value and its flag together.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace sForce
    
    ''' <summary>
    ''' One change-history row for a content document, tied by XmlType to the enterprise sObject XML
    ''' namespace so its elements match the service schema. Serializable also allows runtime binary
    ''' serialization of its fields. DebuggerStepThrough makes the debugger step over these
    ''' accessors. DesignerCategory "code" keeps the IDE from opening the class in a designer view.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class ContentDocumentHistory
        Inherits sObject
        
        ''' <summary>
        ''' Holds the related document object, kept apart from contentDocumentIdField. Setting one
        ''' never updates the other, so code that changes the link must keep both consistent itself.
        ''' </summary>
        Private contentDocumentField As ContentDocument
        
        Private contentDocumentIdField As String
        
        Private createdByField As Name
        
        Private createdByIdField As String
        
        ''' <summary>
        ''' Stays Nothing until assigned or read from XML. Whether it is written out depends on
        ''' createdDateFieldSpecified, not on whether it holds a value.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Serializer presence flag for createdDateField. It is set to True on deserialization when
        ''' the element appears, and it must be True for the date to be emitted.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private fieldField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Typed as Object because a tracked field can hold values of different kinds. When
        ''' serialized, XmlSerializer records the runtime type of the value with an xsi:type
        ''' attribute.
        ''' </summary>
        Private newValueField As Object
        
        Private oldValueField As Object
        
        ''' <summary>
        ''' Once Order is used on any element of a type, XmlSerializer requires it on every
        ''' serialized element of that type. A new property added here needs its own Order value, or
        ''' serialization throws. Numbering restarts at 0 in each class because the base class's
        ''' elements are written first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property ContentDocument() As ContentDocument
            Get
                Return Me.contentDocumentField
            End Get
            Set
                Me.contentDocumentField = value
                ' The notification fires after the field is updated, so a handler reading
                ' ContentDocument sees the new value. The setter does not compare old and new
                ' values, so assigning the same object still raises the notification.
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
                Me.RaisePropertyChanged("ContentDocumentId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CreatedBy() As Name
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
        
        ''' <summary>
        ''' IsNullable lets the serializer write Nothing as an explicit nil element rather than
        ''' dropping it. Example: CreatedDate = some date with CreatedDateSpecified = False produces
        ''' no element at all. The same date with the flag True writes the element.
        ''' </summary>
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
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. The serializer still uses it by name
        ''' convention, pairing CreatedDateSpecified with CreatedDate to decide whether that element
        ''' is written and recording whether it was present when read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CreatedDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Only the flag changes here, and the CreatedDate setter leaves the flag
                ' untouched. Assigning a date alone is therefore not enough to send it.
                Me.createdDateFieldSpecified = value
                Me.RaisePropertyChanged("CreatedDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The backing field is named fieldField because the property itself is called Field. The
        ''' value is the name of the changed field as a plain string, with no checking done here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property Field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
                Me.RaisePropertyChanged("Field")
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
        
        ''' <summary>
        ''' The value after the change. Any object can be stored, but XmlSerializer can only write
        ''' runtime types it knows how to map, so an unmapped type fails at serialization time
        ''' rather than here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        ''' The value before the change, with the same typing and serialization rules as NewValue.
        ''' Nothing is written as a nil element because IsNullable is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property OldValue() As Object
            Get
                Return Me.oldValueField
            End Get
            Set
                Me.oldValueField = value
                Me.RaisePropertyChanged("OldValue")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A feed entry whose parent is a content document, using the same XML namespace and
    ''' per-property notification pattern as the other classes. It carries optional file content,
    ''' counts, related query results and several timestamps. Its value-type members each pair with
    ''' a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class ContentDocumentFeed
        Inherits sObject
        
        Private bodyField As String
        
        Private commentCountField As System.Nullable(Of Integer)
        
        Private commentCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Raw file bytes. On the wire they are base64 text, set by the DataType on ContentData.
        ''' </summary>
        Private contentDataField() As Byte
        
        Private contentDescriptionField As String
        
        Private contentFileNameField As String
        
        Private contentSizeField As System.Nullable(Of Integer)
        
        Private contentSizeFieldSpecified As Boolean
        
        Private contentTypeField As String
        
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each of these three related collections is a QueryResult and is serialized as a nested
        ''' element. They are independent fields, and Nothing is sent as nil.
        ''' </summary>
        Private feedCommentsField As QueryResult
        
        Private feedLikesField As QueryResult
        
        Private feedTrackedChangesField As QueryResult
        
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
        ''' The parent document object. Like ParentId below, it is stored on its own, and neither
        ''' setter adjusts the other.
        ''' </summary>
        Private parentField As ContentDocument
        
        Private parentIdField As String
        
        Private relatedRecordIdField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private titleField As String
        
        Private typeField As String
        
        ''' <summary>
        ''' Order 0 puts Body first among this class's own elements, right after the inherited
        ''' sObject elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Body() As String
            Get
                Return Me.bodyField
            End Get
            Set
                Me.bodyField = value
                Me.RaisePropertyChanged("Body")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CommentCount() As System.Nullable(Of Integer)
            Get
                Return Me.commentCountField
            End Get
            Set
                Me.commentCountField = value
                Me.RaisePropertyChanged("CommentCount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CommentCountSpecified() As Boolean
            Get
                Return Me.commentCountFieldSpecified
            End Get
            Set
                Me.commentCountFieldSpecified = value
                Me.RaisePropertyChanged("CommentCountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType base64Binary makes the serializer encode the array as base64 text, where every
        ''' 3 bytes become 4 characters. For example, the bytes 1, 2, 3 are written as AQID. A
        ''' 10-byte file becomes 16 characters once padded.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=2)>  _
        Public Property ContentData() As Byte()
            Get
                Return Me.contentDataField
            End Get
            Set
                ' Only the array reference is stored. Later changes to the array's contents do not
                ' pass through this setter, so they raise no notification.
                Me.contentDataField = value
                Me.RaisePropertyChanged("ContentData")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property ContentDescription() As String
            Get
                Return Me.contentDescriptionField
            End Get
            Set
                Me.contentDescriptionField = value
                Me.RaisePropertyChanged("ContentDescription")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property ContentFileName() As String
            Get
                Return Me.contentFileNameField
            End Get
            Set
                Me.contentFileNameField = value
                Me.RaisePropertyChanged("ContentFileName")
            End Set
        End Property
        
        ''' <summary>
        ''' A nullable size paired with ContentSizeSpecified. A size of 0 is still a value and is
        ''' written only if the flag is True. Nothing with the flag True writes a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
        ''' Must be set alongside ContentSize when sending. When reading, it shows whether the
        ''' element was present at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ContentSizeSpecified() As Boolean
            Get
                Return Me.contentSizeFieldSpecified
            End Get
            Set
                Me.contentSizeFieldSpecified = value
                Me.RaisePropertyChanged("ContentSizeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property ContentType() As String
            Get
                Return Me.contentTypeField
            End Get
            Set
                Me.contentTypeField = value
                Me.RaisePropertyChanged("ContentType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property CreatedBy() As Name
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property CreatedById() As String
            Get
                Return Me.createdByIdField
            End Get
            Set
                Me.createdByIdField = value
                Me.RaisePropertyChanged("CreatedById")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
        ''' Comments on the entry, carried as a nested QueryResult with Order 10. It may be Nothing
        ''' when the related rows were not requested.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property FeedComments() As QueryResult
            Get
                Return Me.feedCommentsField
            End Get
            Set
                Me.feedCommentsField = value
                Me.RaisePropertyChanged("FeedComments")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property FeedLikes() As QueryResult
            Get
                Return Me.feedLikesField
            End Get
            Set
                Me.feedLikesField = value
                Me.RaisePropertyChanged("FeedLikes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property FeedTrackedChanges() As QueryResult
            Get
                Return Me.feedTrackedChangesField
            End Get
            Set
                Me.feedTrackedChangesField = value
                Me.RaisePropertyChanged("FeedTrackedChanges")
            End Set
        End Property
        
        ''' <summary>
        ''' The user shown as having inserted the entry, typed as Name and stored apart from
        ''' InsertedById. The two are not kept in sync.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property InsertedBy() As Name
            Get
                Return Me.insertedByField
            End Get
            Set
                Me.insertedByField = value
                Me.RaisePropertyChanged("InsertedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
        Public Property InsertedById() As String
            Get
                Return Me.insertedByIdField
            End Get
            Set
                Me.insertedByIdField = value
                Me.RaisePropertyChanged("InsertedById")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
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
        ''' Paired with LastModifiedDateSpecified. The serializer decides on presence from the flag
        ''' alone, whatever this field holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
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
        ''' Likes count as a nullable Integer. Together with its flag, it can express absent (flag
        ''' False), nil (Nothing, flag True) or a number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
        Public Property LikeCount() As System.Nullable(Of Integer)
            Get
                Return Me.likeCountField
            End Get
            Set
                Me.likeCountField = value
                Me.RaisePropertyChanged("LikeCount")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LikeCountSpecified() As Boolean
            Get
                Return Me.likeCountFieldSpecified
            End Get
            Set
                Me.likeCountFieldSpecified = value
                Me.RaisePropertyChanged("LikeCountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property LinkUrl() As String
            Get
                Return Me.linkUrlField
            End Get
            Set
                Me.linkUrlField = value
                Me.RaisePropertyChanged("LinkUrl")
            End Set
        End Property
        
        ''' <summary>
        ''' The parent is typed as ContentDocument, so deserialization builds a ContentDocument
        ''' object for this element. ParentId, Order 20, carries the id on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property Parent() As ContentDocument
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property ParentId() As String
            Get
                Return Me.parentIdField
            End Get
            Set
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property RelatedRecordId() As String
            Get
                Return Me.relatedRecordIdField
            End Get
            Set
                Me.relatedRecordIdField = value
                Me.RaisePropertyChanged("RelatedRecordId")
            End Set
        End Property
        
        ''' <summary>
        ''' The system timestamp, with the same value-and-flag pairing as the other optional dates.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                Me.RaisePropertyChanged("Title")
            End Set
        End Property
        
        ''' <summary>
        ''' The name is bracketed because Type is a reserved word in Visual Basic. The serialized
        ''' element name comes from the member name without brackets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property [Type]() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                ' The notification passes "Type" without brackets, matching the property name that
                ' binding code sees.
                Me.RaisePropertyChanged("Type")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A sharing entry that grants a user or group a level of access to one contact, in the same
    ''' XML namespace. It stores the contact, the access level, the reason for the row and who last
    ''' modified it. It follows the same value-and-flag pattern for its optional Boolean and date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class ContactShare
        Inherits sObject
        
        Private contactField As Contact
        
        Private contactAccessLevelField As String
        
        Private contactIdField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Typed User here, whereas the history classes type their creator as Name. Deserialization
        ''' therefore builds a User object for this element.
        ''' </summary>
        Private lastModifiedByField As User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private rowCauseField As String
        
        Private userOrGroupIdField As String
        
        ''' <summary>
        ''' The shared contact object, stored independently of ContactId, which has Order 2.
        ''' Changing one does not update the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Contact() As Contact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
                Me.RaisePropertyChanged("Contact")
            End Set
        End Property
        
        ''' <summary>
        ''' The access level is a free string. No value is checked here, so an unknown level is
        ''' passed through to the service unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property ContactAccessLevel() As String
            Get
                Return Me.contactAccessLevelField
            End Get
            Set
                Me.contactAccessLevelField = value
                Me.RaisePropertyChanged("ContactAccessLevel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property ContactId() As String
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
                Me.RaisePropertyChanged("ContactId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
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
        ''' Controls whether IsDeleted is written. Note that IsDeleted = False is still a value, and
        ''' it is sent only when this flag is True.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property LastModifiedBy() As User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property LastModifiedById() As String
            Get
                Return Me.lastModifiedByIdField
            End Get
            Set
                Me.lastModifiedByIdField = value
                Me.RaisePropertyChanged("LastModifiedById")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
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
        ''' The reason the sharing row exists, kept as a plain string with Order 7 and no
        ''' validation.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property RowCause() As String
            Get
                Return Me.rowCauseField
            End Get
            Set
                Me.rowCauseField = value
                Me.RaisePropertyChanged("RowCause")
            End Set
        End Property
        
        ''' <summary>
        ''' One id field covers both a user and a group. Nothing here tells which kind the id refers
        ''' to.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property UserOrGroupId() As String
            Get
                Return Me.userOrGroupIdField
            End Get
            Set
                Me.userOrGroupIdField = value
                Me.RaisePropertyChanged("UserOrGroupId")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One change-history row for a contact, in the same namespace. It has the same layout and
    ''' Order numbering as the content document history, with Contact and ContactId in the first two
    ''' slots. Changes to one class's layout do not carry over to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class ContactHistory
        Inherits sObject
        
        Private contactField As Contact
        
        Private contactIdField As String
        
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private fieldField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the post-change value as Object. Its runtime type decides the xsi:type written
        ''' out, and Nothing is sent as a nil element.
        ''' </summary>
        Private newValueField As Object
        
        Private oldValueField As Object
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Contact() As Contact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
                Me.RaisePropertyChanged("Contact")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property ContactId() As String
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
                Me.RaisePropertyChanged("ContactId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property CreatedBy() As Name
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
        
        ''' <summary>
        ''' Written only when CreatedDateSpecified is True. A deserialized row without this element
        ''' leaves both the date and its flag at their defaults, Nothing and False.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property Field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
                Me.RaisePropertyChanged("Field")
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
        
        ''' <summary>
        ''' Paired with OldValue at Order 8. The two values may hold different runtime types,
        ''' because each Object property is serialized separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        ''' The last element in this class's sequence. Adding a member after it needs Order 9 or
        ''' higher to keep the existing element order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property OldValue() As Object
            Get
                Return Me.oldValueField
            End Get
            Set
                Me.oldValueField = value
                Me.RaisePropertyChanged("OldValue")
            End Set
        End Property
    End Class
    
End Namespace
