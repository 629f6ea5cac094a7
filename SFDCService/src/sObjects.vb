' Defines XML-serializable record classes that derive from sObject and carry a SOAP service's
' records as private backing fields behind plain get/set properties, with no validation or
' cross-field logic anywhere. XmlSerializer maps each non-ignored property to an element of the
' same name. Each Nullable value member is paired with an XmlIgnore Boolean ending in Specified.
' The serializer writes that member only while the flag is True, and sets the flag when it reads
' the element. Reference-typed members have no such flag, so a Nothing value is written as an
' element marked xsi:nil. Related records often appear twice, as a nested object and as an Id
' string, and the two are stored separately and never kept in step.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' The XmlType attribute sets the XML namespace of this type, so changing it changes how instances
''' are written and which incoming elements map back to it. Serializable lets runtime serializers
''' copy the whole object graph, so the types reached through its fields, such as Name, QueryResult
''' and CollaborationGroup, must be serializable as well. DebuggerStepThrough makes the debugger
''' step over these accessors, so put breakpoints in calling code instead.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class CollaborationGroupFeed
    Inherits sObject

    ''' <summary>
    ''' Holds the text exactly as set or read; nothing here trims it, limits its length or checks it
    ''' against Title or LinkUrl.
    ''' </summary>
    Private bodyField As String

    ''' <summary>
    ''' Nullable so that a missing count can be told apart from zero: Nothing means no value, while
    ''' 0 is a real count, which is still sent only if commentCountFieldSpecified is set.
    ''' </summary>
    Private commentCountField As System.Nullable(Of Integer)

    ''' <summary>
    ''' Read by XmlSerializer to decide whether CommentCount is written; it starts False in every
    ''' new instance, so the count is left out until a caller sets it.
    ''' </summary>
    Private commentCountFieldSpecified As Boolean

    ''' <summary>
    ''' The setter stores the caller's array reference itself, so changing that array after
    ''' assigning it also changes what will be serialized.
    ''' </summary>
    Private contentDataField() As Byte

    Private contentDescriptionField As String

    Private contentFileNameField As String

    ''' <summary>
    ''' Kept apart from contentDataField: assigning a 10-byte array to ContentData leaves
    ''' ContentSize at whatever it held before, so callers must set both if they are to agree.
    ''' </summary>
    Private contentSizeField As System.Nullable(Of Integer)

    Private contentSizeFieldSpecified As Boolean

    Private contentTypeField As String

    ''' <summary>
    ''' Typed Name here, while the CreatedBy members of the other classes in this file are typed
    ''' User, so code handling CreatedBy across these classes cannot treat them alike.
    ''' </summary>
    Private createdByField As Name

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    ''' <summary>
    ''' Holds a nested QueryResult object with no Specified flag, so a Nothing value is still
    ''' written, as an empty element marked xsi:nil, rather than left out.
    ''' </summary>
    Private feedCommentsField As QueryResult

    Private feedLikesField As QueryResult

    Private feedTrackedChangesField As QueryResult

    Private insertedByField As Name

    Private insertedByIdField As String

    ''' <summary>
    ''' Three states are possible (Nothing, True or False), and each one is written only when
    ''' isDeletedFieldSpecified is True.
    ''' </summary>
    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    Private likeCountField As System.Nullable(Of Integer)

    Private likeCountFieldSpecified As Boolean

    Private linkUrlField As String

    ''' <summary>
    ''' The nested group object and parentIdField are independent; setting one never updates the
    ''' other, so a message may carry an Id with no object, an object with no Id, or both
    ''' disagreeing.
    ''' </summary>
    Private parentField As CollaborationGroup

    Private parentIdField As String

    Private relatedRecordIdField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    Private titleField As String

    Private typeField As String

    ''' <summary>
    ''' With no ElementName given, the element takes the property name, so renaming this property
    ''' renames the XML element and stops it matching existing messages. IsNullable:=true makes a
    ''' Nothing value appear as an element with xsi:nil="true" instead of being omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set(ByVal value As String)
            Me.bodyField = value
        End Set
    End Property

    ''' <summary>
    ''' Example: CommentCount = 5 with CommentCountSpecified still False sends no element at all.
    ''' Setting the flag True sends 5, and True with CommentCount = Nothing sends an element marked
    ''' xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CommentCount() As System.Nullable(Of Integer)
        Get
            Return Me.commentCountField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.commentCountField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with CommentCount by
    ''' name, so it must keep exactly that name plus Specified. Reading a message that contains
    ''' CommentCount sets it to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommentCountSpecified() As Boolean
        Get
            Return Me.commentCountFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.commentCountFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' DataType base64Binary writes the bytes as Base64 text, so an array of the bytes 1, 2, 3
    ''' appears as AQID. Nothing gives an xsi:nil element while an empty array gives an empty
    ''' element, which keeps the two cases distinct.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property ContentData() As Byte()
        Get
            Return Me.contentDataField
        End Get
        Set(ByVal value() As Byte)
            Me.contentDataField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentDescription() As String
        Get
            Return Me.contentDescriptionField
        End Get
        Set(ByVal value As String)
            Me.contentDescriptionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentFileName() As String
        Get
            Return Me.contentFileNameField
        End Get
        Set(ByVal value As String)
            Me.contentFileNameField = value
        End Set
    End Property

    ''' <summary>
    ''' Written only when ContentSizeSpecified is True, so a caller who fills ContentData alone
    ''' sends no size element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentSize() As System.Nullable(Of Integer)
        Get
            Return Me.contentSizeField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.contentSizeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ContentSizeSpecified() As Boolean
        Get
            Return Me.contentSizeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.contentSizeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Free text with no check against ContentFileName or against the bytes held in ContentData.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ContentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set(ByVal value As String)
            Me.contentTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set(ByVal value As Name)
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(ByVal value As String)
            Me.createdByIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Dates are written as xs:dateTime and the DateTime Kind decides the ending: a Utc value ends
    ''' in Z, a Local value carries the machine's offset, and an Unspecified value has neither.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.createdDateField = value
        End Set
    End Property

    ''' <summary>
    ''' Like every Specified flag here, it is not reset when CreatedDate goes back to Nothing, so a
    ''' True flag with a Nothing date sends an xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each of the three QueryResult members is filled only when the incoming message contains that
    ''' element; otherwise it reads back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedComments() As QueryResult
        Get
            Return Me.feedCommentsField
        End Get
        Set(ByVal value As QueryResult)
            Me.feedCommentsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedLikes() As QueryResult
        Get
            Return Me.feedLikesField
        End Get
        Set(ByVal value As QueryResult)
            Me.feedLikesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FeedTrackedChanges() As QueryResult
        Get
            Return Me.feedTrackedChangesField
        End Get
        Set(ByVal value As QueryResult)
            Me.feedTrackedChangesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property InsertedBy() As Name
        Get
            Return Me.insertedByField
        End Get
        Set(ByVal value As Name)
            Me.insertedByField = value
        End Set
    End Property

    ''' <summary>
    ''' Kept apart from InsertedBy above; as with CreatedBy and CreatedById, no code here derives
    ''' one value from the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property InsertedById() As String
        Get
            Return Me.insertedByIdField
        End Get
        Set(ByVal value As String)
            Me.insertedByIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Reads back as Nothing when the element is absent, so callers that need a plain Boolean
    ''' should test HasValue rather than assume False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.lastModifiedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' As with CommentCount, a count of Nothing differs from a count of 0, and only
    ''' LikeCountSpecified decides whether either is sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LikeCount() As System.Nullable(Of Integer)
        Get
            Return Me.likeCountField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.likeCountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LikeCountSpecified() As Boolean
        Get
            Return Me.likeCountFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.likeCountFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given; no URL parsing or format check happens here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LinkUrl() As String
        Get
            Return Me.linkUrlField
        End Get
        Set(ByVal value As String)
            Me.linkUrlField = value
        End Set
    End Property

    ''' <summary>
    ''' Filled only when the nested group element is present in the message; otherwise it is
    ''' Nothing, and ParentId may be the only link to the group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Parent() As CollaborationGroup
        Get
            Return Me.parentField
        End Get
        Set(ByVal value As CollaborationGroup)
            Me.parentField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set(ByVal value As String)
            Me.parentIdField = value
        End Set
    End Property

    ''' <summary>
    ''' A bare Id string with no matching nested object in this class, so the related record itself
    ''' is never carried here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RelatedRecordId() As String
        Get
            Return Me.relatedRecordIdField
        End Get
        Set(ByVal value As String)
            Me.relatedRecordIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Paired with SystemModstampSpecified below; a deserialized instance reports True there only
    ''' for messages that contained this element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.systemModstampFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set(ByVal value As String)
            Me.titleField = value
        End Set
    End Property

    ''' <summary>
    ''' Plain string; no list of allowed values is enforced here, so any text passes through
    ''' unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set(ByVal value As String)
            Me.typeField = value
        End Set
    End Property
End Class

''' <summary>
''' Has no constructor, so a new instance starts with every field Nothing and every Specified flag
''' False; the attributes appear in a different order from the class above, which has no effect.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute()>  _
Public Class ClientBrowser
    Inherits sObject

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    ''' <summary>
    ''' Stored whole as one string; nothing here parses it into parts.
    ''' </summary>
    Private fullUserAgentField As String

    ''' <summary>
    ''' Nullable date that is written only while lastUpdateFieldSpecified is True, whatever value it
    ''' holds.
    ''' </summary>
    Private lastUpdateField As System.Nullable(Of Date)

    Private lastUpdateFieldSpecified As Boolean

    Private proxyInfoField As String

    ''' <summary>
    ''' A single User object despite the plural name, with its Id kept separately in usersIdField;
    ''' neither is derived from the other.
    ''' </summary>
    Private usersField As User

    Private usersIdField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FullUserAgent() As String
        Get
            Return Me.fullUserAgentField
        End Get
        Set(ByVal value As String)
            Me.fullUserAgentField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastUpdate() As System.Nullable(Of Date)
        Get
            Return Me.lastUpdateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.lastUpdateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastUpdateSpecified() As Boolean
        Get
            Return Me.lastUpdateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lastUpdateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ProxyInfo() As String
        Get
            Return Me.proxyInfoField
        End Get
        Set(ByVal value As String)
            Me.proxyInfoField = value
        End Set
    End Property

    ''' <summary>
    ''' The element is named Users because it comes from the property name, so renaming the property
    ''' to a singular form would stop it matching messages that use Users.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Users() As User
        Get
            Return Me.usersField
        End Get
        Set(ByVal value As User)
            Me.usersField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property UsersId() As String
        Get
            Return Me.usersIdField
        End Get
        Set(ByVal value As String)
            Me.usersIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds counts, a ParentId string and a timestamp; every count is a Nullable(Of Integer) with its
''' own Specified flag, so an instance built in code sends no count until the flags are set.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute()>  _
Public Class ChatterActivity
    Inherits sObject

    Private commentCountField As System.Nullable(Of Integer)

    Private commentCountFieldSpecified As Boolean

    Private commentReceivedCountField As System.Nullable(Of Integer)

    Private commentReceivedCountFieldSpecified As Boolean

    ''' <summary>
    ''' Stored as given; nothing here computes a rank or checks its range, and negative values pass
    ''' through unchanged.
    ''' </summary>
    Private influenceRawRankField As System.Nullable(Of Integer)

    Private influenceRawRankFieldSpecified As Boolean

    Private likeReceivedCountField As System.Nullable(Of Integer)

    Private likeReceivedCountFieldSpecified As Boolean

    ''' <summary>
    ''' Unlike CollaborationGroupFeed, there is no nested parent object here, so the parent is
    ''' carried only as this Id string.
    ''' </summary>
    Private parentIdField As String

    Private postCountField As System.Nullable(Of Integer)

    Private postCountFieldSpecified As Boolean

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' Example: to send a count of zero, set CommentCount to 0 and CommentCountSpecified to True;
    ''' leaving the flag False would drop the zero from the message entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CommentCount() As System.Nullable(Of Integer)
        Get
            Return Me.commentCountField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.commentCountField = value
        End Set
    End Property

    ''' <summary>
    ''' Governs only CommentCount; each count below has its own flag, and setting one does not set
    ''' the others.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommentCountSpecified() As Boolean
        Get
            Return Me.commentCountFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.commentCountFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CommentReceivedCount() As System.Nullable(Of Integer)
        Get
            Return Me.commentReceivedCountField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.commentReceivedCountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommentReceivedCountSpecified() As Boolean
        Get
            Return Me.commentReceivedCountFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.commentReceivedCountFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Integer holds values from -2147483648 to 2147483647; an incoming XML value outside that
    ''' range makes deserialization fail rather than wrap around.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property InfluenceRawRank() As System.Nullable(Of Integer)
        Get
            Return Me.influenceRawRankField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.influenceRawRankField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property InfluenceRawRankSpecified() As Boolean
        Get
            Return Me.influenceRawRankFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.influenceRawRankFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LikeReceivedCount() As System.Nullable(Of Integer)
        Get
            Return Me.likeReceivedCountField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.likeReceivedCountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LikeReceivedCountSpecified() As Boolean
        Get
            Return Me.likeReceivedCountFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.likeReceivedCountFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set(ByVal value As String)
            Me.parentIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PostCount() As System.Nullable(Of Integer)
        Get
            Return Me.postCountField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.postCountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PostCountSpecified() As Boolean
        Get
            Return Me.postCountFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.postCountFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Links to its parent only through the ParentId string, so building a tree of nodes means matching
''' ParentId values across instances; nothing in this class does that.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute()>  _
Public Class CategoryNode
    Inherits sObject

    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    Private masterLabelField As String

    Private parentIdField As String

    ''' <summary>
    ''' Nullable so that an unset order differs from 0; whether SortOrder is written depends only on
    ''' sortOrderFieldSpecified.
    ''' </summary>
    Private sortOrderField As System.Nullable(Of Integer)

    Private sortOrderFieldSpecified As Boolean

    ''' <summary>
    ''' Free text; nothing here validates it or uses it to order nodes.
    ''' </summary>
    Private sortStyleField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set(ByVal value As User)
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(ByVal value As String)
            Me.createdByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set(ByVal value As User)
            Me.lastModifiedByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set(ByVal value As String)
            Me.lastModifiedByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.lastModifiedDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MasterLabel() As String
        Get
            Return Me.masterLabelField
        End Get
        Set(ByVal value As String)
            Me.masterLabelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set(ByVal value As String)
            Me.parentIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Example: two sibling nodes may both hold SortOrder = 1; this class keeps both values as
    ''' given and does no sorting or tie-breaking.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SortOrder() As System.Nullable(Of Integer)
        Get
            Return Me.sortOrderField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            Me.sortOrderField = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set True when creating a node with an explicit order; otherwise SortOrder is not
    ''' sent even when it holds a number.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SortOrderSpecified() As Boolean
        Get
            Return Me.sortOrderFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.sortOrderFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SortStyle() As String
        Get
            Return Me.sortStyleField
        End Get
        Set(ByVal value As String)
            Me.sortStyleField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Carries the node and the other record only as two bare Id strings, CategoryNodeId and
''' RelatedSobjectId, with no nested objects for either, so only the identifiers travel in the
''' message.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute()>  _
Public Class CategoryData
    Inherits sObject

    Private categoryNodeIdField As String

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
    ''' No type information travels with this Id, so which kind of record it names cannot be told
    ''' from this class alone.
    ''' </summary>
    Private relatedSobjectIdField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' The element name is CategoryNodeId, taken from the property; there is no CategoryNode
    ''' property beside it to hold the node itself.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CategoryNodeId() As String
        Get
            Return Me.categoryNodeIdField
        End Get
        Set(ByVal value As String)
            Me.categoryNodeIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set(ByVal value As User)
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(ByVal value As String)
            Me.createdByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.isDeletedFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set(ByVal value As User)
            Me.lastModifiedByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set(ByVal value As String)
            Me.lastModifiedByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.lastModifiedDateField = value
        End Set
    End Property

    ''' <summary>
    ''' Not tied to LastModifiedDate by any code; assigning a new date leaves this flag as it was.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RelatedSobjectId() As String
        Get
            Return Me.relatedSobjectIdField
        End Get
        Set(ByVal value As String)
            Me.relatedSobjectIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.systemModstampField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.systemModstampFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs each related record with its Id (Parent with ParentId and TeamTemplate with
''' TeamTemplateId), all four stored independently.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute()>  _
Public Class CaseTeamTemplateRecord
    Inherits sObject

    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    ''' <summary>
    ''' The square brackets escape Case because it is a Visual Basic keyword; the type is still
    ''' named Case, and the brackets are needed wherever that name is written.
    ''' </summary>
    Private parentField As [Case]

    Private parentIdField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    ''' <summary>
    ''' A nested CaseTeamTemplate object; when it is Nothing it is still written, as an element
    ''' marked xsi:nil.
    ''' </summary>
    Private teamTemplateField As CaseTeamTemplate

    Private teamTemplateIdField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set(ByVal value As User)
            Me.createdByField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(ByVal value As String)
            Me.createdByIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.createdDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.createdDateFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The XML element is named Parent, from the property; escaping the type name has no effect on
    ''' the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Parent() As [Case]
        Get
            Return Me.parentField
        End Get
        Set(ByVal value As [Case])
            Me.parentField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ParentId() As String
        Get
            Return Me.parentIdField
        End Get
        Set(ByVal value As String)
            Me.parentIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            Me.systemModstampField = value
        End Set
    End Property

    ''' <summary>
    ''' As elsewhere, this flag alone decides whether SystemModstamp is written, not whether the
    ''' timestamp has a value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.systemModstampFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TeamTemplate() As CaseTeamTemplate
        Get
            Return Me.teamTemplateField
        End Get
        Set(ByVal value As CaseTeamTemplate)
            Me.teamTemplateField = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing here checks this Id against TeamTemplate, so a caller that sets only the object
    ''' still sends an xsi:nil TeamTemplateId element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TeamTemplateId() As String
        Get
            Return Me.teamTemplateIdField
        End Get
        Set(ByVal value As String)
            Me.teamTemplateIdField = value
        End Set
    End Property
End Class
