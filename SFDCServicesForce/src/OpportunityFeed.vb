' Holds one entry whose Parent is an Opportunity, shaped for XmlSerializer and derived from
' sObject. The entry carries text, an optional file payload with its name, size and type, a link,
' counters, and three nested query results. Each property wraps one private field, and each setter
' stores the value and then passes the property name to the inherited RaisePropertyChanged.
' Elements follow Order 0 through 24. The integer counters, the dates and the deletion flag are
' paired with Specified flags that decide whether their elements are written. Assigning a value
' leaves its flag untouched, so senders set both.
Imports System.Xml.Serialization
Imports System.ComponentModel



''' <summary>
''' Elements are matched by namespace as well as by name, so incoming XML in any other namespace
''' leaves these properties unset. DebuggerStepThrough makes the debugger pass over the accessors.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Public Class OpportunityFeed
    Inherits sObject
    
    Private bodyField As String
    
    ''' <summary>
    ''' A nullable count, so Nothing and zero are different values. Neither is written unless
    ''' commentCountFieldSpecified is True.
    ''' </summary>
    Private commentCountField As System.Nullable(Of Integer)
    
    Private commentCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' The raw bytes are held as one array reference that is never copied here, so later changes to
    ''' the caller's array show up in this record.
    ''' </summary>
    Private contentDataField() As Byte
    
    Private contentDescriptionField As String
    
    Private contentFileNameField As String
    
    ''' <summary>
    ''' A stored size value. Nothing in this class computes it from contentDataField, so replacing
    ''' the bytes leaves this number as it was.
    ''' </summary>
    Private contentSizeField As System.Nullable(Of Integer)
    
    Private contentSizeFieldSpecified As Boolean
    
    Private contentTypeField As String
    
    ''' <summary>
    ''' The creator and the inserter both use the Name type here, and each is kept apart from its
    ''' matching identifier string.
    ''' </summary>
    Private createdByField As Name
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of Date)
    
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Three QueryResult fields follow. Each is Nothing when its element was absent or marked nil.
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
    ''' Parent and parentIdField can disagree, since neither setter touches the other.
    ''' </summary>
    Private parentField As Opportunity
    
    Private parentIdField As String
    
    ''' <summary>
    ''' An identifier string stored without checks. No property here resolves it to an object.
    ''' </summary>
    Private relatedRecordIdField As String
    
    Private systemModstampField As System.Nullable(Of Date)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private titleField As String
    
    ''' <summary>
    ''' Backs the [Type] property below.
    ''' </summary>
    Private typeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            Me.bodyField = value
            ' The notification fires under the name Body even when the same text is assigned
            ' again.
            Me.RaisePropertyChanged("Body")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property CommentCount() As System.Nullable(Of Integer)
        Get
            ' Returns the stored count as it is. Nothing here increments it when FeedComments
            ' changes.
            Return Me.commentCountField
        End Get
        Set
            Me.commentCountField = value
            Me.RaisePropertyChanged("CommentCount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommentCountSpecified() As Boolean
        Get
            Return Me.commentCountFieldSpecified
        End Get
        Set
            ' XmlSerializer assigns True when a CommentCount element is read. A caller sending a
            ' count must set it, or the element is omitted.
            Me.commentCountFieldSpecified = value
            Me.RaisePropertyChanged("CommentCountSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=2)>  _
    Public Property ContentData() As Byte()
        Get
            ' The base64Binary data type makes XmlSerializer write the bytes as Base64 text.
            ' Example: bytes 1, 2, 3 become the element text AQID, and reading AQID yields the
            ' same three bytes.
            Return Me.contentDataField
        End Get
        Set
            ' Because IsNullable is set, Nothing is written as an xsi:nil element, while a
            ' zero-length array is written as an element with empty text.
            Me.contentDataField = value
            Me.RaisePropertyChanged("ContentData")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property ContentSize() As System.Nullable(Of Integer)
        Get
            ' Returns Nothing when no size was assigned or read. ContentSizeSpecified, not this
            ' value, decides whether the element is sent.
            Return Me.contentSizeField
        End Get
        Set
            ' Assigning a size does not look at ContentData, so a caller changing the payload must
            ' set this value and ContentSizeSpecified separately. Example: 3 bytes of ContentData
            ' with ContentSize left at 10 are both sent unchanged.
            Me.contentSizeField = value
            Me.RaisePropertyChanged("ContentSize")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ContentSizeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag off the wire, and XmlSerializer finds it only through the
            ' ContentSize plus Specified name.
            Return Me.contentSizeFieldSpecified
        End Get
        Set
            Me.contentSizeFieldSpecified = value
            Me.RaisePropertyChanged("ContentSizeSpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CreatedBy() As Name
        Get
            ' Returns the Name object for the creator. CreatedById is a separate string element at
            ' Order 8.
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property FeedComments() As QueryResult
        Get
            ' Nested comment results at Order 10. These reference types have no Specified flag, so
            ' a Nothing value is written as an xsi:nil element rather than left out.
            Return Me.feedCommentsField
        End Get
        Set
            Me.feedCommentsField = value
            Me.RaisePropertyChanged("FeedComments")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property InsertedBy() As Name
        Get
            ' InsertedBy and InsertedById sit at Orders 13 and 14, and like the creator pair they
            ' are set independently.
            Return Me.insertedByField
        End Get
        Set
            Me.insertedByField = value
            Me.RaisePropertyChanged("InsertedBy")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property LikeCount() As System.Nullable(Of Integer)
        Get
            ' Like CommentCount, this count is not derived from FeedLikes and holds only what was
            ' assigned or read.
            Return Me.likeCountField
        End Get
        Set
            Me.likeCountField = value
            Me.RaisePropertyChanged("LikeCount")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LikeCountSpecified() As Boolean
        Get
            Return Me.likeCountFieldSpecified
        End Get
        Set
            ' Setting the flag raises its own notification under LikeCountSpecified, separate from
            ' the one for LikeCount.
            Me.likeCountFieldSpecified = value
            Me.RaisePropertyChanged("LikeCountSpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property Parent() As Opportunity
        Get
            ' Returns the parent Opportunity as assigned; no lookup by ParentId happens here.
            Return Me.parentField
        End Get
        Set
            Me.parentField = value
            Me.RaisePropertyChanged("Parent")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property RelatedRecordId() As String
        Get
            ' A plain string at Order 21 with no link to any typed property in this class.
            Return Me.relatedRecordIdField
        End Get
        Set
            Me.relatedRecordIdField = value
            Me.RaisePropertyChanged("RelatedRecordId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            ' Modification stamp at Order 22, gated by SystemModstampSpecified like the other
            ' dates.
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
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
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property [Type]() As String
        Get
            ' The brackets escape the Visual Basic keyword Type so it can serve as a property
            ' name. XmlSerializer still uses the name Type for the element.
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            ' Order 24 is the highest in this type, so a new element needs Order 25 or above.
            ' XmlSerializer rejects a type where some public elements carry Order and others do
            ' not.
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
End Class
