' Defines XML-serializable data classes for four record types in the
' urn:sobject.enterprise.soap.sforce.com namespace. Each derives from sObject, so it can be
' carried wherever that base type is serialized. Every class keeps each element in a private
' backing field and exposes it through a property whose setter stores the value and then calls
' RaisePropertyChanged with the property name as a literal string. XmlElementAttribute Order
' values fix the element sequence. Each value-type element is paired with an XmlIgnore'd
' ...Specified flag that XmlSerializer reads, so callers must set both the value and its flag
' before such an element is written.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class UserPreference
    Inherits sObject
    
    ''' <summary>
    ''' Backing field for Preference. Like every reference-typed element in these classes, its
    ''' property is declared IsNullable:=true, so Nothing is written as an element carrying
    ''' xsi:nil="true" rather than being left out of the XML.
    ''' </summary>
    Private preferenceField As String
    
    ''' <summary>
    ''' Nullable(Of Date) lets a received xsi:nil element deserialize to Nothing instead of failing.
    ''' The companion flag below records separately whether the element appeared at all.
    ''' </summary>
    Private systemModstampField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' XmlSerializer reads this through SystemModstampSpecified. When it is False, SystemModstamp
    ''' is left out of the output even if it holds a date. On deserialization the serializer sets it
    ''' to True when the element is present.
    ''' </summary>
    Private systemModstampFieldSpecified As Boolean
    
    Private userIdField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Order:=0 puts Preference first among this class's own elements. Once one member uses Order,
    ''' XmlSerializer requires every serialized member of the class to carry one, so any property
    ''' added here needs its own distinct Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=0)>  _
    Public Property Preference() As String
        Get
            Return Me.preferenceField
        End Get
        Set
            Me.preferenceField = value
            ' The notification fires on every assignment, even when the new value equals the old
            ' one, because no comparison is made before the call.
            Me.RaisePropertyChanged("Preference")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=1)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set
            ' Assigning a date here does not touch SystemModstampSpecified. Unless that flag is
            ' also set to True, the date is never serialized.
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer links it to SystemModstamp
    ''' only through the name pattern "&lt;property&gt;Specified", so renaming either property
    ''' silently breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set
            ' Worked case: with the flag True and SystemModstamp set to Nothing, the output
            ' contains a SystemModstamp element with xsi:nil="true". With the flag False, the
            ' element is absent whatever the date field holds.
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=2)>  _
    Public Property UserId() As String
        Get
            Return Me.userIdField
        End Get
        Set
            ' UserId is a plain string, so no Specified flag governs it. It is written on every
            ' serialization, either with text or as nil.
            Me.userIdField = value
            Me.RaisePropertyChanged("UserId")
        End Set
    End Property
    
    ''' <summary>
    ''' A property named Value is legal in VB. It becomes the last element of UserPreference, at
    ''' Order 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=3)>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            ' Here value is the setter's implicit parameter, which shadows the Value property of
            ' the same name. This line stores the incoming string; it does not read the property
            ' back.
            Me.valueField = value
            Me.RaisePropertyChanged("Value")
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class UserLogin
    Inherits sObject
    
    ''' <summary>
    ''' IsFrozen and IsPasswordLocked each pair a Nullable(Of Boolean) with a Specified flag. This
    ''' gives three outgoing states: element omitted (flag False), nil (flag True, value Nothing),
    ''' or an explicit true/false.
    ''' </summary>
    Private isFrozenField As System.Nullable(Of Boolean)
    
    Private isFrozenFieldSpecified As Boolean
    
    Private isPasswordLockedField As System.Nullable(Of Boolean)
    
    Private isPasswordLockedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds the related User object, while lastModifiedByIdField holds an identifier string. The
    ''' two are stored independently, so setting one leaves the other unchanged, and both are
    ''' serialized when both are set.
    ''' </summary>
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private userIdField As String
    
    ''' <summary>
    ''' Order numbering restarts at 0 in each class. XmlSerializer writes members inherited from
    ''' sObject ahead of these derived-class elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=0)>  _
    Public Property IsFrozen() As System.Nullable(Of Boolean)
        Get
            Return Me.isFrozenField
        End Get
        Set
            Me.isFrozenField = value
            ' Raising the notification after the store means a listener that reads IsFrozen during
            ' the callback already sees the new value.
            Me.RaisePropertyChanged("IsFrozen")
        End Set
    End Property
    
    ''' <summary>
    ''' A newly constructed UserLogin has every ...Specified flag False, the Boolean default. So no
    ''' value-typed element is sent until its flag is set to True alongside the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsFrozenSpecified() As Boolean
        Get
            Return Me.isFrozenFieldSpecified
        End Get
        Set
            Me.isFrozenFieldSpecified = value
            Me.RaisePropertyChanged("IsFrozenSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=1)>  _
    Public Property IsPasswordLocked() As System.Nullable(Of Boolean)
        Get
            Return Me.isPasswordLockedField
        End Get
        Set
            ' Setting IsPasswordLocked to False with IsPasswordLockedSpecified True sends an
            ' explicit false. Leaving the flag False sends nothing, which a reader cannot tell
            ' apart from an absent value.
            Me.isPasswordLockedField = value
            Me.RaisePropertyChanged("IsPasswordLocked")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsPasswordLockedSpecified() As Boolean
        Get
            Return Me.isPasswordLockedFieldSpecified
        End Get
        Set
            Me.isPasswordLockedFieldSpecified = value
            Me.RaisePropertyChanged("IsPasswordLockedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' LastModifiedBy is a reference type, so it has no Specified flag. Because of
    ''' IsNullable:=true, a Nothing value still produces a nil element instead of omitting it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=2)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=3)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=4)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
            ' Setting LastModifiedDate does not set LastModifiedDateSpecified; both must be
            ' assigned for the date to appear in the XML.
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
    ''' UserId carries Order 5, the highest in UserLogin, so a property appended after it would take
    ''' 6.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=5)>  _
    Public Property UserId() As String
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
            Me.RaisePropertyChanged("UserId")
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class UserFeed
    Inherits sObject
    
    ''' <summary>
    ''' Body and the other string fields of UserFeed have no Specified flags. Each is always
    ''' emitted, with nil standing in for Nothing.
    ''' </summary>
    Private bodyField As String
    
    ''' <summary>
    ''' CommentCount, ContentSize and LikeCount are Nullable(Of Integer) so that a nil element maps
    ''' to Nothing rather than 0. Each has a flag that decides whether the element is sent.
    ''' </summary>
    Private commentCountField As System.Nullable(Of Integer)
    
    Private commentCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' The byte array is held by reference. The getter returns this same instance, so changing its
    ''' elements in place alters the stored content without any RaisePropertyChanged call.
    ''' </summary>
    Private contentDataField() As Byte
    
    Private contentDescriptionField As String
    
    Private contentFileNameField As String
    
    ''' <summary>
    ''' Nothing in this class ties contentSizeField to the length of contentDataField. Each is
    ''' assigned separately, and they can disagree.
    ''' </summary>
    Private contentSizeField As System.Nullable(Of Integer)
    
    Private contentSizeFieldSpecified As Boolean
    
    Private contentTypeField As String
    
    ''' <summary>
    ''' Typed as Name rather than User, unlike CreatedBy in UndecidedEventRelation. The XML element
    ''' name is CreatedBy in both classes.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' The three QueryResult fields hold nested child result sets. Being reference types, they
    ''' carry no Specified flag and serialize as nil when Nothing.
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
    ''' Parent holds a User object and ParentId a separate string. Assigning one does not update the
    ''' other.
    ''' </summary>
    Private parentField As User
    
    Private parentIdField As String
    
    Private relatedRecordIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private titleField As String
    
    Private typeField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=0)>  _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
            Me.RaisePropertyChanged("Body")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=1)>  _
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
    ''' DataType base64Binary makes XmlSerializer write the bytes as base64 text and decode them on
    ''' read. For example, a 3-byte array becomes 4 characters and a 4-byte array becomes 8 with
    ''' padding. A Nothing array produces a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true,Order:=2)>  _
    Public Property ContentData() As Byte()
        Get
            Return Me.contentDataField
        End Get
        Set
            Me.contentDataField = value
            ' A replacement array raises the notification, but edits to the existing array's
            ' elements do not.
            Me.RaisePropertyChanged("ContentData")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=3)>  _
    Public Property ContentDescription() As String
        Get
            Return Me.contentDescriptionField
        End Get
        Set
            Me.contentDescriptionField = value
            Me.RaisePropertyChanged("ContentDescription")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=4)>  _
    Public Property ContentFileName() As String
        Get
            Return Me.contentFileNameField
        End Get
        Set
            Me.contentFileNameField = value
            Me.RaisePropertyChanged("ContentFileName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=5)>  _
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
    ''' ContentSize is written only when this flag is True. Setting ContentSize to 0 with the flag
    ''' False sends no element at all.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=6)>  _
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
    ''' Order 7 follows ContentType at 6; the Order values in UserFeed run unbroken from 0 to 24,
    ''' one per serialized property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=7)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=8)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=9)>  _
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
    ''' FeedComments, FeedLikes and FeedTrackedChanges are written as nested elements in the order
    ''' 10, 11, 12, after CreatedDate and before InsertedBy.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=10)>  _
    Public Property FeedComments() As QueryResult
        Get
            Return Me.feedCommentsField
        End Get
        Set
            Me.feedCommentsField = value
            Me.RaisePropertyChanged("FeedComments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=11)>  _
    Public Property FeedLikes() As QueryResult
        Get
            Return Me.feedLikesField
        End Get
        Set
            Me.feedLikesField = value
            Me.RaisePropertyChanged("FeedLikes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=12)>  _
    Public Property FeedTrackedChanges() As QueryResult
        Get
            Return Me.feedTrackedChangesField
        End Get
        Set
            Me.feedTrackedChangesField = value
            Me.RaisePropertyChanged("FeedTrackedChanges")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=13)>  _
    Public Property InsertedBy() As Name
        Get
            Return Me.insertedByField
        End Get
        Set
            Me.insertedByField = value
            Me.RaisePropertyChanged("InsertedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=14)>  _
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
    ''' IsDeleted follows the same three-state pattern as the UserLogin flags: omitted, nil, or an
    ''' explicit Boolean, chosen by IsDeletedSpecified together with the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=15)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=16)>  _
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
    ''' Worked case: LikeCount = 0 with LikeCountSpecified False sends nothing. With the flag True
    ''' it sends a LikeCount element containing 0, and with the flag True and LikeCount Nothing it
    ''' sends a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=17)>  _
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
    ''' LinkUrl is stored as given; no format check is made on the string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=18)>  _
    Public Property LinkUrl() As String
        Get
            Return Me.linkUrlField
        End Get
        Set
            Me.linkUrlField = value
            Me.RaisePropertyChanged("LinkUrl")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=19)>  _
    Public Property Parent() As User
        Get
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=20)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set
            Me.parentIdField = value
            Me.RaisePropertyChanged("ParentId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=21)>  _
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
    ''' SystemModstamp sits at Order 22 here but at Order 1 in UserPreference, because each class
    ''' numbers its own elements independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=22)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=23)>  _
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
    ''' Type is allowed as a property name in VB. At Order 24 it is the last element written for
    ''' UserFeed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=24)>  _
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class UndecidedEventRelation
    Inherits sObject
    
    ''' <summary>
    ''' CreatedBy here is a User, whereas UserFeed's CreatedBy is a Name. The element name is the
    ''' same in both, so only the declared type decides which class the serializer builds when
    ''' reading.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Event is a VB keyword, so the type name must be bracketed wherever it is used.
    ''' </summary>
    Private eventField As [Event]
    
    Private eventIdField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' relationField is typed Name, and relationIdField keeps its identifier separately. As with
    ''' the other object/Id pairs, nothing keeps the two in step.
    ''' </summary>
    Private relationField As Name
    
    Private relationIdField As String
    
    ''' <summary>
    ''' RespondedDate has its own Specified flag, so a response time is sent only when
    ''' RespondedDateSpecified is True, even if Response is set.
    ''' </summary>
    Private respondedDateField As System.Nullable(Of Date)
    
    Private respondedDateFieldSpecified As Boolean
    
    Private responseField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private typeField As String
    
    ''' <summary>
    ''' Order 0 puts CreatedBy first among this class's elements, after any inherited from sObject.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=0)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=1)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=2)>  _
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
    ''' The brackets make the keyword usable as a property name and are not part of it. That is why
    ''' the XML element is named Event and the setter passes "Event" without brackets to
    ''' RaisePropertyChanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=3)>  _
    Public Property [Event]() As [Event]
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
            ' The literal "Event" must match the property name for listeners that compare names.
            ' Renaming the property without changing this string would leave them receiving a
            ' stale name.
            Me.RaisePropertyChanged("Event")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=4)>  _
    Public Property EventId() As String
        Get
            Return Me.eventIdField
        End Get
        Set
            Me.eventIdField = value
            Me.RaisePropertyChanged("EventId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=5)>  _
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
    ''' IsDeletedSpecified must be set with IsDeleted for the flag to be sent. A deserialized record
    ''' sets it only when the element was present.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=6)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=7)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=8)>  _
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
    ''' Relation at Order 9 precedes RelationId at 10, matching the object-then-Id order used for
    ''' CreatedBy, Event and LastModifiedBy in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=9)>  _
    Public Property Relation() As Name
        Get
            Return Me.relationField
        End Get
        Set
            Me.relationField = value
            Me.RaisePropertyChanged("Relation")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=10)>  _
    Public Property RelationId() As String
        Get
            Return Me.relationIdField
        End Get
        Set
            Me.relationIdField = value
            Me.RaisePropertyChanged("RelationId")
        End Set
    End Property
    
    ''' <summary>
    ''' RespondedDate is a Nullable(Of Date). A nil element read back becomes Nothing, with
    ''' RespondedDateSpecified True to show the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=11)>  _
    Public Property RespondedDate() As System.Nullable(Of Date)
        Get
            Return Me.respondedDateField
        End Get
        Set
            Me.respondedDateField = value
            Me.RaisePropertyChanged("RespondedDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RespondedDateSpecified() As Boolean
        Get
            Return Me.respondedDateFieldSpecified
        End Get
        Set
            Me.respondedDateFieldSpecified = value
            Me.RaisePropertyChanged("RespondedDateSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Response is a string, so unlike RespondedDate it is written on every serialization, as nil
    ''' when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=12)>  _
    Public Property Response() As String
        Get
            Return Me.responseField
        End Get
        Set
            Me.responseField = value
            Me.RaisePropertyChanged("Response")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=13)>  _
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
    ''' This flag gates SystemModstamp exactly as in the other classes. It is independent of
    ''' CreatedDateSpecified and LastModifiedDateSpecified, so each date must be flagged on its own.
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
    ''' Type carries Order 14, the last element of UndecidedEventRelation. A new member must take a
    ''' distinct Order, or the serializer rejects the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true,Order:=14)>  _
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
