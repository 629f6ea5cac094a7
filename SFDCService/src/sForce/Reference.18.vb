' Holds two record shapes that XmlSerializer maps to and from elements in the namespace named by
' each XmlType attribute, and both extend sObject. Every property stores into its private backing
' field and then passes its own name to RaisePropertyChanged, so listeners hear about each
' assignment, even one that writes back the same value. Each value-typed property is a Nullable
' paired with an XmlIgnore'd Specified flag. The serializer writes that element only while the
' flag is True and sets the flag when it reads the element, so callers must set both. Order
' numbers fix the element sequence within each class, and IsNullable makes a Nothing value appear
' as an xsi:nil element rather than disappear.
Option Strict On
Option Explicit On


Namespace sForce
    
    ''' <summary>
    ''' Record whose elements are numbered 0 through 24 in the order they must appear in the XML.
    ''' DebuggerStepThrough makes the debugger step over these accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class SolutionFeed
        Inherits SFDCService.sForce.sObject
        
        ''' <summary>
        ''' Backing fields are never read or written directly outside their own property, so a
        ''' change made through the property always raises a notification.
        ''' </summary>
        Private bodyField As String
        
        Private commentCountField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Starts False, so a freshly created object sends no CommentCount element even after
        ''' CommentCount is given a value, until this flag is also set.
        ''' </summary>
        Private commentCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' The same array is returned by the getter, so changing its elements in place does not go
        ''' through the setter and raises no notification.
        ''' </summary>
        Private contentDataField() As Byte
        
        Private contentDescriptionField As String
        
        Private contentFileNameField As String
        
        Private contentSizeField As System.Nullable(Of Integer)
        
        Private contentSizeFieldSpecified As Boolean
        
        Private contentTypeField As String
        
        ''' <summary>
        ''' CreatedBy and CreatedById are separate fields; setting one never updates the other, so
        ''' callers that need both must set both.
        ''' </summary>
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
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
        ''' Parent and ParentId are independent in the same way as CreatedBy and CreatedById;
        ''' nothing here copies an id out of the nested record.
        ''' </summary>
        Private parentField As Solution
        
        Private parentIdField As String
        
        Private relatedRecordIdField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private titleField As String
        
        Private typeField As String
        
        ''' <summary>
        ''' With IsNullable a Nothing string is written as an xsi:nil element, while an empty string
        ''' is written as an empty element, so the two stay distinguishable on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Body() As String
            Get
                Return Me.bodyField
            End Get
            Set
                ' The value is stored before the notification, so a handler that reads Body inside
                ' the event already sees the new text.
                Me.bodyField = value
                Me.RaisePropertyChanged("Body")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: CommentCount = 3 with CommentCountSpecified False writes nothing; with
        ''' the flag True it writes the element with 3; setting Nothing while the flag is True
        ''' writes an xsi:nil element instead.
        ''' </summary>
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
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer consults it to decide
        ''' whether CommentCount is emitted and sets it to True when it reads a CommentCount
        ''' element.
        ''' </summary>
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
        ''' The base64Binary data type makes the serializer encode the byte array as base64 text on
        ''' output and decode it back into a new array on input.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=2)>  _
        Public Property ContentData() As Byte()
            Get
                Return Me.contentDataField
            End Get
            Set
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
        ''' ContentSize is not derived from ContentData; assigning a 1024-byte array leaves this
        ''' value untouched, so the two must be kept in agreement by the caller.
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
        ''' Must be True for ContentSize to be written, including when ContentSize is Nothing and an
        ''' xsi:nil element is intended.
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
        
        ''' <summary>
        ''' A nested Name record, so a whole child element tree is serialized here, or an xsi:nil
        ''' element when it is Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' Date values travel as xs:dateTime text, and like the other Nullable properties they are
        ''' emitted only while CreatedDateSpecified is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Left False, the CreatedDate element is skipped entirely whatever CreatedDate holds.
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
        ''' Holds a nested QueryResult rather than a list, so the related rows arrive in whatever
        ''' shape QueryResult defines.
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
        
        ''' <summary>
        ''' Same nested QueryResult shape as FeedComments, serialized at position 11.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same nested QueryResult shape as FeedComments, serialized at position 12.
        ''' </summary>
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
        ''' InsertedBy and InsertedById are stored independently, like CreatedBy and CreatedById.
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
        
        ''' <summary>
        ''' Three states are possible: True, False, or Nothing, and Nothing is written as xsi:nil
        ''' only when IsDeletedSpecified is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Without this flag set, IsDeleted is absent from the output, which differs from sending
        ''' an explicit False.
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
        ''' Sent only while LastModifiedDateSpecified is True, like the other Nullable properties.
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
        ''' LikeCount is not computed from FeedLikes; both are plain stored values set
        ''' independently.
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
        
        ''' <summary>
        ''' Must be set alongside LikeCount for the count to appear in the output.
        ''' </summary>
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
        ''' A nested Solution record, written as a full child element or as xsi:nil when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property Parent() As Solution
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
        ''' Sent only while SystemModstampSpecified is True, like the other dates.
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
        ''' XmlIgnore keeps this flag out of the XML while the serializer uses it to include or skip
        ''' SystemModstamp.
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
        ''' Brackets let the reserved word Type serve as the property name; the element name and the
        ''' notification string are still plain Type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property [Type]() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                ' The string passed here has no brackets, matching the name listeners see for this
                ' property.
                Me.RaisePropertyChanged("Type")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Second record shape; its Order numbering starts again at 0 because element order is set per
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class SiteHistory
        Inherits SFDCService.sForce.sObject
        
        ''' <summary>
        ''' Reference-typed fields need no Specified flag; a Nothing value is sent as xsi:nil
        ''' because of IsNullable.
        ''' </summary>
        Private createdByField As Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private fieldField As String
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Declared as Object so the field can hold a value of any type; the serializer writes its
        ''' runtime type with xsi:type.
        ''' </summary>
        Private newValueField As Object
        
        Private oldValueField As Object
        
        Private siteField As Site
        
        Private siteIdField As String
        
        ''' <summary>
        ''' Same paired shape as in SolutionFeed: CreatedBy holds the nested record and CreatedById
        ''' holds the id, each set on its own.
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
        ''' Emitted only while CreatedDateSpecified is True, just as in SolutionFeed.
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
        
        ''' <summary>
        ''' Plain string with no checks, so any text, empty or Nothing, is accepted and stored.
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
        ''' Follows the same three-state rule and Specified pairing as SolutionFeed.IsDeleted.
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
        ''' Values of types the serializer was not told about cause serialization to fail, so assign
        ''' only simple types such as strings, numbers, dates or Booleans here.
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
        ''' Stored independently of NewValue; nothing compares the two or checks that they share a
        ''' type.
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
        ''' The property shares its name with its type; in the As clause, Site resolves to the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property Site() As Site
            Get
                Return Me.siteField
            End Get
            Set
                Me.siteField = value
                Me.RaisePropertyChanged("Site")
            End Set
        End Property
        
        ''' <summary>
        ''' SiteId is not read from the Site record; the two are set separately, and the last
        ''' element sits at position 8.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
        Public Property SiteId() As String
            Get
                Return Me.siteIdField
            End Get
            Set
                Me.siteIdField = value
                Me.RaisePropertyChanged("SiteId")
            End Set
        End Property
        
    End Class
    
End Namespace
