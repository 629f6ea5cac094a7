' Defines two data classes that carry one dashboard record and one dashboard feed item between
' .NET objects and the XML of a SOAP service that uses the urn:sobject.enterprise.soap.sforce.com
' namespace. Each class inherits from sObject and stores every element in a private backing field
' behind a public property. Each setter assigns the value and then calls RaisePropertyChanged with
' the property's name. Value-type elements are Nullable and come with a companion Boolean
' ...Specified property; XmlSerializer reads that flag to decide whether to write the element.
' Order attributes fix the element sequence inside each class, and DashboardFeed.Parent holds a
' Dashboard object.
Option Strict On
Option Explicit On



''' <summary>
''' These attributes make the class XmlSerializer-ready under the sobject namespace and mark it
''' Serializable for binary serialization. DebuggerStepThrough makes the debugger step over its
''' trivial accessors. DesignerCategory("code") opens the file in the code editor instead of a
''' designer surface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class DashboardFeed
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' The backing fields hold state only; no property validates, trims or converts a value before
    ''' storing it, so anything a caller assigns is what gets serialized.
    ''' </summary>
    Private bodyField As String
    
    ''' <summary>
    ''' This is Nullable so that "no value" can be told apart from zero. On its own that does not
    ''' decide whether XmlSerializer writes the element; commentCountFieldSpecified does.
    ''' </summary>
    Private commentCountField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Starts as False. A new DashboardFeed with only CommentCount = 5 assigned writes no
    ''' CommentCount element until CommentCountSpecified is also set to True. When deserializing,
    ''' XmlSerializer sets the flag to True if the element was present.
    ''' </summary>
    Private commentCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds whatever array reference the setter receives, with no copy. Later changes to the
    ''' caller's array therefore show up here and in any later serialization.
    ''' </summary>
    Private contentDataField() As Byte
    
    Private contentDescriptionField As String
    
    Private contentFileNameField As String
    
    Private contentSizeField As System.Nullable(Of Integer)
    
    Private contentSizeFieldSpecified As Boolean
    
    Private contentTypeField As String
    
    ''' <summary>
    ''' The creator is carried twice, as a nested Name object and as the separate createdByIdField
    ''' string. Nothing in this class keeps the two consistent.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' These three QueryResult fields hold nested child-record results. They serialize as child
    ''' elements and need no Specified flag, because a Nothing reference is handled through
    ''' IsNullable.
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
    ''' Parent is a full Dashboard object while parentIdField is a plain string. Setting one never
    ''' updates the other, so callers must keep both aligned if both are sent.
    ''' </summary>
    Private parentField As Dashboard
    
    Private parentIdField As String
    
    Private relatedRecordIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private titleField As String
    
    Private typeField As String
    
    ''' <summary>
    ''' IsNullable:=true makes XmlSerializer write a Nothing string as an element with
    ''' xsi:nil="true" instead of leaving the element out. Order:=0 puts Body first among this
    ''' class's elements; the Order numbers run from 0 to 24 across the serialized properties here,
    ''' and a new element needs its own number in that sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
            ' The notification fires after the field has changed, so a handler that reads Body
            ' sees the new value. The setter has no equality check, so assigning the same value
            ' again still raises the event.
            Me.RaisePropertyChanged("Body")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CommentCount() As System.Nullable(Of Integer)
        Get
            Return Me.commentCountField
        End Get
        Set
            ' Assigning a value leaves CommentCountSpecified untouched. Setting CommentCount = 3
            ' while the flag is False changes the object but not the XML that is produced.
            Me.commentCountField = value
            Me.RaisePropertyChanged("CommentCount")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still pairs it with
    ''' CommentCount by the "Specified" name suffix, so renaming either property breaks that
    ''' pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommentCountSpecified() As Boolean
        Get
            Return Me.commentCountFieldSpecified
        End Get
        Set
            Me.commentCountFieldSpecified = value
            ' The flag raises its own change notification under its own name, separate from the
            ' one for CommentCount. A listener that cares whether the element will be sent must
            ' watch both names.
            Me.RaisePropertyChanged("CommentCountSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType base64Binary writes the bytes as Base64 text. For example, the three bytes 1, 2, 3
    ''' become the four characters "AQID", and decoding on read restores the array.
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
    ''' ContentSize is stored independently and is never derived from ContentData.Length. A caller
    ''' that replaces ContentData must update ContentSize, and ContentSizeSpecified, itself.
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
    ''' ContentType is a free string. The serializer does not check it against the bytes in
    ''' ContentData.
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
    Public Property CreatedBy() As Name
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    ''' <summary>
    ''' CreatedById is a plain string with no format check. An empty string is written as an empty
    ''' element, while Nothing is written as a nil element.
    ''' </summary>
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
    ''' When CreatedDateSpecified is True, XmlSerializer writes the Date in the XML dateTime format.
    ''' The Kind of the Date value affects whether a time-zone offset appears in that text.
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
    ''' A Nothing FeedComments is written as a nil element because of IsNullable, not omitted.
    ''' Without Specified companions, these reference-typed elements always appear in the output.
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
    ''' InsertedBy and InsertedById follow the same split as CreatedBy and CreatedById: an object
    ''' and a separate identifier string, stored independently.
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
    ''' Output depends on IsDeleted and IsDeletedSpecified together. A False flag omits the element.
    ''' A True flag with Nothing writes a nil element, and a True flag with True writes "true".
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
    
    ''' <summary>
    ''' When reading XML, a present LastModifiedDate element sets both this value and
    ''' LastModifiedDateSpecified. Code that checks only HasValue misses the case of a nil element
    ''' that was present.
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
    ''' LikeCount is not computed from FeedLikes; the two come from the XML separately and can
    ''' disagree.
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
    ''' LinkUrl is stored as an unchecked string, so a malformed URL passes through unchanged.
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
    ''' Because Parent is typed Dashboard, a Dashboard with all its elements is serialized inside
    ''' this feed item whenever the property is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property Parent() As Dashboard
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
    ''' SystemModstamp follows the same value-plus-Specified pattern as the other Date elements. If
    ''' this flag is left False, the timestamp stays out of any outgoing XML.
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
    ''' Type carries Order 24, the last position in this class. Adding an element at the end means
    ''' using 25.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            ' This is the final notification in DashboardFeed, and it is raised for every
            ' assignment, including Nothing.
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
End Class

''' <summary>
''' Dashboard uses the same attributes and namespace as DashboardFeed. Its Order sequence runs from
''' 0 to 32, so new elements need distinct numbers within that range or above it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class Dashboard
    Inherits SFDCService.sForce.sObject
    
    ''' <summary>
    ''' The QueryResult fields in Dashboard hold nested related-record results. Like the ones in
    ''' DashboardFeed, they serialize as nil elements when Nothing.
    ''' </summary>
    Private attachedContentDocumentsField As QueryResult
    
    Private backgroundDirectionField As String
    
    ''' <summary>
    ''' BackgroundEnd and BackgroundStart are Nullable Integers with Specified companions. Neither
    ''' setter checks a range or relates the two values.
    ''' </summary>
    Private backgroundEndField As System.Nullable(Of Integer)
    
    Private backgroundEndFieldSpecified As Boolean
    
    Private backgroundStartField As System.Nullable(Of Integer)
    
    Private backgroundStartFieldSpecified As Boolean
    
    Private combinedAttachmentsField As QueryResult
    
    ''' <summary>
    ''' The creator here is typed User, whereas DashboardFeed uses Name. The two classes therefore
    ''' do not share creator objects directly.
    ''' </summary>
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    Private dashboardComponentsField As QueryResult
    
    Private descriptionField As String
    
    Private developerNameField As String
    
    Private feedSubscriptionsForEntityField As QueryResult
    
    ''' <summary>
    ''' Feeds holds a QueryResult, while DashboardFeed.Parent points back to a Dashboard object.
    ''' Neither side updates the other when one of them is set.
    ''' </summary>
    Private feedsField As QueryResult
    
    Private folderField As Folder
    
    Private folderIdField As String
    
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
    ''' LeftSize, MiddleSize and RightSize are plain strings stored without validation or
    ''' normalization.
    ''' </summary>
    Private leftSizeField As String
    
    Private middleSizeField As String
    
    Private namespacePrefixField As String
    
    Private rightSizeField As String
    
    Private runningUserField As User
    
    Private runningUserIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    ''' <summary>
    ''' textColorField, titleColorField and titleSizeField are Nullable Integers. The integer values
    ''' pass through unchanged, with no conversion to or from any color type.
    ''' </summary>
    Private textColorField As System.Nullable(Of Integer)
    
    Private textColorFieldSpecified As Boolean
    
    Private titleField As String
    
    Private titleColorField As System.Nullable(Of Integer)
    
    Private titleColorFieldSpecified As Boolean
    
    Private titleSizeField As System.Nullable(Of Integer)
    
    Private titleSizeFieldSpecified As Boolean
    
    Private typeField As String
    
    ''' <summary>
    ''' Order:=0 starts Dashboard's element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property AttachedContentDocuments() As QueryResult
        Get
            Return Me.attachedContentDocumentsField
        End Get
        Set
            Me.attachedContentDocumentsField = value
            Me.RaisePropertyChanged("AttachedContentDocuments")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property BackgroundDirection() As String
        Get
            Return Me.backgroundDirectionField
        End Get
        Set
            Me.backgroundDirectionField = value
            Me.RaisePropertyChanged("BackgroundDirection")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property BackgroundEnd() As System.Nullable(Of Integer)
        Get
            Return Me.backgroundEndField
        End Get
        Set
            Me.backgroundEndField = value
            ' As in DashboardFeed, assigning BackgroundEnd does not set BackgroundEndSpecified, so
            ' the value is only written once the caller also sets the flag to True.
            Me.RaisePropertyChanged("BackgroundEnd")
        End Set
    End Property
    
    ''' <summary>
    ''' The flag is excluded from the XML by XmlIgnore and tied to BackgroundEnd only by its name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BackgroundEndSpecified() As Boolean
        Get
            Return Me.backgroundEndFieldSpecified
        End Get
        Set
            Me.backgroundEndFieldSpecified = value
            Me.RaisePropertyChanged("BackgroundEndSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property BackgroundStart() As System.Nullable(Of Integer)
        Get
            Return Me.backgroundStartField
        End Get
        Set
            Me.backgroundStartField = value
            Me.RaisePropertyChanged("BackgroundStart")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BackgroundStartSpecified() As Boolean
        Get
            Return Me.backgroundStartFieldSpecified
        End Get
        Set
            Me.backgroundStartFieldSpecified = value
            Me.RaisePropertyChanged("BackgroundStartSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property CombinedAttachments() As QueryResult
        Get
            Return Me.combinedAttachmentsField
        End Get
        Set
            Me.combinedAttachmentsField = value
            Me.RaisePropertyChanged("CombinedAttachments")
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
    
    ''' <summary>
    ''' DashboardComponents serializes as a nested element at position 8. A Nothing value produces a
    ''' nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property DashboardComponents() As QueryResult
        Get
            Return Me.dashboardComponentsField
        End Get
        Set
            Me.dashboardComponentsField = value
            Me.RaisePropertyChanged("DashboardComponents")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=9)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property DeveloperName() As String
        Get
            Return Me.developerNameField
        End Get
        Set
            Me.developerNameField = value
            Me.RaisePropertyChanged("DeveloperName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property Feeds() As QueryResult
        Get
            Return Me.feedsField
        End Get
        Set
            Me.feedsField = value
            Me.RaisePropertyChanged("Feeds")
        End Set
    End Property
    
    ''' <summary>
    ''' Folder and FolderId are independent copies of the folder reference. Setting Folder leaves
    ''' FolderId unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property Folder() As Folder
        Get
            Return Me.folderField
        End Get
        Set
            Me.folderField = value
            Me.RaisePropertyChanged("Folder")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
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
    ''' IsDeleted follows the same three-way output as in DashboardFeed: omitted, nil, or a Boolean,
    ''' depending on the value and its flag.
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
    
    ''' <summary>
    ''' LastModifiedBy and LastModifiedById are stored independently, like the other object and
    ''' identifier pairs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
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
    ''' LastReferencedDate and LastViewedDate each have their own Specified flag. Setting one pair
    ''' leaves the other's output unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property LeftSize() As String
        Get
            Return Me.leftSizeField
        End Get
        Set
            Me.leftSizeField = value
            Me.RaisePropertyChanged("LeftSize")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property MiddleSize() As String
        Get
            Return Me.middleSizeField
        End Get
        Set
            Me.middleSizeField = value
            Me.RaisePropertyChanged("MiddleSize")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property NamespacePrefix() As String
        Get
            Return Me.namespacePrefixField
        End Get
        Set
            Me.namespacePrefixField = value
            Me.RaisePropertyChanged("NamespacePrefix")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property RightSize() As String
        Get
            Return Me.rightSizeField
        End Get
        Set
            Me.rightSizeField = value
            Me.RaisePropertyChanged("RightSize")
        End Set
    End Property
    
    ''' <summary>
    ''' RunningUser and RunningUserId are separate fields; changing the User object does not rewrite
    ''' the identifier string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property RunningUser() As User
        Get
            Return Me.runningUserField
        End Get
        Set
            Me.runningUserField = value
            Me.RaisePropertyChanged("RunningUser")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property RunningUserId() As String
        Get
            Return Me.runningUserIdField
        End Get
        Set
            Me.runningUserIdField = value
            Me.RaisePropertyChanged("RunningUserId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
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
    ''' TextColor is written only when TextColorSpecified is True. A True flag with Nothing writes a
    ''' nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property TextColor() As System.Nullable(Of Integer)
        Get
            Return Me.textColorField
        End Get
        Set
            Me.textColorField = value
            Me.RaisePropertyChanged("TextColor")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TextColorSpecified() As Boolean
        Get
            Return Me.textColorFieldSpecified
        End Get
        Set
            Me.textColorFieldSpecified = value
            Me.RaisePropertyChanged("TextColorSpecified")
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
    
    ''' <summary>
    ''' TitleColor and TitleSize each need their own Specified flag set before their values appear
    ''' in outgoing XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property TitleColor() As System.Nullable(Of Integer)
        Get
            Return Me.titleColorField
        End Get
        Set
            Me.titleColorField = value
            Me.RaisePropertyChanged("TitleColor")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TitleColorSpecified() As Boolean
        Get
            Return Me.titleColorFieldSpecified
        End Get
        Set
            Me.titleColorFieldSpecified = value
            Me.RaisePropertyChanged("TitleColorSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property TitleSize() As System.Nullable(Of Integer)
        Get
            Return Me.titleSizeField
        End Get
        Set
            Me.titleSizeField = value
            Me.RaisePropertyChanged("TitleSize")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TitleSizeSpecified() As Boolean
        Get
            Return Me.titleSizeFieldSpecified
        End Get
        Set
            Me.titleSizeFieldSpecified = value
            Me.RaisePropertyChanged("TitleSizeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Type carries Order 32, the last position in Dashboard's sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            ' The final notification in Dashboard is raised unconditionally after the field is
            ' assigned, like every other setter in both classes.
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
End Class
