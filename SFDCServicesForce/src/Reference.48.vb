' Defines three record types, LeadHistory, LeadFeed and IdeaComment, that XmlSerializer reads and
' writes as elements in the urn:sobject.enterprise.soap.sforce.com namespace, each one extending
' sObject. Every property wraps a private backing field, and its setter stores the value and then
' calls the inherited RaisePropertyChanged with the property's own name, so no setter checks or
' changes its input. The Order values, not the declaration order, fix the element sequence each
' class writes. Each value-type field is Nullable and paired with a Specified flag, so a caller
' must set both before serializing or that element is left out.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Net.Security


''' <summary>
''' Carries a record with a Field name plus OldValue and NewValue, along with its creator and
''' creation time. The related Lead object and the LeadId string are stored separately, and setting
''' one never updates the other, so a caller who builds an instance must keep the two consistent.
''' Serializable also allows runtime serialization of the private fields, which works only if Name
''' and Lead are serializable as well.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class LeadHistory
    Inherits sObject
    
    ''' <summary>
    ''' Typed as Name here, while IdeaComment types its creator as User, so code that reads creators
    ''' from both classes cannot share one property type.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' Only the Specified flag below decides whether this value is written, not whether it holds a
    ''' value: a non-Nothing date with the flag left False produces no element at all.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' XmlSerializer pairs this flag with CreatedDate through the "Specified" suffix. It writes the
    ''' date only when the flag is True, and it sets the flag to True when it reads the element.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    Private fieldField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private leadField As Lead
    
    Private leadIdField As String
    
    ''' <summary>
    ''' Declared as Object so that it can hold whatever the changed field's value was. When writing,
    ''' XmlSerializer adds an xsi:type attribute naming the runtime type, and a runtime type the
    ''' serializer does not know makes serialization fail.
    ''' </summary>
    Private newValueField As Object
    
    Private oldValueField As Object
    
    ''' <summary>
    ''' IsNullable makes a Nothing value appear as an element with xsi:nil="true" rather than being
    ''' dropped. Order 0 puts it first among this class's own elements, and XmlSerializer rejects a
    ''' class where only some members carry Order, so any new serialized property needs one too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            ' The notification is raised after the field is assigned, so handlers that read the
            ' property see the new value. No comparison is made, so assigning the same value again
            ' still notifies.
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
    ''' Whether this date is written depends on CreatedDateSpecified, not on whether it holds a
    ''' value.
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
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. Its setter also notifies, so a listener sees
    ''' flag changes separately from changes to CreatedDate.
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
    ''' Holds the changed field's name as a plain string, with no check that such a field exists on
    ''' Lead.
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
    ''' The two states work independently. With IsDeletedSpecified True and the value Nothing, a nil
    ''' element is written. With the flag False, nothing is written whatever the value is.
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
    
    ''' <summary>
    ''' Must be set to True alongside IsDeleted when sending. Setting IsDeleted = True alone leaves
    ''' the element out.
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
    ''' The property has the same name as its type, so inside this class an unqualified Lead in an
    ''' expression refers to this property rather than the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property Lead() As Lead
        Get
            Return Me.leadField
        End Get
        Set
            Me.leadField = value
            Me.RaisePropertyChanged("Lead")
        End Set
    End Property
    
    ''' <summary>
    ''' A string that is not tied to Lead above. Both can be written together even when they
    ''' disagree.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LeadId() As String
        Get
            Return Me.leadIdField
        End Get
        Set
            Me.leadIdField = value
            Me.RaisePropertyChanged("LeadId")
        End Set
    End Property
    
    ''' <summary>
    ''' When reading, an element carrying xsi:type is converted to that .NET type. One without it
    ''' comes back as an array of XmlNode, so callers should check the runtime type before casting.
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
    ''' Follows the same Object rules as NewValue. Nothing is written as a nil element because
    ''' IsNullable is set.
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
''' Holds a single feed entry attached to a Lead through Parent and ParentId, with optional text,
''' link and attached content. Its comments, likes and tracked changes are carried as nested
''' QueryResult values. Several counters and timestamps come in value/Specified pairs, and this
''' class does not derive any of them from the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class LeadFeed
    Inherits sObject
    
    Private bodyField As String
    
    Private commentCountField As System.Nullable(Of Integer)
    
    Private commentCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Raw attachment bytes. ContentSize is stored separately and is never computed from this
    ''' array's length.
    ''' </summary>
    Private contentDataField() As Byte
    
    Private contentDescriptionField As String
    
    Private contentFileNameField As String
    
    ''' <summary>
    ''' Not updated when ContentData changes. Assigning a 10-byte array leaves ContentSize at
    ''' whatever value it held before.
    ''' </summary>
    Private contentSizeField As System.Nullable(Of Integer)
    
    Private contentSizeFieldSpecified As Boolean
    
    Private contentTypeField As String
    
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' This field and the next two each hold a QueryResult, so their child records arrive wrapped
    ''' in that type rather than as a plain array.
    ''' </summary>
    Private feedCommentsField As QueryResult
    
    Private feedLikesField As QueryResult
    
    Private feedTrackedChangesField As QueryResult
    
    ''' <summary>
    ''' Kept separate from createdByField, so the inserting and creating identities can differ, and
    ''' each has its own Id string.
    ''' </summary>
    Private insertedByField As Name
    
    Private insertedByIdField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' LastModifiedDate and SystemModstamp each have their own Specified flag, so either one can be
    ''' sent without the other.
    ''' </summary>
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private likeCountField As System.Nullable(Of Integer)
    
    Private likeCountFieldSpecified As Boolean
    
    Private linkUrlField As String
    
    ''' <summary>
    ''' Typed as Lead, the same as LeadHistory.Lead, and kept independent of parentIdField.
    ''' </summary>
    Private parentField As Lead
    
    Private parentIdField As String
    
    Private relatedRecordIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private titleField As String
    
    ''' <summary>
    ''' Backs a property named Type, which hides System.Type by name inside this class.
    ''' </summary>
    Private typeField As String
    
    ''' <summary>
    ''' Text is stored as given. XmlSerializer escapes markup characters when writing, so
    ''' "&lt;b&gt;" appears in the XML as "&amp;lt;b&amp;gt;".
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
    
    ''' <summary>
    ''' A Nullable count whose flag below controls output. A value of 0 with the flag True is
    ''' written as 0, which is distinct from Nothing, which is written as nil.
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
    ''' The base64Binary data type makes the bytes appear as base64 text, so 3 bytes become 4
    ''' characters. Nothing is written as a nil element, while an empty array is written as an empty
    ''' element.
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
    ''' Nothing ties this to ContentData, so a caller that changes the bytes must set this and
    ''' ContentSizeSpecified itself if the size is to be sent.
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
    ''' Leaving this False drops ContentSize from the output even when a size has been assigned.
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
    ''' Typed as Name, which matches LeadHistory and differs from IdeaComment's User-typed creator.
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
    ''' Pairs with CreatedDate in the same way as the other Specified flags: it is written only when
    ''' True and set on read.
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
    ''' Holds the feed's comments as a QueryResult. Nothing is written as a nil element rather than
    ''' as an empty result.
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
    ''' Likes arrive as their own QueryResult, and nothing here keeps it in step with LikeCount.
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
    ''' Another QueryResult, filled only when the incoming XML includes the element.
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
    ''' Set independently of CreatedBy. Reading the XML fills each one from its own element.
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
    
    ''' <summary>
    ''' Without this flag set to True, IsDeleted is left out of the output even when it holds True
    ''' or False.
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
    ''' Must be paired with LastModifiedDateSpecified before sending. SystemModstamp has its own
    ''' separate flag.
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
    ''' Stored as given, with no range check, so a negative count is written unchanged.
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
    ''' The setter notifies under the name "LikeCountSpecified", so listeners on LikeCount do not
    ''' see flag changes.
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
    ''' Shares the Lead type with LeadHistory, but this link is named Parent and pairs with ParentId
    ''' instead of LeadId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property Parent() As Lead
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
    
    ''' <summary>
    ''' A bare string. No typed object property accompanies it in this class.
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
    
    ''' <summary>
    ''' Separate from LastModifiedDate. Each date is written only when its own flag is True.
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
    ''' Code inside this class that needs System.Type must qualify it fully, because this property
    ''' takes the bare name.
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
''' Holds a comment attached to an Idea through Idea and IdeaId. The author appears both as a User
''' object and as separate name and photo strings, and no code keeps those in step. IsHtml is only a
''' flag carried alongside CommentBody, and nothing here converts the body based on it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class IdeaComment
    Inherits sObject
    
    Private commentBodyField As String
    
    Private communityIdField As String
    
    ''' <summary>
    ''' Typed as User, unlike the Name-typed creators in LeadHistory and LeadFeed.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' This field and the next two copy author details as plain strings, filled from their own
    ''' elements and not from createdByField.
    ''' </summary>
    Private creatorFullPhotoUrlField As String
    
    Private creatorNameField As String
    
    Private creatorSmallPhotoUrlField As String
    
    ''' <summary>
    ''' Kept separate from ideaIdField, so the object and its Id can disagree if a caller sets only
    ''' one.
    ''' </summary>
    Private ideaField As Idea
    
    Private ideaIdField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    ''' <summary>
    ''' A flag carried with the comment. Its value does not change how CommentBody is stored or
    ''' escaped when written.
    ''' </summary>
    Private isHtmlField As System.Nullable(Of Boolean)
    
    Private isHtmlFieldSpecified As Boolean
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' An up-vote count kept separately from votesField, which holds the vote records.
    ''' </summary>
    Private upVotesField As System.Nullable(Of Integer)
    
    Private upVotesFieldSpecified As Boolean
    
    Private votesField As QueryResult
    
    ''' <summary>
    ''' The body is stored and escaped the same way whatever IsHtml says. With IsNullable set,
    ''' Nothing is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CommentBody() As String
        Get
            Return Me.commentBodyField
        End Get
        Set
            Me.commentBodyField = value
            Me.RaisePropertyChanged("CommentBody")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CommunityId() As String
        Get
            Return Me.communityIdField
        End Get
        Set
            Me.communityIdField = value
            Me.RaisePropertyChanged("CommunityId")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting a User here does not fill CreatorName or the photo URLs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property CreatedBy() As User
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatorFullPhotoUrl() As String
        Get
            Return Me.creatorFullPhotoUrlField
        End Get
        Set
            Me.creatorFullPhotoUrlField = value
            Me.RaisePropertyChanged("CreatorFullPhotoUrl")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property CreatorName() As String
        Get
            Return Me.creatorNameField
        End Get
        Set
            Me.creatorNameField = value
            Me.RaisePropertyChanged("CreatorName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CreatorSmallPhotoUrl() As String
        Get
            Return Me.creatorSmallPhotoUrlField
        End Get
        Set
            Me.creatorSmallPhotoUrlField = value
            Me.RaisePropertyChanged("CreatorSmallPhotoUrl")
        End Set
    End Property
    
    ''' <summary>
    ''' The property has the same name as its type, so an unqualified Idea in an expression inside
    ''' this class means this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Idea() As Idea
        Get
            Return Me.ideaField
        End Get
        Set
            Me.ideaField = value
            Me.RaisePropertyChanged("Idea")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property IdeaId() As String
        Get
            Return Me.ideaIdField
        End Get
        Set
            Me.ideaIdField = value
            Me.RaisePropertyChanged("IdeaId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    ''' Reaches the XML only when IsHtmlSpecified is True. A value of False with the flag set is
    ''' still written as false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property IsHtml() As System.Nullable(Of Boolean)
        Get
            Return Me.isHtmlField
        End Get
        Set
            Me.isHtmlField = value
            Me.RaisePropertyChanged("IsHtml")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsHtmlSpecified() As Boolean
        Get
            Return Me.isHtmlFieldSpecified
        End Get
        Set
            Me.isHtmlFieldSpecified = value
            Me.RaisePropertyChanged("IsHtmlSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when SystemModstampSpecified is True. A Nothing value with the flag True
    ''' becomes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
    ''' No code here counts Votes to produce this value, so the two can differ in a constructed
    ''' instance.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property UpVotes() As System.Nullable(Of Integer)
        Get
            Return Me.upVotesField
        End Get
        Set
            Me.upVotesField = value
            Me.RaisePropertyChanged("UpVotes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UpVotesSpecified() As Boolean
        Get
            Return Me.upVotesFieldSpecified
        End Get
        Set
            Me.upVotesFieldSpecified = value
            Me.RaisePropertyChanged("UpVotesSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the vote records as a QueryResult. A Nothing value is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property Votes() As QueryResult
        Get
            Return Me.votesField
        End Get
        Set
            ' Notifies under the name "Votes" only. Listeners on UpVotes are not told when this
            ' changes.
            Me.votesField = value
            Me.RaisePropertyChanged("Votes")
        End Set
    End Property
End Class
