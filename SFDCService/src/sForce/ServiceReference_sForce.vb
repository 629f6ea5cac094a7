' Three record classes carry data between the program and a SOAP service. Each keeps its values in
' private fields and exposes them through properties, which XmlSerializer writes as elements in a
' fixed sequence and fills back in from responses. Every setter first stores the value and then
' calls RaisePropertyChanged with the property's own name. Value-typed members travel only while
' their companion *Specified flag is True, so a caller building a request must set both the value
' and the flag. After a response is read, the flag tells whether that element arrived. Strings,
' byte arrays and related-record objects have no flag, so their elements are written on every
' serialization, as xsi:nil when the member is Nothing.
Option Strict On
Option Explicit On


Namespace sForce
    
    ''' <summary>
    ''' Feed post on a calendar event. Its elements sit in the namespace given by XmlType, so the
    ''' service's XML is matched only while that URI stays unchanged. Each setter goes through
    ''' RaisePropertyChanged, which is inherited from sObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class EventFeed
        Inherits SFDCService.sForce.sObject
        
        ''' <summary>
        ''' Unlike the Nullable members, strings, arrays and object members such as this one have no
        ''' Specified partner, so the serializer emits their element every time. A freshly
        ''' constructed EventFeed therefore sends Body as a nil element even if the caller never
        ''' touched it.
        ''' </summary>
        Private bodyField As String
        
        ''' <summary>
        ''' Each Nullable value field is paired with a Boolean *Specified field. XmlSerializer
        ''' writes the element only when the flag is True, so both must be kept together.
        ''' </summary>
        Private commentCountField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' This flag starts False. Until it is set to True, CommentCount is left out of the request
        ''' even if it holds a number.
        ''' </summary>
        Private commentCountFieldSpecified As Boolean
        
        ''' <summary>
        ''' The setter stores the caller's array itself, and the getter hands back that same array,
        ''' not a copy. Changing bytes inside it after assignment changes what is serialized later,
        ''' and no notification is raised, because only assigning the property calls
        ''' RaisePropertyChanged.
        ''' </summary>
        Private contentDataField() As Byte
        
        Private contentDescriptionField As String
        
        ''' <summary>
        ''' ContentFileName, ContentDescription and ContentType describe ContentData but are stored
        ''' separately. None of them is derived from the bytes or checked against them.
        ''' </summary>
        Private contentFileNameField As String
        
        ''' <summary>
        ''' As an Int32 this holds at most 2,147,483,647. A response carrying a larger number in the
        ''' ContentSize element cannot be read into this field, and deserialization fails.
        ''' </summary>
        Private contentSizeField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The flag and HasValue answer different questions. The flag says whether the element is
        ''' sent or was received, and HasValue says whether a number is held. Reading Value while
        ''' HasValue is False throws InvalidOperationException.
        ''' </summary>
        Private contentSizeFieldSpecified As Boolean
        
        Private contentTypeField As String
        
        ''' <summary>
        ''' CreatedBy is typed Name in this class and in EntitySubscription, but User in
        ''' EmailTemplate. Code that copies creators between these classes cannot move the object
        ''' across unchanged.
        ''' </summary>
        Private createdByField As SFDCService.sForce.Name
        
        ''' <summary>
        ''' The string Id and the object beside it live in separate fields. A response may fill
        ''' either, both or neither, and code reading one should not assume the other is present.
        ''' </summary>
        Private createdByIdField As String
        
        ''' <summary>
        ''' Assigning any Date, even the type's default value, makes HasValue True. While the flag
        ''' is set, only Nothing is written as nil; every other value is written as a dateTime.
        ''' </summary>
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three QueryResult fields are filled only by deserialization or by callers. Nothing
        ''' in this class builds, counts or pages them.
        ''' </summary>
        Private feedCommentsField As SFDCService.sForce.QueryResult
        
        Private feedLikesField As SFDCService.sForce.QueryResult
        
        Private feedTrackedChangesField As SFDCService.sForce.QueryResult
        
        Private insertedByField As SFDCService.sForce.Name
        
        Private insertedByIdField As String
        
        ''' <summary>
        ''' IsDeleted has three states: Nothing, True and False. Together with its flag these give
        ''' four outcomes on the wire: a False flag omits the element, and a True flag writes nil,
        ''' true or false respectively.
        ''' </summary>
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private likeCountField As System.Nullable(Of Integer)
        
        Private likeCountFieldSpecified As Boolean
        
        Private linkUrlField As String
        
        ''' <summary>
        ''' Parent holds a whole Event object, which is serialized as its own nested elements under
        ''' Parent. A populated parent therefore enlarges the message by everything that Event
        ''' carries.
        ''' </summary>
        Private parentField As SFDCService.sForce.[Event]
        
        Private parentIdField As String
        
        Private relatedRecordIdField As String
        
        ''' <summary>
        ''' SystemModstamp, LastModifiedDate and CreatedDate are three independent Nullable(Of Date)
        ''' fields, each with its own flag. Setting one date never fills or flags another.
        ''' </summary>
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        Private titleField As String
        
        ''' <summary>
        ''' Visual Basic names ignore case, so a field called type would collide with the Type
        ''' property. The Field suffix on every backing field keeps each field and property pair
        ''' distinct.
        ''' </summary>
        Private typeField As String
        
        ''' <summary>
        ''' XmlSerializer requires every element member of a type to have an Order once any member
        ''' has one. A new property without Order makes creating the serializer throw. Order counts
        ''' only within this class, and the numbers set the element sequence the service reads.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property Body() As String
            Get
                ' Getters only read the field. They raise no notification and perform no
                ' conversion, so reading a property never changes what will be serialized.
                Return Me.bodyField
            End Get
            Set
                ' No check is made for an unchanged value. Every assignment raises the
                ' notification, even one that repeats the current value.
                Me.bodyField = value
                ' The string must match the property name exactly. A renamed property with a stale
                ' string sends a notification that bindings cannot match.
                Me.RaisePropertyChanged("Body")
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable True, Nothing is written as an element marked xsi:nil. This happens only
        ''' while CommentCountSpecified is True; otherwise the element is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property CommentCount() As System.Nullable(Of Integer)
            Get
                ' Reading CommentCount.Value while this returns Nothing throws
                ' InvalidOperationException. GetValueOrDefault returns 0 instead, and that cannot
                ' be told apart from a real count of zero.
                Return Me.commentCountField
            End Get
            Set
                ' Assigning Nothing here does not clear CommentCountSpecified. If the flag is
                ' still True, the next request sends a nil element, which the receiver sees
                ' differently from an omitted one.
                Me.commentCountField = value
                Me.RaisePropertyChanged("CommentCount")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. When reading, the serializer sets it
        ''' True if the CommentCount element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CommentCountSpecified() As Boolean
            Get
                Return Me.commentCountFieldSpecified
            End Get
            Set
                ' Setting the flag to False after a response filled CommentCount keeps the number
                ' in memory but drops the element from the next outgoing message.
                Me.commentCountFieldSpecified = value
                Me.RaisePropertyChanged("CommentCountSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The bytes travel as base64 text, which is a third larger. For example, 3 bytes become 4
        ''' characters, and 300 000 bytes become 400 000 characters in the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=2)>  _
        Public Property ContentData() As Byte()
            Get
                Return Me.contentDataField
            End Get
            Set
                ' Nothing is written as nil. A zero-length array is written as an empty element,
                ' which is the base64 form of zero bytes.
                Me.contentDataField = value
                Me.RaisePropertyChanged("ContentData")
            End Set
        End Property
        
        ''' <summary>
        ''' No ElementName is given, so the element takes the property's name. Renaming
        ''' ContentDescription changes the XML name, and the service's element would then no longer
        ''' be matched on reading.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 4 places ContentFileName right after ContentDescription. Across this class the
        ''' Order numbers run from 0 to 24 and follow the alphabetical order of the property names,
        ''' from Body to Type.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property ContentSize() As System.Nullable(Of Integer)
            Get
                Return Me.contentSizeField
            End Get
            Set
                ' Nothing here keeps ContentSize in step with ContentData. Assigning ContentData
                ' leaves this value as it was.
                Me.contentSizeField = value
                ' The notification comes after the assignment, so a handler that reads ContentSize
                ' sees the new value. With the two steps swapped, the handler would read the old
                ' one.
                Me.RaisePropertyChanged("ContentSize")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every *Specified flag, this one is separate from its value. Setting ContentSize to
        ''' a number does not set this to True.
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
        
        ''' <summary>
        ''' ContentType is passed through as text. It is not compared with ContentData or
        ''' ContentFileName before sending.
        ''' </summary>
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
        Public Property CreatedBy() As SFDCService.sForce.Name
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
        ''' Dates are written as xs:dateTime according to their Kind. A Utc value ends in Z, a Local
        ''' one carries its offset, for example +02:00, and an Unspecified one carries no zone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
        Public Property CreatedDate() As System.Nullable(Of Date)
            Get
                ' The stored value is returned as is. Its Kind after a response is read depends on
                ' how XmlSerializer parsed the dateTime text, not on anything done in this class.
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
                Me.RaisePropertyChanged("CreatedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer links this flag to CreatedDate only through the naming pattern of member
        ''' name plus Specified. If either property is renamed without the other, the link breaks,
        ''' and the date element is then written on every serialization.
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
        ''' FeedComments, FeedLikes and FeedTrackedChanges each hold a QueryResult of related rows,
        ''' not a single record. Each is Nothing unless the response filled it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property FeedComments() As SFDCService.sForce.QueryResult
            Get
                ' This returns Nothing unless a response or a caller supplied the result. Code
                ' walking the comments must check for Nothing before reading records from it.
                Return Me.feedCommentsField
            End Get
            Set
                Me.feedCommentsField = value
                Me.RaisePropertyChanged("FeedComments")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property FeedLikes() As SFDCService.sForce.QueryResult
            Get
                Return Me.feedLikesField
            End Get
            Set
                Me.feedLikesField = value
                Me.RaisePropertyChanged("FeedLikes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property FeedTrackedChanges() As SFDCService.sForce.QueryResult
            Get
                Return Me.feedTrackedChangesField
            End Get
            Set
                Me.feedTrackedChangesField = value
                Me.RaisePropertyChanged("FeedTrackedChanges")
            End Set
        End Property
        
        ''' <summary>
        ''' InsertedBy and InsertedById, like the other object and Id pairs, are set independently.
        ''' Neither setter updates the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property InsertedBy() As SFDCService.sForce.Name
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
        ''' The Boolean is written as true or false. On reading, xs:boolean parsing also accepts 1
        ''' and 0.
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
        ''' LikeCount and CommentCount are not derived from FeedLikes or FeedComments. Each counter
        ''' is its own field and can disagree with the size of the matching QueryResult.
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
        
        ''' <summary>
        ''' LinkUrl is stored and sent as plain text. Nothing here parses it as a Uri, so the value
        ''' reaches the service exactly as assigned.
        ''' </summary>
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
        ''' SFDCService.sForce.[Event] needs the brackets because Event is a Visual Basic keyword.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property Parent() As SFDCService.sForce.[Event]
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        ''' <summary>
        ''' ParentId and Parent are not synchronised. Changing one leaves the other holding its
        ''' earlier value.
        ''' </summary>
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
        
        ''' <summary>
        ''' RelatedRecordId has no object-typed companion in this class, unlike CreatedById,
        ''' InsertedById and ParentId, which each sit beside a related object.
        ''' </summary>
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
        
        ''' <summary>
        ''' Title is independent of Body. A zero-length string is written as an empty element, while
        ''' Nothing is written as a nil element.
        ''' </summary>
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
        ''' The property is named Type, so inside this class an unqualified Type refers to this
        ''' property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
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
    
    ''' <summary>
    ''' Follow subscription linking a subscriber to a parent record. It has no value members besides
    ''' the dates and IsDeleted, so only CreatedDate and IsDeleted carry *Specified flags.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class EntitySubscription
        Inherits SFDCService.sForce.sObject
        
        ''' <summary>
        ''' Order restarts at 0 in this class. CreatedBy is the first element of an
        ''' EntitySubscription, while the same-named member in EventFeed sits at Order 7.
        ''' </summary>
        Private createdByField As SFDCService.sForce.Name
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private isDeletedField As System.Nullable(Of Boolean)
        
        Private isDeletedFieldSpecified As Boolean
        
        Private parentField As SFDCService.sForce.Name
        
        Private parentIdField As String
        
        ''' <summary>
        ''' Subscriber is the only User-typed member of this class. The other related objects,
        ''' CreatedBy and Parent, are typed Name.
        ''' </summary>
        Private subscriberField As SFDCService.sForce.User
        
        Private subscriberIdField As String
        
        ''' <summary>
        ''' The elements run CreatedBy, CreatedById, CreatedDate, IsDeleted, Parent, ParentId,
        ''' Subscriber, SubscriberId with Order 0 to 7, again in alphabetical order of the property
        ''' names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property CreatedBy() As SFDCService.sForce.Name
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
        ''' Parent is typed as Name here, while EventFeed.Parent is typed as Event. Code moving
        ''' Parent values between the two classes cannot assign one to the other directly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property Parent() As SFDCService.sForce.Name
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
                Me.RaisePropertyChanged("Parent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property ParentId() As String
            Get
                Return Me.parentIdField
            End Get
            Set
                Me.parentIdField = value
                Me.RaisePropertyChanged("ParentId")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscriber holds a User object and SubscriberId holds a string. Setting either leaves
        ''' the other unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property Subscriber() As SFDCService.sForce.User
            Get
                Return Me.subscriberField
            End Get
            Set
                Me.subscriberField = value
                Me.RaisePropertyChanged("Subscriber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
        Public Property SubscriberId() As String
            Get
                Return Me.subscriberIdField
            End Get
            Set
                Me.subscriberIdField = value
                Me.RaisePropertyChanged("SubscriberId")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' E-mail template record. All of its string and object members are nullable elements, and its
    ''' seven value members each carry a *Specified flag.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
    Public Class EmailTemplate
        Inherits SFDCService.sForce.sObject
        
        ''' <summary>
        ''' ApiVersion is a Double, so it is written in XML's shortest round-trip form. For example,
        ''' 29.0 is sent as 29.
        ''' </summary>
        Private apiVersionField As System.Nullable(Of Double)
        
        Private apiVersionFieldSpecified As Boolean
        
        Private attachmentsField As SFDCService.sForce.QueryResult
        
        Private bodyField As String
        
        Private brandTemplateIdField As String
        
        Private combinedAttachmentsField As SFDCService.sForce.QueryResult
        
        ''' <summary>
        ''' EmailTemplate types its three related people, CreatedBy, LastModifiedBy and Owner, as
        ''' User. Each has a separate Id string that is not kept in step with it.
        ''' </summary>
        Private createdByField As SFDCService.sForce.User
        
        Private createdByIdField As String
        
        Private createdDateField As System.Nullable(Of Date)
        
        Private createdDateFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private developerNameField As String
        
        Private encodingField As String
        
        Private folderField As SFDCService.sForce.Folder
        
        Private folderIdField As String
        
        ''' <summary>
        ''' HtmlValue can carry a whole HTML document as one string. When writing, XmlSerializer
        ''' escapes characters such as &lt; and &amp;, so callers assign the raw markup and do not
        ''' escape it themselves.
        ''' </summary>
        Private htmlValueField As String
        
        Private isActiveField As System.Nullable(Of Boolean)
        
        Private isActiveFieldSpecified As Boolean
        
        Private lastModifiedByField As SFDCService.sForce.User
        
        Private lastModifiedByIdField As String
        
        Private lastModifiedDateField As System.Nullable(Of Date)
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private lastUsedDateField As System.Nullable(Of Date)
        
        Private lastUsedDateFieldSpecified As Boolean
        
        Private markupField As String
        
        ''' <summary>
        ''' This backing field is a String, unlike the Name class used for related records in the
        ''' other two classes.
        ''' </summary>
        Private nameField As String
        
        Private namespacePrefixField As String
        
        Private ownerField As SFDCService.sForce.User
        
        Private ownerIdField As String
        
        Private subjectField As String
        
        Private systemModstampField As System.Nullable(Of Date)
        
        Private systemModstampFieldSpecified As Boolean
        
        ''' <summary>
        ''' TemplateStyle and TemplateType are free strings. No enum or check in this class limits
        ''' which values they may hold.
        ''' </summary>
        Private templateStyleField As String
        
        Private templateTypeField As String
        
        ''' <summary>
        ''' TimesUsed is an Int32 counter, so it holds at most 2,147,483,647. A larger number in a
        ''' response makes deserialization fail.
        ''' </summary>
        Private timesUsedField As System.Nullable(Of Integer)
        
        Private timesUsedFieldSpecified As Boolean
        
        ''' <summary>
        ''' The element is sent only when ApiVersionSpecified is True. It is written as xsi:nil when
        ''' the flag is True and the value is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property ApiVersion() As System.Nullable(Of Double)
            Get
                ' The getter returns Nothing until the property is set or read from a response.
                ' NaN and the infinities are written as NaN, INF and -INF, which are the xs:double
                ' spellings.
                Return Me.apiVersionField
            End Get
            Set
                Me.apiVersionField = value
                Me.RaisePropertyChanged("ApiVersion")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 1 places Attachments between ApiVersion and Body. A QueryResult is written as
        ''' nested elements of that type, and Nothing as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property Attachments() As SFDCService.sForce.QueryResult
            Get
                Return Me.attachmentsField
            End Get
            Set
                Me.attachmentsField = value
                Me.RaisePropertyChanged("Attachments")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
        Public Property Body() As String
            Get
                Return Me.bodyField
            End Get
            Set
                Me.bodyField = value
                Me.RaisePropertyChanged("Body")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
        Public Property BrandTemplateId() As String
            Get
                ' BrandTemplateId is a bare Id string with no related object beside it in this
                ' class.
                Return Me.brandTemplateIdField
            End Get
            Set
                Me.brandTemplateIdField = value
                Me.RaisePropertyChanged("BrandTemplateId")
            End Set
        End Property
        
        ''' <summary>
        ''' CombinedAttachments and Attachments are separate QueryResults. Filling one does not fill
        ''' the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
        Public Property CombinedAttachments() As SFDCService.sForce.QueryResult
            Get
                Return Me.combinedAttachmentsField
            End Get
            Set
                Me.combinedAttachmentsField = value
                Me.RaisePropertyChanged("CombinedAttachments")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
        Public Property CreatedBy() As SFDCService.sForce.User
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
                Me.RaisePropertyChanged("CreatedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
        Public Property CreatedById() As String
            Get
                Return Me.createdByIdField
            End Get
            Set
                Me.createdByIdField = value
                Me.RaisePropertyChanged("CreatedById")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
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
        ''' DeveloperName and Name are separate strings. Setting one does not fill or check the
        ''' other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
        ''' Encoding here is a plain string sent as given. It is not a System.Text.Encoding and is
        ''' not checked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
        Public Property Encoding() As String
            Get
                Return Me.encodingField
            End Get
            Set
                Me.encodingField = value
                Me.RaisePropertyChanged("Encoding")
            End Set
        End Property
        
        ''' <summary>
        ''' The type is written in full because a bare Folder inside this class would resolve to
        ''' this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
        Public Property Folder() As SFDCService.sForce.Folder
            Get
                Return Me.folderField
            End Get
            Set
                Me.folderField = value
                Me.RaisePropertyChanged("Folder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
        Public Property FolderId() As String
            Get
                Return Me.folderIdField
            End Get
            Set
                Me.folderIdField = value
                Me.RaisePropertyChanged("FolderId")
            End Set
        End Property
        
        ''' <summary>
        ''' HtmlValue, Body and Markup are independent strings. Setting one does not derive or clear
        ''' the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
        Public Property HtmlValue() As String
            Get
                Return Me.htmlValueField
            End Get
            Set
                Me.htmlValueField = value
                Me.RaisePropertyChanged("HtmlValue")
            End Set
        End Property
        
        ''' <summary>
        ''' IsActive follows the flag rule. A template sent as active needs IsActive set to True and
        ''' IsActiveSpecified set to True; with only the first, the element is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
        Public Property LastModifiedBy() As SFDCService.sForce.User
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
                Me.RaisePropertyChanged("LastModifiedBy")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
        Public Property LastModifiedById() As String
            Get
                Return Me.lastModifiedByIdField
            End Get
            Set
                Me.lastModifiedByIdField = value
                Me.RaisePropertyChanged("LastModifiedById")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
        ''' LastUsedDate and TimesUsed are separate values. Updating one leaves the other as it was,
        ''' and each needs its own flag to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
        Public Property LastUsedDate() As System.Nullable(Of Date)
            Get
                Return Me.lastUsedDateField
            End Get
            Set
                Me.lastUsedDateField = value
                Me.RaisePropertyChanged("LastUsedDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LastUsedDateSpecified() As Boolean
            Get
                Return Me.lastUsedDateFieldSpecified
            End Get
            Set
                Me.lastUsedDateFieldSpecified = value
                Me.RaisePropertyChanged("LastUsedDateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
        Public Property Markup() As String
            Get
                Return Me.markupField
            End Get
            Set
                Me.markupField = value
                Me.RaisePropertyChanged("Markup")
            End Set
        End Property
        
        ''' <summary>
        ''' Within EmailTemplate this property hides the Name type. Any reference to that type in
        ''' this class has to be written as SFDCService.sForce.Name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
        Public Property NamespacePrefix() As String
            Get
                Return Me.namespacePrefixField
            End Get
            Set
                Me.namespacePrefixField = value
                Me.RaisePropertyChanged("NamespacePrefix")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
        Public Property Owner() As SFDCService.sForce.User
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
                Me.RaisePropertyChanged("Owner")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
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
        ''' Subject is the twenty-fifth element, at Order 24. The class has 29 elements, Order 0 to
        ''' 28, again in alphabetical order of the property names, from ApiVersion to TimesUsed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
                Me.RaisePropertyChanged("Subject")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
        Public Property TemplateStyle() As String
            Get
                Return Me.templateStyleField
            End Get
            Set
                Me.templateStyleField = value
                Me.RaisePropertyChanged("TemplateStyle")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
        Public Property TemplateType() As String
            Get
                Return Me.templateTypeField
            End Get
            Set
                Me.templateTypeField = value
                Me.RaisePropertyChanged("TemplateType")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other counters, a value assigned here is sent only after TimesUsedSpecified
        ''' is also set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
        Public Property TimesUsed() As System.Nullable(Of Integer)
            Get
                Return Me.timesUsedField
            End Get
            Set
                Me.timesUsedField = value
                Me.RaisePropertyChanged("TimesUsed")
            End Set
        End Property
        
        ''' <summary>
        ''' A notification is raised for the flag as well. Setting TimesUsed and then
        ''' TimesUsedSpecified raises two separate notifications.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TimesUsedSpecified() As Boolean
            Get
                Return Me.timesUsedFieldSpecified
            End Get
            Set
                ' Setting this flag True while TimesUsed is still Nothing sends a nil element
                ' rather than omitting it. Both the value and the flag decide what the service
                ' receives.
                Me.timesUsedFieldSpecified = value
                Me.RaisePropertyChanged("TimesUsedSpecified")
            End Set
        End Property
    End Class
    
End Namespace
