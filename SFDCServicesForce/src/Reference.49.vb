' Two data classes carry Salesforce Idea and Community records as XML elements in the
' urn:sobject.enterprise.soap.sforce.com namespace, so that System.Xml.Serialization.XmlSerializer
' can write them into SOAP messages and read them back. Each class inherits sObject, and each
' record field is a private backing field behind a public property. Every setter stores the value
' and then calls RaisePropertyChanged with the property's own name, so code bound to a record
' hears about each change. Nullable value-type fields come in pairs: a value property that is
' serialized, and an XmlIgnore'd Boolean "Specified" property that decides whether the serializer
' writes that element at all. Idea links to Community, User, IdeaComment, RecordType,
' UserRecordAccess, QueryResult and to its own type through ParentIdea, so one Idea can carry a
' nested graph of related records.
Option Strict On
Option Explicit On



''' <summary>
''' Idea record. The class attributes tell XmlSerializer which namespace to use for the type. They
''' also let the type be serialized at runtime and make the debugger step over its trivial
''' accessors. All 34 serialized properties below carry an explicit Order from 0 to 33, and the
''' serializer writes them in that sequence when it builds the element. Inserting a property means
''' renumbering so the sequence still matches the schema the service expects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Idea
    Inherits sObject
    
    ''' <summary>
    ''' The String and object-typed backing fields have no Specified companion. With IsNullable true
    ''' on their properties, a Nothing value is written as an empty element marked xsi:nil="true"
    ''' rather than being left out.
    ''' </summary>
    Private bodyField As String
    
    Private categoriesField As String
    
    Private commentsField As QueryResult
    
    Private communityField As Community
    
    Private communityIdField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    ''' <summary>
    ''' A Date? field and the Boolean after it work as a unit. The serializer only looks at the
    ''' Boolean when deciding whether to emit the date, so the pair must be kept in step by whoever
    ''' fills the record.
    ''' </summary>
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private creatorFullPhotoUrlField As String
    
    Private creatorNameField As String
    
    Private creatorSmallPhotoUrlField As String
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private isHtmlField As System.Nullable(Of Boolean)
    
    Private isHtmlFieldSpecified As Boolean
    
    Private isMergedField As System.Nullable(Of Boolean)
    
    Private isMergedFieldSpecified As Boolean
    
    Private lastCommentField As IdeaComment
    
    Private lastCommentDateField As System.Nullable(Of Date)
    
    Private lastCommentDateFieldSpecified As Boolean
    
    Private lastCommentIdField As String
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private lastReferencedDateField As System.Nullable(Of Date)
    
    Private lastReferencedDateFieldSpecified As Boolean
    
    Private lastViewedDateField As System.Nullable(Of Date)
    
    Private lastViewedDateFieldSpecified As Boolean
    
    Private numCommentsField As System.Nullable(Of Integer)
    
    Private numCommentsFieldSpecified As Boolean
    
    Private parentIdeaField As Idea
    
    Private parentIdeaIdField As String
    
    Private recordTypeField As RecordType
    
    Private recordTypeIdField As String
    
    Private statusField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private titleField As String
    
    Private userRecordAccessField As UserRecordAccess
    
    Private voteScoreField As System.Nullable(Of Double)
    
    Private voteScoreFieldSpecified As Boolean
    
    Private voteTotalField As System.Nullable(Of Double)
    
    Private voteTotalFieldSpecified As Boolean
    
    Private votesField As QueryResult
    
    ''' <summary>
    ''' Pattern shared by every serialized property in both classes: the getter returns the backing
    ''' field unchanged, and the setter assigns it and then notifies. No setter validates, trims or
    ''' converts its value, so an empty string, an oversized text or a malformed id passes through
    ''' untouched and is only rejected, if at all, by the receiving side.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
            ' The notification name is a string literal, not derived from the property. Renaming
            ' the property without changing this literal would make listeners receive a name that
            ' no longer exists on the class. The notification is raised after the field is
            ' updated, so a handler reading the property sees the new value.
            Me.RaisePropertyChanged("Body")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property Categories() As String
        Get
            Return Me.categoriesField
        End Get
        Set
            Me.categoriesField = value
            Me.RaisePropertyChanged("Categories")
        End Set
    End Property
    
    ''' <summary>
    ''' Comments holds a whole QueryResult rather than a list of IdeaComment objects, so related
    ''' comments arrive in the same query-result shape the service uses elsewhere. Nothing here
    ''' keeps it consistent with NumComments or LastComment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property Comments() As QueryResult
        Get
            Return Me.commentsField
        End Get
        Set
            Me.commentsField = value
            Me.RaisePropertyChanged("Comments")
        End Set
    End Property
    
    ''' <summary>
    ''' Community and CommunityId are independent fields. Assigning a Community object does not fill
    ''' CommunityId, and the reverse is also true, so a caller that needs both on the wire must set
    ''' both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property Community() As Community
        Get
            Return Me.communityField
        End Get
        Set
            Me.communityField = value
            Me.RaisePropertyChanged("Community")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CommunityId() As String
        Get
            Return Me.communityIdField
        End Get
        Set
            Me.communityIdField = value
            Me.RaisePropertyChanged("CommunityId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property CreatedBy() As User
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
    
    ''' <summary>
    ''' Setting CreatedDate does not touch CreatedDateSpecified. Example: assigning a date while
    ''' CreatedDateSpecified stays False still leaves the CreatedDate element out of the serialized
    ''' XML.
    ''' </summary>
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
    
    ''' <summary>
    ''' XmlIgnore keeps this flag from becoming an element of its own. XmlSerializer recognizes the
    ''' "&lt;name&gt;Specified" naming and uses it in both directions: when writing, the CreatedDate
    ''' element is emitted only if the flag is True; when reading, the flag is set True if the
    ''' element was present.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property CreatorFullPhotoUrl() As String
        Get
            Return Me.creatorFullPhotoUrlField
        End Get
        Set
            Me.creatorFullPhotoUrlField = value
            Me.RaisePropertyChanged("CreatorFullPhotoUrl")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property CreatorName() As String
        Get
            Return Me.creatorNameField
        End Get
        Set
            Me.creatorNameField = value
            Me.RaisePropertyChanged("CreatorName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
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
    ''' Same Nullable(Of Boolean) plus Specified pattern as the dates. With IsDeletedSpecified True
    ''' and IsDeleted Nothing, the element is written with xsi:nil instead of being skipped, which
    ''' is a different message from leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property IsMerged() As System.Nullable(Of Boolean)
        Get
            Return Me.isMergedField
        End Get
        Set
            Me.isMergedField = value
            Me.RaisePropertyChanged("IsMerged")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsMergedSpecified() As Boolean
        Get
            Return Me.isMergedFieldSpecified
        End Get
        Set
            Me.isMergedFieldSpecified = value
            Me.RaisePropertyChanged("IsMergedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' LastComment, LastCommentDate and LastCommentId describe the same comment from three angles
    ''' but are stored separately, and nothing cross-checks them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property LastComment() As IdeaComment
        Get
            Return Me.lastCommentField
        End Get
        Set
            Me.lastCommentField = value
            Me.RaisePropertyChanged("LastComment")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property LastCommentDate() As System.Nullable(Of Date)
        Get
            Return Me.lastCommentDateField
        End Get
        Set
            Me.lastCommentDateField = value
            Me.RaisePropertyChanged("LastCommentDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastCommentDateSpecified() As Boolean
        Get
            Return Me.lastCommentDateFieldSpecified
        End Get
        Set
            Me.lastCommentDateFieldSpecified = value
            Me.RaisePropertyChanged("LastCommentDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property LastCommentId() As String
        Get
            Return Me.lastCommentIdField
        End Get
        Set
            Me.lastCommentIdField = value
            Me.RaisePropertyChanged("LastCommentId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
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
    ''' NumComments is an Integer? and is not computed from Comments. It holds whatever count was
    ''' received or assigned, and it is written only when NumCommentsSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property NumComments() As System.Nullable(Of Integer)
        Get
            Return Me.numCommentsField
        End Get
        Set
            Me.numCommentsField = value
            Me.RaisePropertyChanged("NumComments")
        End Set
    End Property
    
    ''' <summary>
    ''' Deserializing a message that lacks the NumComments element leaves this flag False and
    ''' NumComments Nothing. Callers can therefore tell "not sent" apart from a zero count only by
    ''' checking this flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumCommentsSpecified() As Boolean
        Get
            Return Me.numCommentsFieldSpecified
        End Get
        Set
            Me.numCommentsFieldSpecified = value
            Me.RaisePropertyChanged("NumCommentsSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' ParentIdea is typed as Idea itself, so an Idea can nest another full Idea element, which can
    ''' nest another in turn. The serializer walks the nested object graph, and depth depends
    ''' entirely on what is assigned or received.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property ParentIdea() As Idea
        Get
            Return Me.parentIdeaField
        End Get
        Set
            Me.parentIdeaField = value
            Me.RaisePropertyChanged("ParentIdea")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property ParentIdeaId() As String
        Get
            Return Me.parentIdeaIdField
        End Get
        Set
            Me.parentIdeaIdField = value
            Me.RaisePropertyChanged("ParentIdeaId")
        End Set
    End Property
    
    ''' <summary>
    ''' RecordType and RecordTypeId follow the same object-plus-id pairing as Community and
    ''' CommunityId, with no synchronization between the two.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property RecordType() As RecordType
        Get
            Return Me.recordTypeField
        End Get
        Set
            Me.recordTypeField = value
            Me.RaisePropertyChanged("RecordType")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property RecordTypeId() As String
        Get
            Return Me.recordTypeIdField
        End Get
        Set
            Me.recordTypeIdField = value
            Me.RaisePropertyChanged("RecordTypeId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
            Me.RaisePropertyChanged("Title")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property UserRecordAccess() As UserRecordAccess
        Get
            Return Me.userRecordAccessField
        End Get
        Set
            Me.userRecordAccessField = value
            Me.RaisePropertyChanged("UserRecordAccess")
        End Set
    End Property
    
    ''' <summary>
    ''' VoteScore is a Double?. Worked case: VoteScore = 12.5 with VoteScoreSpecified False writes
    ''' no VoteScore element; flipping the flag to True writes the value 12.5; leaving the flag True
    ''' and setting VoteScore to Nothing writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property VoteScore() As System.Nullable(Of Double)
        Get
            Return Me.voteScoreField
        End Get
        Set
            Me.voteScoreField = value
            Me.RaisePropertyChanged("VoteScore")
        End Set
    End Property
    
    ''' <summary>
    ''' Like every Specified setter, this one raises its own change notification under the name
    ''' "VoteScoreSpecified". Listeners see separate events for the value and for its flag, in
    ''' whatever order the caller sets them.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VoteScoreSpecified() As Boolean
        Get
            Return Me.voteScoreFieldSpecified
        End Get
        Set
            Me.voteScoreFieldSpecified = value
            Me.RaisePropertyChanged("VoteScoreSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' VoteTotal is stored independently of VoteScore and Votes. No arithmetic links them in this
    ''' class, so any relation between the three numbers comes only from the data supplied.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property VoteTotal() As System.Nullable(Of Double)
        Get
            Return Me.voteTotalField
        End Get
        Set
            Me.voteTotalField = value
            Me.RaisePropertyChanged("VoteTotal")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VoteTotalSpecified() As Boolean
        Get
            Return Me.voteTotalFieldSpecified
        End Get
        Set
            Me.voteTotalFieldSpecified = value
            Me.RaisePropertyChanged("VoteTotalSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Votes is the final element, at Order 33. A property added after it would need Order 34 to
    ''' keep it at the end of the Idea element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
    Public Property Votes() As QueryResult
        Get
            Return Me.votesField
        End Get
        Set
            Me.votesField = value
            Me.RaisePropertyChanged("Votes")
        End Set
    End Property
End Class

''' <summary>
''' Community record, with the same namespace, serialization attributes and property pattern as
''' Idea. Its own Order numbering starts again at 0 because Order is counted within each class's
''' declared members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Community
    Inherits sObject
    
    ''' <summary>
    ''' Community refers to User objects for CreatedBy and LastModifiedBy, so a serialized Community
    ''' can contain nested User elements alongside the plain id strings.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private isActiveField As System.Nullable(Of Boolean)
    
    Private isActiveFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of Date)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private nameField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' As in Idea, CreatedBy and CreatedById are separate stores. Setting one leaves the other
    ''' unchanged, and each raises only its own notification.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property CreatedBy() As User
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
    ''' IsActive uses the paired Specified flag below. A record read from XML without an IsActive
    ''' element reports IsActive Nothing and IsActiveSpecified False, not False and True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property IsActive() As System.Nullable(Of Boolean)
        Get
            Return Me.isActiveField
        End Get
        Set
            Me.isActiveField = value
            Me.RaisePropertyChanged("IsActive")
        End Set
    End Property
    
    ''' <summary>
    ''' The XmlIgnore attribute matters here. Without it, the serializer would try to write
    ''' IsActiveSpecified as an element of its own and would no longer treat it as the presence flag
    ''' for IsActive.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' Name is a plain String with IsNullable true. Nothing is written as a nil element, while an
    ''' empty string is written as an empty element without the nil marker, so the two remain
    ''' distinguishable to the receiver.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    ''' <summary>
    ''' SystemModstamp is the last serialized Community element, at Order 9. It is written only when
    ''' SystemModstampSpecified is True, and is otherwise left out entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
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
            ' The notification name must keep matching the property name exactly, just as every
            ' other setter in both classes keeps its literal in line with its property.
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
End Class
