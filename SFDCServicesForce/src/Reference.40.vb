''' <summary>
''' Defines two XML-serializable record classes, OwnedContentDocument and ContentDocument, whose
''' public properties map one-to-one onto elements in the urn:sobject.enterprise.soap.sforce.com
''' namespace. XmlSerializer writes them in the sequence set by each Order value. Every setter
''' stores the value in a private backing field and then calls the inherited RaisePropertyChanged
''' with its own property name, and it does no validation, conversion or rejection. Each nullable
''' value-type property is paired with a Boolean ...Specified property that XmlSerializer reads to
''' decide whether the element is written and sets when one is read, so callers must set both. An
''' OwnedContentDocument reaches a ContentDocument instance through its ContentDocument property,
''' and that object is held separately from the string Id beside it.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class OwnedContentDocument
    Inherits sObject

    ''' <summary>
    ''' Holds the nested ContentDocument object. Assigning it leaves contentDocumentIdField
    ''' untouched, and the reverse is also true, so a caller that needs the object and the Id to
    ''' agree must set both.
    ''' </summary>
    Private contentDocumentField As ContentDocument

    Private contentDocumentIdField As String

    ''' <summary>
    ''' Can hold a number or Nothing, but that alone does not decide whether a ContentSize element
    ''' is written; contentSizeFieldSpecified decides that.
    ''' </summary>
    Private contentSizeField As System.Nullable(Of Integer)

    ''' <summary>
    ''' Backs ContentSizeSpecified. It starts False, so a new instance sends no ContentSize element
    ''' until this flag is set.
    ''' </summary>
    Private contentSizeFieldSpecified As Boolean

    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    Private fileTypeField As String

    Private isDeletedField As System.Nullable(Of Boolean)

    Private isDeletedFieldSpecified As Boolean

    Private lastModifiedByField As User

    Private lastModifiedByIdField As String

    Private lastModifiedDateField As System.Nullable(Of Date)

    Private lastModifiedDateFieldSpecified As Boolean

    Private ownerField As User

    Private ownerIdField As String

    Private titleField As String

    ''' <summary>
    ''' IsNullable:=True makes XmlSerializer write Nothing as an empty element marked xsi:nil="true"
    ''' rather than leaving it out. Once any member of a class carries an Order value, XmlSerializer
    ''' requires one on every element member, so a new property here needs its own Order placed
    ''' where the wire sequence expects it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>  _
    Public Property ContentDocument() As ContentDocument
        Get
            Return Me.contentDocumentField
        End Get
        Set(value As ContentDocument)
            Me.contentDocumentField = value
            ' The notification fires after the field is stored, so a handler that reads the
            ' property sees the new value. There is no equality check, so assigning the same value
            ' again still raises the event.
            Me.RaisePropertyChanged("ContentDocument")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)>  _
    Public Property ContentDocumentId() As String
        Get
            Return Me.contentDocumentIdField
        End Get
        Set(value As String)
            Me.contentDocumentIdField = value
            Me.RaisePropertyChanged("ContentDocumentId")
        End Set
    End Property

    ''' <summary>
    ''' Example: with ContentSize = 2048 and ContentSizeSpecified left False, no ContentSize element
    ''' is serialized at all. Setting ContentSizeSpecified = True writes 2048, and True with
    ''' ContentSize = Nothing writes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)>  _
    Public Property ContentSize() As System.Nullable(Of Integer)
        Get
            Return Me.contentSizeField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.contentSizeField = value
            Me.RaisePropertyChanged("ContentSize")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to ContentSize only
    ''' through the "Specified" name suffix, so renaming either property breaks the pairing. On
    ''' deserialization it is set True when the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ContentSizeSpecified() As Boolean
        Get
            Return Me.contentSizeFieldSpecified
        End Get
        Set(value As Boolean)
            Me.contentSizeFieldSpecified = value
            ' This raises its own notification, separate from the ContentSize setter, so code that
            ' sets both the value and the flag produces two change events.
            Me.RaisePropertyChanged("ContentSizeSpecified")
        End Set
    End Property

    ''' <summary>
    ''' The User object and the CreatedById string are stored independently. Either can be Nothing
    ''' while the other holds a value, and nothing here reconciles them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=3)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set(value As User)
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=4)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(value As String)
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property

    ''' <summary>
    ''' With no DataType given, this is serialized as an xs:dateTime and keeps its time of day,
    ''' unlike ContentDocument.ArchivedDate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=5)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property

    ''' <summary>
    ''' The same rule as ContentSizeSpecified applies: leaving this False drops CreatedDate from the
    ''' output even when a value is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property

    ''' <summary>
    ''' A plain string with no Specified companion, so Nothing is always written as a nil element
    ''' rather than omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=6)>  _
    Public Property FileType() As String
        Get
            Return Me.fileTypeField
        End Get
        Set(value As String)
            Me.fileTypeField = value
            Me.RaisePropertyChanged("FileType")
        End Set
    End Property

    ''' <summary>
    ''' Together with IsDeletedSpecified this gives four outcomes on output: omitted (flag False),
    ''' nil (flag True, value Nothing), or an explicit true or false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=7)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Holds the User object, while LastModifiedById keeps its own string. Changing one does not
    ''' change the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=8)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set(value As User)
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=9)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set(value As String)
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property

    ''' <summary>
    ''' Serialized as an xs:dateTime. It goes out only when LastModifiedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=10)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Owner and OwnerId form the same kind of unsynchronized object and Id pair as CreatedBy and
    ''' CreatedById.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=11)>  _
    Public Property Owner() As User
        Get
            Return Me.ownerField
        End Get
        Set(value As User)
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=12)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set(value As String)
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property

    ''' <summary>
    ''' Title carries the last Order value, 13, so it is the final element this class writes. A
    ''' property added after it needs Order 14 or a renumbering of the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=13)>  _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set(value As String)
            Me.titleField = value
            Me.RaisePropertyChanged("Title")
        End Set
    End Property
End Class

''' <summary>
''' Holds the document record that OwnedContentDocument.ContentDocument points to. It follows the
''' same backing-field, change-notification and Specified conventions, with Order values running
''' from 0 through 21.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sobject.enterprise.soap.sforce.com"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ContentDocument
    Inherits sObject

    ''' <summary>
    ''' This Id has no matching object property, unlike CreatedById and CreatedBy, so only the
    ''' string is carried.
    ''' </summary>
    Private archivedByIdField As String

    Private archivedDateField As System.Nullable(Of Date)

    ''' <summary>
    ''' Defaults to False, so ArchivedDate is left out of serialized output until a caller or the
    ''' deserializer sets this flag.
    ''' </summary>
    Private archivedDateFieldSpecified As Boolean

    Private createdByField As User

    Private createdByIdField As String

    Private createdDateField As System.Nullable(Of Date)

    Private createdDateFieldSpecified As Boolean

    ''' <summary>
    ''' This field and the two after it hold QueryResult objects for nested related-record results.
    ''' The class passes them through without inspecting them.
    ''' </summary>
    Private feedSubscriptionsForEntityField As QueryResult

    Private feedsField As QueryResult

    Private historiesField As QueryResult

    Private isArchivedField As System.Nullable(Of Boolean)

    Private isArchivedFieldSpecified As Boolean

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
    ''' Holds a ContentVersion object, while latestPublishedVersionIdField holds a separate string.
    ''' Nothing keeps the two consistent.
    ''' </summary>
    Private latestPublishedVersionField As ContentVersion

    Private latestPublishedVersionIdField As String

    Private ownerField As User

    Private ownerIdField As String

    Private publishStatusField As String

    Private systemModstampField As System.Nullable(Of Date)

    Private systemModstampFieldSpecified As Boolean

    Private titleField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>  _
    Public Property ArchivedById() As String
        Get
            Return Me.archivedByIdField
        End Get
        Set(value As String)
            Me.archivedByIdField = value
            Me.RaisePropertyChanged("ArchivedById")
        End Set
    End Property

    ''' <summary>
    ''' DataType "date" makes XmlSerializer read and write only the calendar date, so a value set
    ''' with a time of 14:30 loses the 14:30 on a round trip. The other date properties keep their
    ''' time part.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=True, Order:=1)>  _
    Public Property ArchivedDate() As System.Nullable(Of Date)
        Get
            Return Me.archivedDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.archivedDateField = value
            Me.RaisePropertyChanged("ArchivedDate")
        End Set
    End Property

    ''' <summary>
    ''' Controls whether ArchivedDate is written. If this is set True while ArchivedDate is Nothing,
    ''' the element is sent as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ArchivedDateSpecified() As Boolean
        Get
            Return Me.archivedDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.archivedDateFieldSpecified = value
            Me.RaisePropertyChanged("ArchivedDateSpecified")
        End Set
    End Property

    ''' <summary>
    ''' The User object is stored apart from CreatedById, as in OwnedContentDocument.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)>  _
    Public Property CreatedBy() As User
        Get
            Return Me.createdByField
        End Get
        Set(value As User)
            Me.createdByField = value
            Me.RaisePropertyChanged("CreatedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=3)>  _
    Public Property CreatedById() As String
        Get
            Return Me.createdByIdField
        End Get
        Set(value As String)
            Me.createdByIdField = value
            Me.RaisePropertyChanged("CreatedById")
        End Set
    End Property

    ''' <summary>
    ''' Serialized as an xs:dateTime, including the time of day, because no DataType overrides it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=4)>  _
    Public Property CreatedDate() As System.Nullable(Of Date)
        Get
            Return Me.createdDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.createdDateField = value
            Me.RaisePropertyChanged("CreatedDate")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.createdDateFieldSpecified = value
            Me.RaisePropertyChanged("CreatedDateSpecified")
        End Set
    End Property

    ''' <summary>
    ''' IsNullable:=True means a Nothing QueryResult is written as a nil element rather than
    ''' omitted, since no Specified flag exists for reference-type properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=5)>  _
    Public Property FeedSubscriptionsForEntity() As QueryResult
        Get
            Return Me.feedSubscriptionsForEntityField
        End Get
        Set(value As QueryResult)
            Me.feedSubscriptionsForEntityField = value
            Me.RaisePropertyChanged("FeedSubscriptionsForEntity")
        End Set
    End Property

    ''' <summary>
    ''' Order 6 places this element between FeedSubscriptionsForEntity and Histories. Reordering
    ''' these values changes the element sequence on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=6)>  _
    Public Property Feeds() As QueryResult
        Get
            Return Me.feedsField
        End Get
        Set(value As QueryResult)
            Me.feedsField = value
            Me.RaisePropertyChanged("Feeds")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=7)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set(value As QueryResult)
            Me.historiesField = value
            Me.RaisePropertyChanged("Histories")
        End Set
    End Property

    ''' <summary>
    ''' Nullable Boolean paired with IsArchivedSpecified. The value and the flag are independent, so
    ''' setting IsArchived to True does not set the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=8)>  _
    Public Property IsArchived() As System.Nullable(Of Boolean)
        Get
            Return Me.isArchivedField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isArchivedField = value
            Me.RaisePropertyChanged("IsArchived")
        End Set
    End Property

    ''' <summary>
    ''' Renaming this property or IsArchived breaks XmlSerializer's suffix-based link between them.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsArchivedSpecified() As Boolean
        Get
            Return Me.isArchivedFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isArchivedFieldSpecified = value
            Me.RaisePropertyChanged("IsArchivedSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Works the same way as OwnedContentDocument.IsDeleted: the flag decides whether the element
    ''' is written, and the value decides what it says.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=9)>  _
    Public Property IsDeleted() As System.Nullable(Of Boolean)
        Get
            Return Me.isDeletedField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.isDeletedField = value
            Me.RaisePropertyChanged("IsDeleted")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsDeletedSpecified() As Boolean
        Get
            Return Me.isDeletedFieldSpecified
        End Get
        Set(value As Boolean)
            Me.isDeletedFieldSpecified = value
            Me.RaisePropertyChanged("IsDeletedSpecified")
        End Set
    End Property

    ''' <summary>
    ''' LastModifiedBy and LastModifiedById are stored in separate fields, and neither setter
    ''' touches the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=10)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set(value As User)
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=11)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set(value As String)
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=12)>  _
    Public Property LastModifiedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastModifiedDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.lastModifiedDateField = value
            Me.RaisePropertyChanged("LastModifiedDate")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.lastModifiedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastModifiedDateSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Kept as an xs:dateTime and written only when LastReferencedDateSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=13)>  _
    Public Property LastReferencedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastReferencedDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.lastReferencedDateField = value
            Me.RaisePropertyChanged("LastReferencedDate")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastReferencedDateSpecified() As Boolean
        Get
            Return Me.lastReferencedDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.lastReferencedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastReferencedDateSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Follows the same Specified rule as LastReferencedDate, with its own flag in
    ''' lastViewedDateFieldSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=14)>  _
    Public Property LastViewedDate() As System.Nullable(Of Date)
        Get
            Return Me.lastViewedDateField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.lastViewedDateField = value
            Me.RaisePropertyChanged("LastViewedDate")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastViewedDateSpecified() As Boolean
        Get
            Return Me.lastViewedDateFieldSpecified
        End Get
        Set(value As Boolean)
            Me.lastViewedDateFieldSpecified = value
            Me.RaisePropertyChanged("LastViewedDateSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Accepts any ContentVersion object or Nothing and raises a notification under the name
    ''' "LatestPublishedVersion" only. It does not raise one for LatestPublishedVersionId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=15)>  _
    Public Property LatestPublishedVersion() As ContentVersion
        Get
            Return Me.latestPublishedVersionField
        End Get
        Set(value As ContentVersion)
            Me.latestPublishedVersionField = value
            Me.RaisePropertyChanged("LatestPublishedVersion")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=16)>  _
    Public Property LatestPublishedVersionId() As String
        Get
            Return Me.latestPublishedVersionIdField
        End Get
        Set(value As String)
            Me.latestPublishedVersionIdField = value
            Me.RaisePropertyChanged("LatestPublishedVersionId")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=17)>  _
    Public Property Owner() As User
        Get
            Return Me.ownerField
        End Get
        Set(value As User)
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=18)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set(value As String)
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property

    ''' <summary>
    ''' A free-form string. The setter checks no allowed set of values, so whatever is assigned is
    ''' serialized as it is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=19)>  _
    Public Property PublishStatus() As String
        Get
            Return Me.publishStatusField
        End Get
        Set(value As String)
            Me.publishStatusField = value
            Me.RaisePropertyChanged("PublishStatus")
        End Set
    End Property

    ''' <summary>
    ''' Another xs:dateTime value that goes out only when SystemModstampSpecified is True.
    ''' Deserialization sets both the value and the flag when the element arrives.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=20)>  _
    Public Property SystemModstamp() As System.Nullable(Of Date)
        Get
            Return Me.systemModstampField
        End Get
        Set(value As System.Nullable(Of Date))
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property

    ''' <summary>
    ''' Setting this False omits SystemModstamp from the output even when the value holds a date.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SystemModstampSpecified() As Boolean
        Get
            Return Me.systemModstampFieldSpecified
        End Get
        Set(value As Boolean)
            Me.systemModstampFieldSpecified = value
            Me.RaisePropertyChanged("SystemModstampSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Title has Order 21, the highest in this class, so it is always the last element written. A
    ''' Nothing title is emitted as nil because there is no Specified companion.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=21)>  _
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set(value As String)
            Me.titleField = value
            Me.RaisePropertyChanged("Title")
        End Set
    End Property
End Class
