' Holds one ContentVersion record as a plain data object that XmlSerializer maps to and from
' elements in the urn:sobject.enterprise.soap.sforce.com namespace, building on the sObject base
' type. Every public property reads or writes a private backing field. Each setter then passes the
' property's own name to the inherited RaisePropertyChanged, so every assignment is announced,
' even one that stores the same value again. Value-typed members are Nullable and paired with a
' Boolean ...Specified flag, which alone decides whether their element is written. Elements go out
' in the sequence given by the Order numbers 0 through 35, which here match declaration order.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sobject.enterprise.soap.sforce.com")>  _
Partial Public Class ContentVersion
    Inherits sObject
    
    ''' <summary>
    ''' Reference-typed fields like this one need no Specified flag: a Nothing string still yields a
    ''' nil element because of IsNullable on its property, so the element is never silently dropped.
    ''' </summary>
    Private checksumField As String
    
    ''' <summary>
    ''' The nested record and the Id string in contentDocumentIdField are stored independently;
    ''' nothing in this class keeps the two consistent, so setting one leaves the other untouched.
    ''' </summary>
    Private contentDocumentField As ContentDocument
    
    Private contentDocumentIdField As String
    
    Private contentModifiedByIdField As String
    
    Private contentModifiedDateField As System.Nullable(Of System.DateTime)
    
    ''' <summary>
    ''' Defaults to False, so a freshly built object leaves ContentModifiedDate out of serialized
    ''' output whatever the nullable field holds, until the flag is set to True.
    ''' </summary>
    Private contentModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Example: setting ContentSize = 1024 alone writes no ContentSize element, because
    ''' contentSizeFieldSpecified is still False; setting ContentSizeSpecified = True as well makes
    ''' the serializer write 1024.
    ''' </summary>
    Private contentSizeField As System.Nullable(Of Integer)
    
    Private contentSizeFieldSpecified As Boolean
    
    Private contentUrlField As String
    
    Private createdByField As User
    
    Private createdByIdField As String
    
    Private createdDateField As System.Nullable(Of System.DateTime)
    
    Private createdDateFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private featuredContentBoostField As System.Nullable(Of Integer)
    
    Private featuredContentBoostFieldSpecified As Boolean
    
    Private featuredContentDateField As System.Nullable(Of System.DateTime)
    
    Private featuredContentDateFieldSpecified As Boolean
    
    Private fileTypeField As String
    
    Private firstPublishLocationField As Name
    
    Private firstPublishLocationIdField As String
    
    ''' <summary>
    ''' Related history rows arrive as a nested QueryResult object rather than as an array of
    ''' records.
    ''' </summary>
    Private historiesField As QueryResult
    
    Private isDeletedField As System.Nullable(Of Boolean)
    
    Private isDeletedFieldSpecified As Boolean
    
    Private isLatestField As System.Nullable(Of Boolean)
    
    Private isLatestFieldSpecified As Boolean
    
    Private lastModifiedByField As User
    
    Private lastModifiedByIdField As String
    
    Private lastModifiedDateField As System.Nullable(Of System.DateTime)
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private negativeRatingCountField As System.Nullable(Of Integer)
    
    Private negativeRatingCountFieldSpecified As Boolean
    
    Private originField As String
    
    Private ownerField As User
    
    Private ownerIdField As String
    
    Private pathOnClientField As String
    
    Private positiveRatingCountField As System.Nullable(Of Integer)
    
    Private positiveRatingCountFieldSpecified As Boolean
    
    Private publishStatusField As String
    
    Private ratingCountField As System.Nullable(Of Integer)
    
    Private ratingCountFieldSpecified As Boolean
    
    Private reasonForChangeField As String
    
    Private systemModstampField As System.Nullable(Of System.DateTime)
    
    Private systemModstampFieldSpecified As Boolean
    
    Private tagCsvField As String
    
    Private titleField As String
    
    ''' <summary>
    ''' Arrays are reference types, so the setter keeps the caller's own array; later changes to its
    ''' bytes alter what is serialized without raising any change notice.
    ''' </summary>
    Private versionDataField() As Byte
    
    Private versionNumberField As String
    
    ''' <summary>
    ''' IsNullable:=true makes a Nothing value appear as an empty element marked xsi:nil="true"
    ''' rather than being omitted; Order:=0 puts it first in the sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property Checksum() As String
        Get
            ' Reading before any assignment or deserialization returns Nothing, since the field
            ' has no initializer.
            Return Me.checksumField
        End Get
        Set
            Me.checksumField = value
            ' The notice is raised only after the field is written, so a handler that reads
            ' Checksum sees the new value.
            Me.RaisePropertyChanged("Checksum")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a child element carrying the nested object's own members; Nothing yields a nil
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ContentDocument() As ContentDocument
        Get
            Return Me.contentDocumentField
        End Get
        Set
            Me.contentDocumentField = value
            Me.RaisePropertyChanged("ContentDocument")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property ContentDocumentId() As String
        Get
            Return Me.contentDocumentIdField
        End Get
        Set
            Me.contentDocumentIdField = value
            Me.RaisePropertyChanged("ContentDocumentId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property ContentModifiedById() As String
        Get
            Return Me.contentModifiedByIdField
        End Get
        Set
            Me.contentModifiedByIdField = value
            Me.RaisePropertyChanged("ContentModifiedById")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property ContentModifiedDate() As System.Nullable(Of System.DateTime)
        Get
            ' Returns the stored nullable as is, independent of ContentModifiedDateSpecified; a
            ' value can be present here and still not be serialized.
            Return Me.contentModifiedDateField
        End Get
        Set
            Me.contentModifiedDateField = value
            Me.RaisePropertyChanged("ContentModifiedDate")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag from becoming an element of its own, yet XmlSerializer still
    ''' consults it by the XSpecified naming convention to decide whether ContentModifiedDate is
    ''' written, and sets it to True when that element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ContentModifiedDateSpecified() As Boolean
        Get
            Return Me.contentModifiedDateFieldSpecified
        End Get
        Set
            Me.contentModifiedDateFieldSpecified = value
            ' Flag changes are announced under their own name, separate from the notice for the
            ' value they guard.
            Me.RaisePropertyChanged("ContentModifiedDateSpecified")
        End Set
    End Property
    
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
            ' Assigning a value to ContentSize never sets this flag; callers must set both, in
            ' either order, before serializing.
            Me.RaisePropertyChanged("ContentSizeSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property ContentUrl() As String
        Get
            Return Me.contentUrlField
        End Get
        Set
            Me.contentUrlField = value
            Me.RaisePropertyChanged("ContentUrl")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property CreatedBy() As User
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
    Public Property CreatedDate() As System.Nullable(Of System.DateTime)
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
    ''' Order:=10 fixes this element's position; XmlSerializer requires every serialized member to
    ''' carry an Order once any member does, so a new property here must be given one too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property FeaturedContentBoost() As System.Nullable(Of Integer)
        Get
            Return Me.featuredContentBoostField
        End Get
        Set
            Me.featuredContentBoostField = value
            Me.RaisePropertyChanged("FeaturedContentBoost")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FeaturedContentBoostSpecified() As Boolean
        Get
            Return Me.featuredContentBoostFieldSpecified
        End Get
        Set
            Me.featuredContentBoostFieldSpecified = value
            Me.RaisePropertyChanged("FeaturedContentBoostSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes only the calendar date as xs:date, so any time of day in the DateTime
    ''' is dropped; a value of 14:30 on some day comes back as midnight of that day after a round
    ''' trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=12)>  _
    Public Property FeaturedContentDate() As System.Nullable(Of System.DateTime)
        Get
            Return Me.featuredContentDateField
        End Get
        Set
            Me.featuredContentDateField = value
            Me.RaisePropertyChanged("FeaturedContentDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FeaturedContentDateSpecified() As Boolean
        Get
            Return Me.featuredContentDateFieldSpecified
        End Get
        Set
            Me.featuredContentDateFieldSpecified = value
            ' As with the other flags, the date is written only when this is True, and
            ' deserialization sets it to True when a FeaturedContentDate element is present.
            Me.RaisePropertyChanged("FeaturedContentDateSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property FileType() As String
        Get
            Return Me.fileTypeField
        End Get
        Set
            Me.fileTypeField = value
            Me.RaisePropertyChanged("FileType")
        End Set
    End Property
    
    ''' <summary>
    ''' A nested object of type Name, kept separately from the FirstPublishLocationId string below;
    ''' neither setter updates the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property FirstPublishLocation() As Name
        Get
            Return Me.firstPublishLocationField
        End Get
        Set
            Me.firstPublishLocationField = value
            Me.RaisePropertyChanged("FirstPublishLocation")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property FirstPublishLocationId() As String
        Get
            Return Me.firstPublishLocationIdField
        End Get
        Set
            Me.firstPublishLocationIdField = value
            Me.RaisePropertyChanged("FirstPublishLocationId")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a new QueryResult replaces the whole nested result; the setter does not merge it
    ''' with the previous one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property Histories() As QueryResult
        Get
            Return Me.historiesField
        End Get
        Set
            Me.historiesField = value
            Me.RaisePropertyChanged("Histories")
        End Set
    End Property
    
    ''' <summary>
    ''' Three outcomes are possible: IsDeletedSpecified False writes no element, True with Nothing
    ''' writes a nil element, and True with a value writes true or false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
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
    ''' Follows the same three-way rule as IsDeleted, through its own IsLatestSpecified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property IsLatest() As System.Nullable(Of Boolean)
        Get
            Return Me.isLatestField
        End Get
        Set
            Me.isLatestField = value
            Me.RaisePropertyChanged("IsLatest")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsLatestSpecified() As Boolean
        Get
            Return Me.isLatestFieldSpecified
        End Get
        Set
            Me.isLatestFieldSpecified = value
            Me.RaisePropertyChanged("IsLatestSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property LastModifiedBy() As User
        Get
            Return Me.lastModifiedByField
        End Get
        Set
            Me.lastModifiedByField = value
            Me.RaisePropertyChanged("LastModifiedBy")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property LastModifiedById() As String
        Get
            Return Me.lastModifiedByIdField
        End Get
        Set
            Me.lastModifiedByIdField = value
            Me.RaisePropertyChanged("LastModifiedById")
        End Set
    End Property
    
    ''' <summary>
    ''' LastModifiedDate and SystemModstamp are independent fields; nothing here derives one from
    ''' the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property LastModifiedDate() As System.Nullable(Of System.DateTime)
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
    ''' No range check is made; any Integer, including a negative one, is stored and serialized as
    ''' given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property NegativeRatingCount() As System.Nullable(Of Integer)
        Get
            Return Me.negativeRatingCountField
        End Get
        Set
            Me.negativeRatingCountField = value
            Me.RaisePropertyChanged("NegativeRatingCount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NegativeRatingCountSpecified() As Boolean
        Get
            Return Me.negativeRatingCountFieldSpecified
        End Get
        Set
            Me.negativeRatingCountFieldSpecified = value
            Me.RaisePropertyChanged("NegativeRatingCountSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=23)>  _
    Public Property Origin() As String
        Get
            Return Me.originField
        End Get
        Set
            Me.originField = value
            Me.RaisePropertyChanged("Origin")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=24)>  _
    Public Property Owner() As User
        Get
            Return Me.ownerField
        End Get
        Set
            Me.ownerField = value
            Me.RaisePropertyChanged("Owner")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=25)>  _
    Public Property OwnerId() As String
        Get
            Return Me.ownerIdField
        End Get
        Set
            Me.ownerIdField = value
            Me.RaisePropertyChanged("OwnerId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=26)>  _
    Public Property PathOnClient() As String
        Get
            Return Me.pathOnClientField
        End Get
        Set
            Me.pathOnClientField = value
            Me.RaisePropertyChanged("PathOnClient")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=27)>  _
    Public Property PositiveRatingCount() As System.Nullable(Of Integer)
        Get
            Return Me.positiveRatingCountField
        End Get
        Set
            Me.positiveRatingCountField = value
            Me.RaisePropertyChanged("PositiveRatingCount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PositiveRatingCountSpecified() As Boolean
        Get
            Return Me.positiveRatingCountFieldSpecified
        End Get
        Set
            Me.positiveRatingCountFieldSpecified = value
            Me.RaisePropertyChanged("PositiveRatingCountSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=28)>  _
    Public Property PublishStatus() As String
        Get
            Return Me.publishStatusField
        End Get
        Set
            Me.publishStatusField = value
            Me.RaisePropertyChanged("PublishStatus")
        End Set
    End Property
    
    ''' <summary>
    ''' RatingCount is not computed from PositiveRatingCount and NegativeRatingCount here; all three
    ''' are set and sent independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=29)>  _
    Public Property RatingCount() As System.Nullable(Of Integer)
        Get
            Return Me.ratingCountField
        End Get
        Set
            Me.ratingCountField = value
            Me.RaisePropertyChanged("RatingCount")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RatingCountSpecified() As Boolean
        Get
            Return Me.ratingCountFieldSpecified
        End Get
        Set
            Me.ratingCountFieldSpecified = value
            Me.RaisePropertyChanged("RatingCountSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=30)>  _
    Public Property ReasonForChange() As String
        Get
            Return Me.reasonForChangeField
        End Get
        Set
            Me.reasonForChangeField = value
            Me.RaisePropertyChanged("ReasonForChange")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=31)>  _
    Public Property SystemModstamp() As System.Nullable(Of System.DateTime)
        Get
            Return Me.systemModstampField
        End Get
        Set
            Me.systemModstampField = value
            Me.RaisePropertyChanged("SystemModstamp")
        End Set
    End Property
    
    ''' <summary>
    ''' Deserialization sets this to True when the SystemModstamp element is present, so an object
    ''' read and then written again keeps the element.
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
    ''' The comma-separated text is stored as one string; the class does not split or validate it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=32)>  _
    Public Property TagCsv() As String
        Get
            Return Me.tagCsvField
        End Get
        Set
            Me.tagCsvField = value
            Me.RaisePropertyChanged("TagCsv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=33)>  _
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
    ''' DataType "base64Binary" writes the bytes as base64 text, so 3 bytes become 4 characters and
    ''' 4 bytes become 8 with padding; Nothing gives a nil element and an empty array gives an empty
    ''' one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=34)>  _
    Public Property VersionData() As Byte()
        Get
            Return Me.versionDataField
        End Get
        Set
            Me.versionDataField = value
            ' The notice fires only when the property is assigned, not when bytes inside the
            ' current array are changed.
            Me.RaisePropertyChanged("VersionData")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=35 makes this the last element written for the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property VersionNumber() As String
        Get
            Return Me.versionNumberField
        End Get
        Set
            Me.versionNumberField = value
            Me.RaisePropertyChanged("VersionNumber")
        End Set
    End Property
End Class
